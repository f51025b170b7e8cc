''' <summary>
''' The introduction. The blue "Read to me" rectangle reads the text shown on the form, and "Print
''' This Page" prints the form as the personal data module prints itself.
''' </summary>
Public Class frmSplash2
    Private Sub lblReadToMe_Click(sender As Object, e As EventArgs) Handles lblReadToMe.Click
        Form1.speak(Label1.Text)
    End Sub

    Private Sub lblPrint_Click(sender As Object, e As EventArgs) Handles lblPrint.Click
        On Error Resume Next
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub
End Class
