''' <summary>
''' The racer on the subtraction deck: Form1 with the Subtraction option chosen when it loads.
''' </summary>
Public Class subtractracer
    Inherits Form1

    Private Sub subtractracer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton3.Checked = True
    End Sub

End Class
