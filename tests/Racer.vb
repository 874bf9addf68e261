''' <summary>
''' Starts Form1 as the program does and plays it as a user would.
''' </summary>
Module Racer

    Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Declare Function XFlush Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Declare Function XTestFakeMotionEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal screen As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delay As Integer) As Integer
    Declare Function XKeysymToKeycode Lib "libX11.so.6" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    Declare Function XTestFakeKeyEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal keycode As Integer, ByVal press As Integer, ByVal delay As Integer) As Integer
    Declare Function XTestFakeButtonEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal button As Integer, ByVal press As Integer, ByVal delay As Integer) As Integer

    ''' <summary>
    ''' A new empty temporary folder.
    ''' </summary>
    Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    ''' <summary>
    ''' Shows a new Form1 in a fresh temporary working folder: a fresh install, behind the trial check.
    ''' </summary>
    Function StartForm(Optional ByVal folder As String = Nothing) As Form1
        Environment.CurrentDirectory = If(folder, NewFolder())
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Whether the label shows a question of the deck with this operator, such as "  3 + 12 = ?".
    ''' </summary>
    Function IsQuestion(ByVal label As Label, ByVal op As String) As Boolean
        Return Regex.IsMatch(label.Text, "^\s*\d+ " & Regex.Escape(op) & " \d+ = \?$")
    End Function

    ''' <summary>
    ''' The right answer to a question such as "  3 + 12 = ?".
    ''' </summary>
    Function RightAnswer(ByVal question As String) As Integer
        Dim part = question.Trim().Split(" "c)
        Dim a = CInt(part(0)), b = CInt(part(2))
        Select Case part(1)
            Case "+" : Return a + b
            Case "-" : Return a - b
            Case "x" : Return a * b
            Case Else : Return a \ b
        End Select
    End Function

    ''' <summary>
    ''' Types the right answer to the question on show, or one off it by offBy, and presses
    ''' butAnswer; returns the texts of the message boxes that the press opened.
    ''' </summary>
    Function Answer(ByVal form As Form1, Optional ByVal offBy As Integer = 0) As List(Of String)
        form.TextBox1.Text = CStr(RightAnswer(form.lblQuestion.Text) + offBy)
        Return Press(form.butAnswer)
    End Function

    ''' <summary>
    ''' Runs a whole race of eight right answers; returns the texts of the message boxes it opened.
    ''' </summary>
    Function Race(ByVal form As Form1) As List(Of String)
        Dim messages As New List(Of String)
        For place = 1 To 8
            messages.AddRange(Answer(form))
        Next
        Return messages
    End Function

    ''' <summary>
    ''' The names of the bike pictures on the track, PictureBox1 to PictureBox18, that show.
    ''' </summary>
    Function BikesShown(ByVal form As Form1) As String()
        Return Enumerable.Range(1, 18).Select(Function(n) "PictureBox" & n).Where(Function(name) form.Controls(name).Visible).ToArray()
    End Function

    ''' <summary>
    ''' Presses the button, closing each message box that the press opens; returns their texts.
    ''' </summary>
    Function Press(ByVal button As Button) As List(Of String)
        Dim messages As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) Not TypeOf f Is Form1 AndAlso f.Visible).ToList()
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return messages
    End Function

    ''' <summary>
    ''' Lets the forms run until the condition holds or the time is up; returns the condition.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 3000) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until condition() OrElse clock.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Moves the X pointer with the left button held from one screen point to another, as a hand
    ''' on the mouse would, while the forms keep running; a drag to the same point is a click.
    ''' </summary>
    Sub Drag(ByVal from As Drawing.Point, ByVal [to] As Drawing.Point)
        Dim hand As New Threading.Thread(
            Sub()
                Dim display = XOpenDisplay(IntPtr.Zero)
                For Each [step] In {Sub() XTestFakeMotionEvent(display, -1, from.X, from.Y, 0),
                                    Sub() XTestFakeButtonEvent(display, 1, 1, 0),
                                    Sub() XTestFakeMotionEvent(display, -1, [to].X, [to].Y, 0),
                                    Sub() XTestFakeButtonEvent(display, 1, 0, 0)}
                    [step]()
                    XFlush(display)
                    Threading.Thread.Sleep(200)
                Next
                XCloseDisplay(display)
            End Sub)
        hand.Start()
        WaitFor(Function() Not hand.IsAlive, 5000)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Presses and releases the key with this X keysym on the focused window.
    ''' </summary>
    Sub PressKey(ByVal keysym As Integer)
        Dim display = XOpenDisplay(IntPtr.Zero)
        Dim key = XKeysymToKeycode(display, New IntPtr(keysym))
        XTestFakeKeyEvent(display, key, 1, 0)
        XTestFakeKeyEvent(display, key, 0, 0)
        XCloseDisplay(display)
    End Sub

End Module
