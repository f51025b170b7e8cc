' Stand-in for the Windows shell's COM object "Shell.Application". There is no COM and no Windows
' Help and Support here: Help writes one line on standard output.
Imports System.Runtime.InteropServices

<ProgId("Shell.Application")>
Public Class ShellApplication
    Public Sub Help()
        Console.WriteLine("Shell.Application: Help and Support")
    End Sub
End Class
