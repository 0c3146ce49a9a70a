''' <summary>
''' When this form closes for any reason, the default Form1 reappears.
''' </summary>
Public Class Form2
    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Form1.Show()
    End Sub
End Class
