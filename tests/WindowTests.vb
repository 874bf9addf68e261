''' <summary>
''' Checks how the borderless window behaves under keyboard and mouse. Changing the sound option and
''' clicking the finish flag both send keyboard focus back to TextBox1. Dragging the form surface
''' moves the window, and two buttons minimize and close it.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub SoundOptionHandsTheKeyboardBackEitherWay()
        Using form = StartForm()
            For Each sound In {True, False}
                ' Moving focus away first proves that changing the option is what puts focus back
                ' on TextBox1.
                form.ListBox1.Focus()
                form.chkSound.Checked = sound
                Assert.True(form.TextBox1.Focused)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FinishFlagClickHandsTheKeyboardBack()
        Using form = StartForm()
            form.ListBox1.Focus()
            Dim flag = form.PictureBox19.PointToScreen(New Drawing.Point(10, 10))
            ' Pressing and releasing at the same point makes a plain click, not a drag.
            Drag(flag, flag)
            Assert.True(form.TextBox1.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTheSurfaceMovesTheWindow()
        Using form = StartForm()
            Dim start = form.Location
            ' The grab point is in client coordinates, and a 40 by 30 drag should move the window
            ' by exactly that offset.
            Dim grab = form.PointToScreen(New Drawing.Point(700, 150))
            Drag(grab, grab + New Drawing.Size(40, 30))
            Assert.Equal(start + New Drawing.Size(40, 30), form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub MinimizeAndCloseButtons()
        Using form = StartForm()
            form.Button1.PerformClick()
            ' The window may not be minimized at once, so the test waits for the state to change.
            Assert.True(WaitFor(Function() form.WindowState = FormWindowState.Minimized))
            form.Button2.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class
