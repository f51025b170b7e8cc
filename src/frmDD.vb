''' <summary>
''' Drag and drop help: Label1 says where a file dropped on the start image is copied.
''' </summary>
Public Class frmDD
End Class
