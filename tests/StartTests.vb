Public Class StartTests

    <Fact>
    Public Sub StartShowsAnAdditionQuestion()
        Using form = StartForm()
            Assert.True(IsQuestion(form.lblQuestion, "+"), form.lblQuestion.Text)
        End Using
    End Sub

End Class
