''' <summary>
''' Plays races through Racer's helpers and checks what the form shows after each answer. A right
''' answer starts Timer1, clears TextBox1, draws a new addition question and moves the yellow bike.
''' A wrong answer keeps the question and moves the red bike, whose eighth move sends both back.
''' Eight right answers finish a race with a message chosen by chkSound, stop the timer and log the
''' time, and twenty wins fill both tallies and start over.
''' </summary>
Public Class RaceTests

    <Fact>
    Public Sub CorrectAnswerDrawsANewQuestionAndMovesTheYellowBike()
        Using form = StartForm()
            Assert.False(form.Timer1.Enabled)
            Answer(form)
            Assert.True(form.Timer1.Enabled)
            Assert.Equal("", form.TextBox1.Text)
            Assert.True(IsQuestion(form.lblQuestion, "+"), form.lblQuestion.Text)
            Assert.Equal({"PictureBox2", "PictureBox10"}, BikesShown(form))
            Answer(form)
            Assert.Equal({"PictureBox3", "PictureBox10"}, BikesShown(form))
        End Using
    End Sub

    <Fact>
    Public Sub WrongAnswersMoveTheRedBikeAndTheEighthSendsBothBack()
        Using form = StartForm()
            Answer(form)
            Answer(form)
            Dim question = form.lblQuestion.Text
            ' The third answer is one too high, so the question stays and PictureBox11 joins
            ' PictureBox3.
            Dim messages = Answer(form, 1)
            Assert.Equal(question, form.lblQuestion.Text)
            Assert.Equal("", form.TextBox1.Text)
            Assert.Equal({"PictureBox3", "PictureBox11"}, BikesShown(form))
            ' Seven more wrong answers make eight in all; only the eighth, the reset, opens a
            ' message.
            For place = 2 To 8
                messages.AddRange(Answer(form, 1))
            Next
            Assert.Equal({"You are getting better, try again."}, messages)
            Assert.Equal({"PictureBox1", "PictureBox10"}, BikesShown(form))
            Answer(form)
            Assert.Equal({"PictureBox2", "PictureBox10"}, BikesShown(form))
        End Using
    End Sub

    <Theory>
    <InlineData(False, "You did great now do it again!")>
    <InlineData(True, "You Won!")>
    Public Sub EighthCorrectAnswerFinishesTheRace(ByVal sound As Boolean, ByVal message As String)
        Using form = StartForm()
            form.chkSound.Checked = sound
            Assert.Equal({message}, Race(form))
            Assert.False(form.Timer1.Enabled)
            Assert.Matches("^Elapsed Seconds: \d+$", form.lblShowEndTime.Text)
            Assert.Equal({form.lblShowEndTime.Text}, form.ListBox1.Items.Cast(Of String)())
            Assert.Equal({"PictureBox1", "PictureBox10"}, BikesShown(form))
            Assert.True(form.picAddmom.Visible)
            Assert.Equal(21, form.picAddmom.Height)
            Answer(form)
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub WinsGrowTheTallyAndTheTwentiethStartsTheGameOver()
        ' Both tallies climb through these same ten heights: wins 1 to 10 use picAddmom and 11 to
        ' 19 picAddDad, so win 13 expects heights(2), which is 52.
        Dim heights = {21, 36, 52, 66, 87, 103, 116, 140, 159, 202}
        Using form = StartForm()
            For win = 1 To 19
                Race(form)
                Dim tally = If(win <= 10, form.picAddmom, form.picAddDad)
                Assert.True(tally.Visible)
                Assert.Equal(heights((win - 1) Mod 10), tally.Height)
            Next
            ' The twentieth race opens the finish message and then FireWorks' message.
            Assert.Equal({"You did great now do it again!", "You really are good! Let's do it again from the start."}, Race(form))
            Assert.Empty(form.ListBox1.Items)
            Assert.True(form.picAddmom.Visible)
            Assert.Equal(21, form.picAddmom.Height)
            Assert.False(form.picAddDad.Visible)
            Race(form)
            Assert.Equal(36, form.picAddmom.Height)
        End Using
    End Sub

    <Fact>
    Public Sub ClockCountsWhileARaceRunsAndKeepsTheFinishTime()
        Using form = StartForm()
            Answer(form)
            ' The label reaching one second shows the clock ticking; after the eighth answer it
            ' must stay unchanged for another half second.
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
