' Provides a window that the user moves by pressing and dragging on either the form surface or
' lblDrag, with both handler sets sharing the drag flag and cursor-offset fields. On load it
' stores four text box back colours, shows or hides controls according to frmSplashScreen.swFree,
' docks itself at the top right of the primary screen, zeroes its public counters, calls ReadFile
' and then brings Form1 forward. Clicking the form passes a single space to Form1.speak.
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.IO.StreamReader
Imports System.Security.Cryptography
Imports System
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing.Imaging


Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkpapaTsoftware As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblGrey As System.Windows.Forms.Label
    Friend WithEvents lblDrag As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblCareful As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

    Private Sub Form_Deactivate()
        Me.Show()
    End Sub

    Private Sub Form2_Click(sender As System.Object, e As System.EventArgs) Handles Me.Click
        Form1.speak(" ")
    End Sub


    ''' <summary>
    ''' drag stays True from a MouseDown until the next MouseUp, and mousex/mousey hold the cursor's
    ''' offset from the form's top-left corner at the time of that MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub lblDrag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDrag.MouseDown
        On Error Resume Next
        drag = True
        ' Storing the offset keeps the grab point fixed: a cursor at 500 with Left 420 gives
        ' mousex 80, so a later cursor at 600 sets Left to 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub


    Private Sub lblDrag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDrag.MouseMove
        On Error Resume Next
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub lblDrag_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDrag.MouseUp
        drag = False
        ' drag is cleared for any button, but the middle button opens frmSecretCode only when
        ' swFree is "free" or "ccc".
        If frmSplashScreen.swFree = "free" Or frmSplashScreen.swFree = "ccc" Then
            If e.Button = MouseButtons.Middle Then frmSecretCode.Show()
        End If

    End Sub


    Private Sub Form2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        On Error Resume Next
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        On Error Resume Next
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Form2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Unlike lblDrag_MouseUp, releasing on the form only ends the drag.
        drag = False
    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        col1Color = TextBox85.BackColor
        col2Color = TextBox3.BackColor
        col3Color = TextBox4.BackColor
        col4Color = TextBox5.BackColor


        ' Any swFree value other than these three leaves the controls unchanged; "pro" hides
        ' lblGrey without calling DisableEntries.
        Select Case frmSplashScreen.swFree
            Case "free"
                DisableEntries()
            Case "ccc"
                lblGrey.Visible = False
                LinkzalraLin.Visible = False
                DisableEntries()
            Case "pro"
                lblGrey.Visible = False
        End Select

        ' Keeps the right edge 8 pixels inside the screen: a 1920-wide screen and a 300-wide form
        ' give Left 1612.
        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width - 8
        Me.Top = 8

        cntSaveNote = 0
        cnt97 = 0
        cnt90 = 0
        cnt91 = 0
        cnt96 = 0
        cnt99 = 0

        ReadFile()

        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.Focus()
        Me.Show()
        Me.BringToFront()

        ' Form1 is raised last, so it ends up in front of this form.
        Form1.Show()
        Form1.BringToFront()
    End Sub

    Public cntSaveNote As Integer
    Public cnt97 As Integer

    Public cnt90 As Integer
    Public cnt91 As Integer
    Public cnt96 As Integer
    Public cnt99 As Integer


End Class
