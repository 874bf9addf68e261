Public Class RaceTests

    <Fact>
    Public Sub ClockCountsWhileARaceRunsAndKeepsTheFinishTime()
        Using form = StartForm()
            Answer(form)
            Assert.True(WaitFor(Function() form.lblShowEndTime.Text = "Elapsed Seconds: 1"), form.lblShowEndTime.Text)
            For place = 2 To 8
                Answer(form)
            Next
            Assert.Equal("Elapsed Seconds: 1", form.lblShowEndTime.Text)
            WaitFor(Function() form.lblShowEndTime.Text <> "Elapsed Seconds: 1", 500)
            Assert.Equal("Elapsed Seconds: 1", form.lblShowEndTime.Text)
        End Using
    End Sub

End Class
