''' <summary>
''' The Run box: OK starts the program, file or address typed in TextBox1, as the menus start theirs.
''' </summary>
Public Class frmRun
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        On Error Resume Next
        If TextBox1.Text = "" Then Exit Sub
        Form1.speak(TextBox1.Text)
        Hide()
        Process.Start(TextBox1.Text)
    End Sub
End Class
