''' <summary>
''' Checks the question decks behind the option buttons. For each operator, choosing its buttons
''' puts a matching question in lblQuestion, and a right answer moves the yellow bike one place. The
''' multiplication deck holds 231 distinct questions whose stored answers are right, read through
''' reflection on Form1's non-public SideA and SideB fields.
''' </summary>
Public Class DeckTests

    <Theory>
    <InlineData("-", "RadioButton3")>
    <InlineData("x", "RadioButton2")>
    <InlineData(ChrW(247), "RadioButton1")>
    <InlineData("+", "RadioButton1", "RadioButton4")>
    Public Sub ChosenDeckDrawsItsQuestionAndTakesItsAnswer(ByVal op As String, ByVal ParamArray choices As String())
        Using form = StartForm()
            For Each choice In choices
                CType(form.Controls(choice), RadioButton).PerformClick()
            Next
            Assert.True(IsQuestion(form.lblQuestion, op), form.lblQuestion.Text)
            Answer(form)
            Assert.Equal({"PictureBox2", "PictureBox10"}, BikesShown(form))
        End Using
    End Sub

    <Fact>
    Public Sub MultiplicationDeckAsksEachFactOnceWithItsAnswer()
        Using form = StartForm()
            form.RadioButton2.PerformClick()
            Dim side = Function(name As String) CType(GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), String())
            Dim questions = side("SideA"), answers = side("SideB")
            ' Skip(1) leaves out the unused index 0.
            Assert.Equal(231, questions.Skip(1).Take(231).Distinct().Count())
            For card = 1 To 231
                Assert.Equal(RightAnswer(questions(card)), CInt(answers(card)))
            Next
        End Using
    End Sub

End Class
