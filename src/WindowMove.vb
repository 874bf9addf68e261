''' <summary>
''' Drags a borderless window with the mouse, in managed code.
''' </summary>
Module WindowMove

    ''' <summary>
    ''' While the left button stays down, the window with this handle follows the pointer, keeping
    ''' the spot where it was grabbed under it; on release it stays where it was dropped.
    ''' </summary>
    Public Sub wMove(ByVal hWnd As IntPtr)
        Dim window As Control = Control.FromHandle(hWnd)
        Dim grab As New Drawing.Size(Control.MousePosition.X - window.Left, Control.MousePosition.Y - window.Top)
        While (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left
            window.Location = Control.MousePosition - grab
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

End Module
