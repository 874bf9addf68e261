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

End Class
