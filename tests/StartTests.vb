''' <summary>
''' Checks what happens when the program starts: the first question shown is an addition, and each
''' start adds the next count to a trial counter file. Once the file already holds five counts, a
''' start shows a trial message that waits for the user, then ends without adding a count.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsAnAdditionQuestion()
        Using form = StartForm()
            Assert.True(IsQuestion(form.lblQuestion, "+"), form.lblQuestion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachStartCountsInTheTrialFile()
        StartForm().Dispose()
        Dim folder = Environment.CurrentDirectory
        StartForm(folder).Dispose()
        ' After these starts, the counter file holds one number per line, counting up from 1.
        Assert.Equal({"1", "2", "3"}, File.ReadAllLines(Path.Combine(folder, "C:\zobedn3.TXT")))
    End Sub

    <Fact>
    Public Sub StartAfterFiveCountsShowsTheTrialEndAndEnds()
        Dim counter = Path.Combine(NewFolder(), "C:\zobedn3.TXT")
        ' Writing five counts ahead of time puts the next start past the trial limit.
        File.WriteAllLines(counter, {"1", "2", "3", "4", "5"})
        Dim program = New Uri(GetType(Form1).Assembly.CodeBase).LocalPath ' not the runner's shadow copy
        Dim start As New ProcessStartInfo("mono", """" & program & """") With {.WorkingDirectory = Path.GetDirectoryName(counter), .UseShellExecute = False}
        Using run = Process.Start(start)
            Dim waited = Not run.WaitForExit(2000) ' the trial message waits for the user
            Dim clock = Stopwatch.StartNew()
            ' Press Return every half second until the process exits, giving up after 15 seconds.
            Do Until run.WaitForExit(500) OrElse clock.ElapsedMilliseconds > 15000
                PressKey(&HFF0D) ' Return closes the message box
            Loop
            Dim ended = run.HasExited
            ' Kill a run that never ended so it does not outlive the test.
            If Not ended Then run.Kill()
            Assert.True(waited AndAlso ended)
        End Using
        ' The start that ended adds no count, so the file still has five lines.
        Assert.Equal(5, File.ReadAllLines(counter).Length)
    End Sub

End Class
