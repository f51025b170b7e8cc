' Stand-in for PrintForm of the Visual Basic PowerPacks, which is not to be had here. There is no
' printer: Print copies the window as it shows on the screen into a PNG file and writes that file's
' path on standard output.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            FullWindow
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings = New PrinterSettings()
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Saves the window's inside, as the screen shows it, at PrintFileName or, where that is
        ''' empty, in the temp folder as DocumentName.png.
        ''' </summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim path As String = PrintFileName
            If String.IsNullOrEmpty(path) Then path = IO.Path.Combine(IO.Path.GetTempPath(), DocumentName & ".png")
            printForm.Refresh()
            Dim window As Rectangle = printForm.RectangleToScreen(printForm.ClientRectangle)
            Using picture As New Bitmap(window.Width, window.Height)
                Using page As Graphics = Graphics.FromImage(picture)
                    page.CopyFromScreen(window.Location, Point.Empty, window.Size)
                End Using
                picture.Save(path, Imaging.ImageFormat.Png)
            End Using
            Console.WriteLine("printed: " & path)
        End Sub
    End Class
End Namespace
