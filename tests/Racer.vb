Imports System.Text.RegularExpressions

''' <summary>
''' Starts Form1 as the program does and plays it as a user would.
''' </summary>
Module Racer

    ''' <summary>
    ''' Shows a new Form1 in a fresh temporary working folder: a fresh install, behind the trial check.
    ''' </summary>
    Function StartForm(Optional ByVal folder As String = Nothing) As Form1
        If folder Is Nothing Then folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Environment.CurrentDirectory = folder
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

End Module
