''' <summary>
''' The code screen of the Free edition. The program holds no valid code, so every code is refused
''' and the greyed-out entries stay locked.
''' </summary>
Public Class frmSecretCode
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        lblAnswer.Text = "Sorry, that code is not valid. The greyed out entries stay locked."
        Form1.speak(lblAnswer.Text)
    End Sub
End Class
