''' <summary>
''' Sets up the first screen at startup and routes the user onward. On load it records the OS and
''' default browser and plays a sound. It sets the edition label, prepares folder paths and the
''' settings file through Form1 and Form2, and speaks a greeting. It then opens frmCCC or places
''' Form1 beside itself, depending on swFree. GetOS and CheckFreePro must run before the greeting,
''' since it reads lblWinOS and lblVersion. The buttons move on to frmSplash2 or Form1, or end the
''' program, and other controls pass text or voice settings to Form1.
''' </summary>
Public Class frmSplashScreen

    ''' <summary>
    ''' Edition switch read by CheckFreePro, Load and both continue buttons; "ccc" mutes the
    ''' greeting and opens frmCCC instead of Form1.
    ''' </summary>
    Public swFree = "free"
    Public swMode = "default"

    Public OSmajor As Single
    Public OSminor As Single
    ''' <summary>
    ''' Stays "Windows" when GetOS matches none of its patterns.
    ''' </summary>
    Public swOS = "Windows" 'XP, Vista, Win7, Win8

    Dim tt As New ToolTip

    ''' <summary>
    ''' Any value other than these three leaves lblVersion as designed.
    ''' </summary>
    Public Sub CheckFreePro()
        Select Case swFree
            Case "free"
                lblVersion.Text = "Version 1.3.0 Free"

            Case "pro"
                lblVersion.Text = "Version 1.3.0 Pro"

            Case "ccc"
                lblVersion.Text = "Version 1.3.0 CCC"
        End Select

    End Sub


    ''' <summary>
    ''' Tests run in order and the first match wins; lblWinOS always shows the full OS name, matched
    ''' or not.
    ''' </summary>
    Public Sub GetOS()
        If My.Computer.Info.OSFullName.Contains("Windows 8") Then
            swOS = "Win8"
        ElseIf My.Computer.Info.OSFullName.Contains("Windows 7") Then
            swOS = "Win7"
        ElseIf My.Computer.Info.OSFullName.Contains("XP") Then
            swOS = "XP"
        ElseIf My.Computer.Info.OSFullName.Contains("Vista") Then
            swOS = "Vista"
        ElseIf My.Computer.Info.OSFullName.Contains("NT") Then
            swOS = "NT"
        End If
        lblWinOS.Text = My.Computer.Info.OSFullName
    End Sub

    ''' <summary>
    ''' Speaks an empty string when the form background is clicked.
    ''' </summary>
    Private Sub frmSplashScreen_Click(sender As Object, e As EventArgs) Handles Me.Click
        Form1.speak("")
    End Sub

    Private Sub frmSplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'change desktop if it exists
        On Error Resume Next
        ' Because of the On Error Resume Next above, a failure in any step below is skipped and
        ' loading carries on.
        Form1.Desktop()

        GetOS()

        Form1.getDefaultBrowser()
        lblDefaultBrowser.Text = Form1.DefaultBrowser

        My.Computer.Audio.Play(My.Resources.knock, AudioPlayMode.Background)

        CheckFreePro()

        'it's important to get these path now, the chance is writing to them later using forms.ini etc
        'but some values will not be ready until they are written
        Form1.GetFolderPaths()

        'this will write the default ini file if none exists first time user
        Form2.ReadFile()
        Form2.WriteFile()

        lblUserName.Text = Form1.UserName
        Label8.Text = "       "

        ' Uses lblVersion and lblWinOS, so CheckFreePro and GetOS must already have run.
        If swFree <> "ccc" Then
            Form1.speak("hi " & Form1.UserName & ", Start PDM, " & lblVersion.Text & ", running on " & lblWinOS.Text & ", your default browser is " & lblDefaultBrowser.Text)
        End If

        Application.DoEvents()

        Me.Focus()
        btnContinue.Focus()
        ' Label4's location is relative to the form's client area, so 46 and 52 also cover the
        ' border and title bar; a form at (100,200) with Label4 at (10,20) puts the cursor at
        ' (156,272).
        System.Windows.Forms.Cursor.Position = New System.Drawing.Point(Label4.Location.X + Me.Location.X + 46, Label4.Location.Y + Me.Location.Y + 52)
        Application.DoEvents()
        ' Tab moves the focus within this form only; a keystroke sent now would go to whatever
        ' window is active, as this form is not shown yet.
        ProcessTabKey(True)

        tt.SetToolTip(Label3, "First left click, listen, then right click.")

        ' Fits the form to end 54 pixels below Label7's bottom edge.
        Me.Height = Label7.Location.Y + Label7.Height + 54

        If swFree = "ccc" Then
            frmCCC.Show()
            Form1.Hide()
        Else
            ' Form1 overlaps the splash's right edge by 32 pixels; a splash at Left 100 and Width
            ' 400 gives Form1.Left 468.
            Form1.Left = Me.Left + Me.Width - 32
            Form1.Top = Me.Top + 16
            Form1.Show()
        End If

    End Sub

    Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        On Error Resume Next
        ' In the ccc edition, this button does nothing while frmCCC is open.
        If (swFree = "ccc" And frmCCC.Visible) Then
            Exit Sub
        End If

        Me.Hide()
        frmSplash2.Show()
        frmSplash2.Focus()

        ' Spoken after frmSplash2 appears, so the voice matches the screen now in front.
        Form1.speak("Start, PDM, introduction. First time users should consider clicking on, print this page, at the bottom. Now, please click on Reed to me, in the blue rectangle for some very important information. ")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next
        Form1.speak("this is the start, PDM program, a new kind of start program with a personal data manager, for all versions of windows.")
    End Sub

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        Form1.VoiceOn()

    End Sub

    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        Form1.VoiceOff()

    End Sub

    Private Sub lblVersion_Click(sender As Object, e As EventArgs) Handles lblVersion.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same guard as the continue button, so frmCCC keeps control while it is visible.
        If (swFree = "ccc" And frmCCC.Visible) Then
            Exit Sub
        End If

        ' Goes straight to Form1 and skips the frmSplash2 introduction.
        Me.Hide()
        Form1.Show()

        FrmArtModule.saySkin()

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Form1.speak("This program has a talking interface. For best results, please be sure your speakers are turned on.")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form1.endProgram()
    End Sub

    Private Sub Label3_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseUp
        On Error Resume Next
        ' Left click only speaks; right click speaks and then opens the encrypted email file
        ' through Form2. Other buttons do nothing.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Form1.speak("first listen, then right click this link. all the very important personal and sensitive data contained in the data module of this program is encrypted using advanced encryption techniques, before it is written to your hard drive, that's your hard drive, only. It is not stored on a server somewhere owned by another company, like many other companies that manage your personal data,  user id and password information. That's a major difference in personal data management philosophy. That makes this program special, unique, and secure. did you hear the vault door close when you started this program? now, right click this blue link, to see your actual encrypted email address.")
            Case Windows.Forms.MouseButtons.Right
                Form1.speak("this is the actual file that contains your email address, encrypted. Wow. Let some hacker try and decode this one. I don't think so. He or she will need several years of advanced mathematics study, and about 200 years of trial and error to get maybe the first letter of your email address.")
                Form2.openEmailFile()
        End Select

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        On Error Resume Next
        ' Reads the label's own text aloud, so changing the label changes what is spoken.
        Form1.speak(Label9.Text)
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Form1.speak(Label2.Text)
    End Sub

End Class
