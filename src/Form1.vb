' Runs a small borderless launcher picture that the user drags around the desktop. Its context
' menu opens folders, control panel pages, the default browser and web sites, and a speech
' synthesizer announces each action. Settings survive restarts as small text files in the StartPDM
' folder under Documents: the mode, the skin and custom picture choice, the time announcement
' interval, and one empty marker file for each visible site entry. Form1_Load must call
' GetFolderPaths first, because every one of those file paths is built from DocumentsPath; it then
' picks default or bar mode, which decides the form's layout and picture. The mode and operating
' system flags live on frmSplashScreen and many handlers read them from there, while the data, art
' and help forms are shown, hidden and closed through their default instances.
Imports System.Security.Permissions
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.Path
Imports Microsoft.Win32
''' <summary>
''' The form wraps PictureBox1, the start image, plus three small controls: lblAllPgms, PictureBox2
''' and lblBrowser. SetDefaultMode lays them out as a row under the image and SetBarMode stacks them
''' in a column below it.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' DefaultBrowserExe and DefaultBrowser are filled together by getDefaultBrowser.
    ''' ShowDefaultBrowser launches the first and speaks the second, so a caller must run
    ''' getDefaultBrowser before reading either.
    ''' </summary>
    Public DefaultBrowserExe As String
    Public DefaultBrowser As String
    ''' <summary>
    ''' Only the exact text "off" mutes speak. Any other value lets phrases through, including
    ''' Nothing before VoiceOn or VoiceOff has ever run.
    ''' </summary>
    Public swVoice As String
    ''' <summary>
    ''' Holds 0 only while LoadUpDefaultSkin's call to FrmArtModule.Skin is running, and is set to 1
    ''' as soon as that call returns.
    ''' </summary>
    Public swStartup As Integer
    ''' <summary>
    ''' Kept as a field, so when swMode.txt is missing LoadMode compares whatever was read last
    ''' time, which is Nothing on the first load and selects default mode.
    ''' </summary>
    Dim readMode As String
    ''' <summary>
    ''' Minutes between spoken time checks: 15, 30 or 60. Form1_Load and every Timer1 tick read it
    ''' back from TimeIni.txt; 0 means off.
    ''' </summary>
    Dim announceInterval As Integer
    ''' <summary>
    ''' One tooltip component serves all three small controls. Form1_Load registers their texts
    ''' once.
    ''' </summary>
    Dim tt As New System.Windows.Forms.ToolTip
    Public retVal As String = String.Empty
    ''' <summary>
    ''' A single synthesizer serves the whole form, so cancelling its queue in speak stops any
    ''' phrase that any handler started earlier.
    ''' </summary>
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer
    Private Declare Function ShellExecute Lib "Shell32.dll" Alias "ShellExecuteA" ( _
        ByVal hwnd As Integer, _
        ByVal lpOperation As String, _
        ByVal lpFile As String, _
        ByVal lpParameters As String, _
        ByVal lpDirectory As String, _
        ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Sends one synthetic keyboard event. dwFlags is 0 for a key press and KEYEVENTF_KEYUP for its
    ''' release; Desktop pairs them.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" ( _
          ByVal bVk As Byte, ByVal bScan As Byte, _
          ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    Const KEYEVENTF_KEYUP = &H2
    Const VK_LWIN = &H5B
    ''' <summary>
    ''' drag is true from a left button press on the start image until the next mouse up, and only
    ''' then does MouseMove reposition the form.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner at the moment of
    ''' the press, in screen pixels.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Public rc As Integer
    ''' <summary>
    ''' GetFolderPaths sets UserName and all the path fields below. Every StartPDM file path in this
    ''' form is DocumentsPath plus "\StartPDM\...", so they are empty until that call has run.
    ''' </summary>
    Public UserName As String
    Public UserPath As String
    Public DownloadsPath As String
    ''' <summary>
    ''' DownloadsPathXP is used instead of DownloadsPath when frmSplashScreen.swOS is "XP".
    ''' </summary>
    Public DownloadsPathXP As String
    Public DocumentsPath As String
    Public PicturesPath As String
    Public MusicPath As String
    Public VideosPath As String
    Public cntTrial As Integer
    Public cnt100 As Integer
    ''' <summary>
    ''' cntDataModuleShown counts how many times the left click on PictureBox2 has opened Form2; the
    ''' tutorial hint is spoken only while it is still 0. Form1_Load resets it to 0.
    ''' </summary>
    Public cntDataModuleShown As Integer
    Public cnt96 As Integer
    ''' <summary>
    ''' While cntScratchPadIntro is 0, opening the scratch pad first speaks the introduction.
    ''' Form1_Load resets it, so the introduction plays once per run.
    ''' </summary>
    Public cntScratchPadIntro As Integer
    Public cnt98 As Integer
    Public cnt97 As Integer
    Public cntDesktopTip As Integer
    Public cntBarModeTip As Integer
    ''' <summary>
    ''' The skin number that LoadUpDefaultSkin reads from skinIni.txt, or 21 when that file is
    ''' missing. It is set before FrmArtModule.Skin is called.
    ''' </summary>
    Public cntSkin As Integer
    Public cntSkinMax As Integer
    Public firstline As String
    ''' <summary>
    ''' Set to 1 by LoadUpCustomImage when a slot from 1 to 5 was selected, and then
    ''' LoadUpDefaultSkin returns at once so the custom picture is not replaced by a skin.
    ''' </summary>
    Public swCustomImage As Integer
    Public limit As Object = 10
    ''' <summary>
    ''' Uses the screen cursor position rather than e.X and e.Y, because e is relative to the
    ''' picture box, which moves together with the form.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            ' Keeps the grab offset constant. With the form at Left 100 and the press at screen X
            ' 130, mousex is 30; when the cursor reaches 200 the form moves to Left 170.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        drag = False
        ' In bar mode the form snaps back to the right edge after every drag, so only its vertical
        ' position changes. The width is 15 there, so Left becomes screen width minus 15.
        If frmSplashScreen.swMode = "bar" Then
            Left = Screen.PrimaryScreen.Bounds.Width - PictureBox1.Width
        End If
        ' A middle click asks the art module to speak about the current skin, and this happens
        ' only in default mode.
        If e.Button = System.Windows.Forms.MouseButtons.Middle Then
            If frmSplashScreen.swMode = "default" Then
                FrmArtModule.saySkin()
            End If

        End If
        ' Focus is then handed back to the companion forms that are visible. The calls run in
        ' order, so the last visible one in this list, Form2 if it is shown, ends up with focus.
        If frmSplashScreen.Visible Then
            frmSplashScreen.Focus()
        End If
        If frmSplash2.Visible Then
            frmSplash2.Focus()
        End If
        If FrmArtModule.Visible Then
            FrmArtModule.Focus()
        End If
        If Form2.Visible Then
            Form2.Focus()
        End If

    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        On Error Resume Next
        Select Case e.Button
            ' Only the left button starts a drag. The right button is left to the context menu
            ' assigned in Form1_Load.
            Case System.Windows.Forms.MouseButtons.Left
                drag = True
                mousex = Cursor.Position.X - Left
                mousey = Cursor.Position.Y - Top
        End Select
    End Sub
    Private Sub PictureBox1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PictureBox1.DoubleClick
        ' Sends the key combination first, then hides this program's companion forms and stops any
        ' sound that My.Computer.Audio is playing.
        Desktop()
        Form2.Hide()
        frmSplash2.Hide()
        frmDD.Hide()
        FrmArtModule.Hide()
        My.Computer.Audio.Stop()
        ' The long tip is spoken only while cntDesktopTip is not yet 94, which is once per run.
        ' Later double clicks call speak("") to silence any phrase still playing.
        If cntDesktopTip <> 94 Then
            speak("When you double click the start image, your desktop entries are all minimized.")
            cntDesktopTip = 94
        Else
            speak("")
        End If
    End Sub
    ''' <summary>
    ''' Offers a copy effect only when the dragged data is a list of files. For anything else the
    ''' cursor shows that no drop is possible, and DragDrop is not raised.
    ''' </summary>
    Private Sub picturebox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragEnter
        On Error Resume Next
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' Only the first dropped file is handled. The lower-cased file name is searched for each
    ''' extension anywhere in the name, not only at the end. The groups are tested in the order
    ''' documents, pictures, music, videos, and the first match wins. The copy keeps the lower-cased
    ''' name in the target folder. A copy that fails, for example because a file of that name is
    ''' already there, is not announced: its error is shown in a message box.
    ''' </summary>
    Private Sub picturebox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragDrop
        Dim s As String
        ' DragEnter accepts the drop only when FileDrop data is present, so MyFiles holds at least
        ' one path by the time this line runs.
        Dim MyFiles As String() = e.Data.GetData(DataFormats.FileDrop)
        On Error Resume Next
        ' Takes the bare name and lower-cases it. For example "C:\Work\Report.TXT" becomes
        ' "report.txt" and is copied to DocumentsPath & "\report.txt".
        s = System.IO.Path.GetFileName(MyFiles(0))
        s = LCase(s)
        ' A name such as "photo.jpg.txt" contains ".txt" and is tested against the document group
        ' first, so it goes to the documents folder even though it also contains ".jpg".
        If s.Contains(".txt") Or
            s.Contains(".doc") Or
            s.Contains(".rtf") Or
            s.Contains(".pdf") Or
            s.Contains(".csv") Or
            s.Contains(".dat") Or
            s.Contains(".xls") Or
            s.Contains(".html") Or
            s.Contains(".zip") Then
            My.Computer.FileSystem.CopyFile(GetFullPath(MyFiles(0)), (DocumentsPath & "\" & s))
            ' On Error Resume Next leaves a failed copy's error in Err. The announcement is
            ' therefore skipped, and the check at the end of the method reports the error instead.
            If Err.Number = 0 Then speak("copyed to your documents folder")
        ElseIf s.Contains(".jpg") Or
            s.Contains(".jpeg") Or
            s.Contains(".bmp") Or
            s.Contains(".gif") Or
            s.Contains(".png") Or
            s.Contains(".ico") Or
            s.Contains(".tif") Or
            s.Contains(".pdn") Then
            My.Computer.FileSystem.CopyFile(GetFullPath(MyFiles(0)), (PicturesPath & "\" & s))
            If Err.Number = 0 Then speak("copyed to your pictures folder")
        ElseIf s.Contains(".wav") Or
            s.Contains(".wma") Or
            s.Contains(".mid") Or
            s.Contains(".mp3") Or
            s.Contains(".mpa") Or
            s.Contains(".m3u") Or
            s.Contains(".m4a") Or
            s.Contains(".ra") Then
            My.Computer.FileSystem.CopyFile(GetFullPath(MyFiles(0)), (MusicPath & "\" & s))
            If Err.Number = 0 Then speak("copyed to your music folder")
        ElseIf s.Contains(".avi") Or
            s.Contains(".wmv") Or
            s.Contains(".mp4") Or
            s.Contains(".mpg") Or
            s.Contains(".mov") Or
            s.Contains(".m4v") Or
            s.Contains(".swf") Or
            s.Contains(".flv") Or
            s.Contains(".3g2") Or
            s.Contains(".3gp") Or
            s.Contains(".rm") Or
            s.Contains(".wlmp") Then
            My.Computer.FileSystem.CopyFile(GetFullPath(MyFiles(0)), (VideosPath & "\" & s))
            If Err.Number = 0 Then speak("copyed to your videos folder")
        Else
            ' An unmatched name is not copied anywhere. Only this explanation box appears, and Err
            ' stays 0, so no second box follows.
            MsgBox("File not copied to your Personal folder as it is not a file that belongs in your library of documents, pictures, music or videos. Right click on the Start image and click on modules/modes/more, then more, then Drag and Drop Help for more information.")
        End If
        ' This runs after whichever branch was taken, so one check covers the error from any of
        ' the four CopyFile calls.
        If Err.Number <> 0 Then MsgBox(Err.Description, , "File not copied")
    End Sub
    ''' <summary>
    ''' Cancels everything queued or playing, then queues the lower-cased phrase without waiting.
    ''' The UI thread never blocks, and a newer phrase always replaces an older one. speak("") is
    ''' used throughout just to silence.
    ''' </summary>
    Sub speak(ByVal phrase)
        If swVoice = "off" Then
            Exit Sub
        End If
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(LCase(phrase))
    End Sub
    ''' <summary>
    ''' Loads MyImage1.png from the StartPDM folder into the start image.
    ''' </summary>
    Sub customImage()
        On Error Resume Next
        Dim stream As Stream
        stream = File.OpenRead(DocumentsPath & "\StartPDM\MyImage1.png")
        Dim img As Image
        Using stream
            ' Copies the decoded picture into a Bitmap of its own, because an image made by
            ' Image.FromStream needs its stream to stay open, and this stream is closed at End
            ' Using.
            img = New Bitmap(Image.FromStream(stream))
        End Using
        PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Called from Form1_Load before any layout, because the mode decides whether the skin and
    ''' custom image are loaded or the bar layout is used.
    ''' </summary>
    Sub LoadMode()
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\swMode.txt") Then

            readMode = My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\swMode.txt")
        End If
        ' The comparison is exact and case-sensitive. SetBarMode writes exactly "bar" with no line
        ' break, which is what this match needs; any other text, or no file, gives default mode.
        If readMode = "bar" Then
            frmSplashScreen.swMode = "bar"
        Else
            frmSplashScreen.swMode = "default"
        End If
    End Sub
    Sub LoadUpDefaultSkin()
        On Error Resume Next
        ' A custom picture loaded just before by LoadUpCustomImage takes precedence over any skin.
        If swCustomImage = 1 Then Exit Sub
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\skinIni.txt") = False Then
            cntSkin = 21
        Else
            ' The file text is converted to Integer implicitly. For text that is not a number, the
            ' conversion error is skipped and cntSkin keeps its previous value.
            cntSkin = My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\skinIni.txt")
        End If

        ' FrmArtModule.Skin sees swStartup as 0 during this call, and it is set back to 1 right
        ' after the call returns.
        swStartup = 0
        FrmArtModule.Skin()
        swStartup = 1

    End Sub
    ''' <summary>
    ''' Each site's menu entry stays visible only while its marker file SM&lt;site&gt;.txt exists in
    ''' the StartPDM folder, named as ShowSocialMediaToolStripMenuItem_Click writes it.
    ''' </summary>
    Private Sub LoadUpSocialMedia()
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMAmazon.txt") = False Then
            AmazonToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMEbay.txt") = False Then
            EbayToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMFacebook.txt") = False Then
            FacebookToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMFlickr.txt") = False Then
            FlickrToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMMySpace.txt") = False Then
            MySpaceToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMSkype.txt") = False Then
            SkypeToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMTwitter.txt") = False Then
            TwitterToolStripMenuItem.Visible = False
        End If
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\SMYouTube.txt") = False Then
            YouTubeToolStripMenuItem.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The presence of AsterisksOn.txt alone decides the state: with the file, Form2 hides its
    ''' common data and password fields; without it, both are shown.
    ''' </summary>
    Private Sub LoadUpAsterisks()
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\AsterisksOn.txt") = False Then
            Form2.unhideCommonData()
            Form2.unhidePWs()
        Else
            Form2.hideCommonData()
            Form2.hidePWs()
        End If
    End Sub
    ''' <summary>
    ''' customIni.txt selects slot 1 to 5, and picN.txt holds the path of that slot's image file. A
    ''' missing ini, a non-numeric value (the conversion error is skipped and slot stays 0) or a
    ''' number outside 1 to 5 leaves swCustomImage at 0, so the default skin is applied instead.
    ''' The picture is copied into a Bitmap of its own, as it may not outlive the stream it is read from.
    ''' </summary>
    Sub LoadUpCustomImage()
        On Error Resume Next
        swCustomImage = 0
        ' Returns with swCustomImage already reset to 0, which lets LoadUpDefaultSkin apply a skin
        ' afterwards.
        If My.Computer.FileSystem.FileExists(DocumentsPath & "\StartPDM\customIni.txt") = False Then Exit Sub
        Dim slot As Integer
        ' For example, a file holding "3" selects Case 3, which reads pic3.txt. The whole text of
        ' pic3.txt is used as the path of the picture to open.
        slot = My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\customIni.txt")
        Select Case slot
            Case 1
                Dim stream As Stream
                stream = File.OpenRead(My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\pic1.txt"))
                Dim img As Image
                Using stream
                    img = New Bitmap(Image.FromStream(stream))
                End Using
                PictureBox1.Image = img
                swCustomImage = 1
            Case 2
                Dim stream As Stream
                stream = File.OpenRead(My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\pic2.txt"))
                Dim img As Image
                Using stream
                    img = New Bitmap(Image.FromStream(stream))
                End Using
                PictureBox1.Image = img
                swCustomImage = 1
            Case 3
                Dim stream As Stream
                stream = File.OpenRead(My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\pic3.txt"))
                Dim img As Image
                Using stream
                    img = New Bitmap(Image.FromStream(stream))
                End Using
                PictureBox1.Image = img
                swCustomImage = 1
            Case 4
                Dim stream As Stream
                stream = File.OpenRead(My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\pic4.txt"))
                Dim img As Image
                Using stream
                    img = New Bitmap(Image.FromStream(stream))
                End Using
                PictureBox1.Image = img
                swCustomImage = 1
            Case 5
                Dim stream As Stream
                stream = File.OpenRead(My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\pic5.txt"))
                Dim img As Image
                Using stream
                    img = New Bitmap(Image.FromStream(stream))
                End Using
                PictureBox1.Image = img
                swCustomImage = 1
            Case Else
                swCustomImage = 0

        End Select

    End Sub

    Private Sub picturebox1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DragLeave

    End Sub

    ''' <summary>
    ''' Several steps are order-dependent. Folder paths come first, then the mode, then the picture
    ''' or bar layout, and the saved settings last, because each later step builds its file paths
    ''' from DocumentsPath.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        PictureBox1.ContextMenuStrip = ContextMenuStrip1
        cnt100 = 0
        cntDataModuleShown = 0
        cnt96 = 0
        cntScratchPadIntro = 0
        cnt98 = 0
        tt.SetToolTip(PictureBox2, "Click to show/hide the personal data module, right click to show the art module.")
        tt.SetToolTip(lblBrowser, "Click to open your default internet browser.")
        tt.SetToolTip(lblAllPgms, "Click to open all programs.")
        ' Every pixel painted in the form's back color becomes see-through. Giving PictureBox1 the
        ' same color makes its empty areas vanish too, so only the picture shows on the desktop.
        TransparencyKey = BackColor
        PictureBox1.BackColor = BackColor
        ' Lets files be dropped on the start image; the DragEnter and DragDrop handlers do the
        ' work.
        PictureBox1.AllowDrop = True
        GetFolderPaths()
        ' These menu entries are hidden on XP, and the handlers behind them assume a newer system.
        If frmSplashScreen.swOS = "XP" Then
            ToolStripProgramsAndFeatures.Visible = False
            ToolStripDisplay.Visible = False
            ToolStripDefaultPrograms.Visible = False
            ToolStripMenuItem5.Visible = False
            ToolStripMenuItem6.Visible = False
            ToolStripMenuItem7.Visible = False
        End If
        LoadMode()
        ' Custom image before skin is required: LoadUpCustomImage sets swCustomImage, which
        ' LoadUpDefaultSkin checks before applying a skin.
        If frmSplashScreen.swMode = "default" Then
            LoadUpCustomImage()
            LoadUpDefaultSkin()
        Else
            SetBarMode()
        End If
        LoadUpAsterisks()
        LoadUpSocialMedia()
        ' The personal folder menu entry is labelled with the logged-on user's name.
        ToolStripMenuItem3.Text = UserName
        ' Clears all four interval checks so that exactly one is checked after the Select below.
        checksOff()
        ' The file holds 0, 15, 30 or 60 as written by the Announce Time items. If the file is
        ' missing or its text is not a number, the error is skipped and announceInterval keeps its
        ' old value. Any value other than 15, 30 or 60 leaves Off checked and both timers disabled.
        announceInterval = My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\TimeIni.txt")
        ' Both timers start off. Timer1 is switched on only for a saved interval of 15, 30 or 60,
        ' and Timer2 only after Timer1 has made an announcement.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Select Case announceInterval
            Case 15
                Every15ToolStripMenuItem.Checked = True
                Timer1.Enabled = True

            Case 30
                Every30ToolStripMenuItem.Checked = True
                Timer1.Enabled = True
            Case 60
                EveryHourToolStripMenuItem.Checked = True
                Timer1.Enabled = True
            Case Else
                OffToolStripMenuItem.Checked = True
        End Select

    End Sub
    ''' <summary>
    ''' Presses the Windows key, presses and releases the second key, then releases the Windows key
    ''' last so that neither is left held down.
    ''' </summary>
    Sub Desktop()
        On Error Resume Next
        keybd_event(VK_LWIN, 0, 0, 0)
        keybd_event(77, 0, 0, 0)
        keybd_event(77, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_LWIN, 0, KEYEVENTF_KEYUP, 0)
    End Sub
    ''' <summary>
    ''' No special folder for Downloads is used here. The path is built from the profile, for
    ''' example "C:\Users\name" gives "C:\Users\name/Downloads".
    ''' </summary>
    Sub GetFolderPaths()
        On Error Resume Next
        UserPath = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        UserName = System.Environment.UserName
        DownloadsPath = UserPath & "/Downloads"
        DocumentsPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        PicturesPath = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
        MusicPath = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        VideosPath = Environment.GetFolderPath(Environment.SpecialFolder.MyVideos)
        ' On XP the downloads path is built under Documents instead.
        DownloadsPathXP = DocumentsPath & "/Downloads"
    End Sub
    Private Sub ExitProgramToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitProgramToolStripMenuItem.Click
        endProgram()
    End Sub
    ''' <summary>
    ''' Disposes the notification icon first so it leaves the tray immediately rather than lingering
    ''' there. It then closes each companion form and finally this one, and errors from forms never
    ''' opened are skipped.
    ''' </summary>
    Sub endProgram()
        On Error Resume Next
        NotifyIcon1.Dispose()
        frmSecretCode.Close()
        frmRun.Close()
        Form2.Close()
        frmSplash2.Close()
        frmDD.Close()
        frmDGV.Close()
        FrmArtModule.Close()
        frmSplashScreen.Close()
        frmCCC.Close()
        Me.Close()


    End Sub
    Private Sub ComputerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComputerToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("::{20d04fe0-3aea-1069-a2d8-08002b30309d}")
        speak("computer")
    End Sub

    Private Sub ControlPanelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ControlPanelToolStripMenuItem.Click
        On Error Resume Next
        ' The second argument is the window style; 1 opens Control Panel in a normal window with
        ' focus. rc keeps the process ID that Shell returns.
        rc = Shell("control.exe", 1)
        speak("control panel")
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        On Error Resume Next
        On Error Resume Next
        ' control.exe with /name opens one Control Panel page by its canonical name.
        Process.Start("control", "/name Microsoft.NetworkAndSharingCenter")
        speak("network and sharing center")
    End Sub

    Private Sub ToolStripMenuItem6_Click_1(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        On Error Resume Next
        Process.Start("control", "/name Microsoft.DevicesAndPrinters")
        speak("devices and printers")
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
        On Error Resume Next
        Process.Start("control", "/name Microsoft.actioncenter")
        speak("action center")
    End Sub

    Private Sub WindowsUpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUpdateToolStripMenuItem.Click
        On Error Resume Next
        ' XP has its own update program; newer systems open the update page in Control Panel.
        If frmSplashScreen.swOS = "XP" Then
            rc = Shell("wupdmgr.exe", 1)
            speak("windows update, XP")
        Else
            Process.Start("control", "/name Microsoft.windowsupdate")
            speak("windows update")
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        On Error Resume Next
        ' Passing a folder path to Process.Start opens it in Explorer through the shell.
        Process.Start(UserPath)
        speak("your personal folder")
    End Sub

    Private Sub DocumentsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DocumentsToolStripMenuItem.Click
        On Error Resume Next
        Process.Start(DocumentsPath)
        speak("documents")
    End Sub

    Private Sub PicturesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PicturesToolStripMenuItem.Click
        On Error Resume Next
        openPictures()
    End Sub
    ''' <summary>
    ''' Shared by the menu entry; it opens the pictures folder and names it aloud.
    ''' </summary>
    Sub openPictures()
        On Error Resume Next

        Process.Start(PicturesPath)
        speak("pictures")
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        On Error Resume Next
        Process.Start(MusicPath)
        speak("music")
    End Sub

    ''' <summary>
    ''' Speaks the introduction once per run, creates StartPDM and a starter file if they are
    ''' missing, then opens the file in Notepad.
    ''' </summary>
    Private Sub MyScratchPadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MyScratchPadToolStripMenuItem.Click
        On Error Resume Next
        Dim PadPath As String

        ' Create file to write to
        If cntScratchPadIntro = 0 Then
            speak("this is your personal scratch pad. pretty neat. it is a simple windows notepad text box. You can type or paste any text you want here, just in case you need it later.")
            cntScratchPadIntro = 1
        End If

        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        ' The seed text is written only when the file does not exist, so anything the user has
        ' saved in the pad is never overwritten.
        If System.IO.File.Exists(DocumentsPath & "\StartPDM\MyScratchPad.txt") = False Then
            Dim fs As System.IO.StreamWriter
            fs = System.IO.File.CreateText(DocumentsPath & "\StartPDM\MyScratchPad.txt")

            fs.WriteLine("DISCOUNT-CODE-PLACEHOLDER cafe press discount code 15%")
            fs.WriteLine("Omnia Vincit Amor")
            fs.WriteLine("Student Services Center, L-108. No appointment necessary.")
            fs.WriteLine("— Monday–Thursday, 9 to 11:30 a.m. and 1 to 4 p.m.")
            fs.WriteLine("— Fridays, 9 a.m. to 12 noon")
            fs.Flush()
            fs.Close()

        End If
        PadPath = (DocumentsPath & "\StartPDM\MyScratchPad.txt")
        ' The path is wrapped in quotes so that a Documents path containing spaces reaches Notepad
        ' as one argument.
        Shell("notepad.exe """ & PadPath & """", 1)
    End Sub
    ''' <summary>
    ''' Brings the form back to a known spot near the top right and shows it. The notification icon
    ''' and the show-image menu entry both call this to recover a hidden or lost form.
    ''' </summary>
    Sub OneOclock()
        On Error Resume Next

        If frmSplashScreen.swMode = "default" Then
            ' In default mode the form sits 180 pixels in from the right edge. The bar is 15
            ' pixels wide, so screen width minus 15 puts it flush against the edge, the same spot
            ' SetBarMode uses.
            Left = Screen.PrimaryScreen.Bounds.Width - 180
            Top = 120
        Else
            Left = Screen.PrimaryScreen.Bounds.Width - 15
            Top = 120
        End If
        speak("the start image is now showing at about 1 o'clock on your desktop")
        PictureBox2.Show()

        Show()
        BringToFront()
    End Sub
    Private Sub VideosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VideosToolStripMenuItem.Click
        On Error Resume Next
        Process.Start(VideosPath)
        speak("videos")
    End Sub

    Private Sub DownloadsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DownloadsToolStripMenuItem.Click
        On Error Resume Next
        If frmSplashScreen.swOS = "XP" Then
            Process.Start(DownloadsPathXP)
            speak("downloads")
        Else
            Process.Start(DownloadsPath)
            speak("downloads")
        End If

    End Sub
    ''' <summary>
    ''' Opens the shared Start Menu programs folder at a fixed path chosen by operating system.
    ''' </summary>
    Sub allPrograms()
        On Error Resume Next
        If frmSplashScreen.swOS = "XP" Then
            Process.Start("C:\Documents and Settings\All Users\Start Menu\Programs")
            speak("all programs")
        Else
            Process.Start("C:\ProgramData\Microsoft\Windows\Start Menu\Programs")
            speak("all programs")
        End If
    End Sub

    ''' <summary>
    ''' Looks up the current default each time instead of caching it, so a browser changed since
    ''' startup is still the one that opens.
    ''' </summary>
    Public Sub ShowDefaultBrowser()
        On Error Resume Next
        getDefaultBrowser()
        speak(DefaultBrowser)
        ' Only the executable's file name is passed, and the shell resolves where that program is
        ' installed.
        Process.Start(DefaultBrowserExe)
    End Sub
    Sub getDefaultBrowser()
        On Error Resume Next
        Dim browser1 As String
        Dim browser2 As String
        Dim browser As String
        ' GetValue returns Nothing when the key is missing, which LCase turns into "". It returns
        ' "Not Found 1" when the key exists but has no default value.
        browser1 = LCase(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Clients\StartMenuInternet", "", "Not Found 1"))
        browser2 = LCase(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Clients\StartMenuInternet", "", "Not Found 2"))
        ' Fallback name and executable, used when neither key gives a recognised value.
        browser = "explorer"
        DefaultBrowser = "Internet Explorer"
        DefaultBrowserExe = "iexplore.exe"
        ' The user's setting wins over the machine-wide one. If the user key is missing, browser1
        ' is "" and browser2 is tried; if both are missing, browser stays "explorer" and the
        ' fallback stands.
        If browser1 <> "" Then
            browser = browser1
        ElseIf browser2 <> "" Then
            browser = browser2
        End If
        ' Substrings are tested in order and the first match wins, so the "stable" branch is
        ' reached only when none of the three earlier names appears in the value.
        If browser.Contains("chrome") Then
            DefaultBrowser = "Google Chrome"
            DefaultBrowserExe = "chrome.exe"
        ElseIf browser.Contains("firefox") Then
            DefaultBrowser = "Mozilla Firefox"
            DefaultBrowserExe = "firefox.exe"
        ElseIf browser.Contains("opera") Then
            DefaultBrowser = "Opera"
            DefaultBrowserExe = "opera.exe"
        ElseIf browser.Contains("stable") Then
            DefaultBrowser = "Opera Stable"
            DefaultBrowserExe = "opera.exe"
        End If
        ' Mirrors the detected name onto the splash screen label.
        frmSplashScreen.lblDefaultBrowser.Text = DefaultBrowser
    End Sub

    ''' <summary>
    ''' A left click toggles the personal data form. cntDataModuleShown counts the openings, so the
    ''' tutorial hint is spoken only on the first one. The caret is placed at the end of TextBox1 so
    ''' typing continues the existing text. A right click opens the art module, but only in default mode.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                If Form2.Visible = False Then
                    Form2.Show()
                    Form2.BringToFront()
                    If cntDataModuleShown = 0 Then
                        speak("this is your personal data manager. click on the small green question mark at the upper right part of the page for a short tutorial. enjoy.")
                    End If
                    ' The counter rises on every opening, so only the very first opening in a run
                    ' speaks the hint.
                    cntDataModuleShown = cntDataModuleShown + 1

                    BringToFront()
                    ' The caret goes to the end of TextBox1 before focusing, so typing continues
                    ' after the existing text.
                    Form2.TextBox1.SelectionStart = Form2.TextBox1.TextLength
                    Form2.TextBox1.Focus()
                Else
                    speak("")
                    Form2.Hide()
                End If
            Case System.Windows.Forms.MouseButtons.Right
                ' The art module is available only in default mode; in bar mode the right click
                ' just says so.
                If frmSplashScreen.swMode = "default" Then
                    FrmArtModule.Show()
                    FrmArtModule.BringToFront()
                Else : speak("can not show art module in bar mode")
                End If

        End Select

    End Sub
    ''' <summary>
    ''' The same pattern serves shutdown, restart and log off: speak, wait, run the shutdown
    ''' command, then close this program.
    ''' </summary>
    Private Sub ShutdownWindowsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShutdownWindowsToolStripMenuItem.Click
        On Error Resume Next
        speak("shutting windows down. please be patient.")
        ' speak does not wait, so the UI thread sleeps 4 seconds to let the phrase play before the
        ' system starts shutting down.
        Threading.Thread.Sleep(4000)
        ' Window style 2 starts shutdown.exe minimized with focus, and -s requests a shutdown.
        Shell("shutdown -s", 2)
        endProgram()
    End Sub

    Private Sub RestartWindowsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RestartWindowsToolStripMenuItem.Click
        On Error Resume Next
        speak("shutting windows down and restarting. please be patient")
        ' Waits 5 seconds for the longer phrase, then -r requests a restart.
        Threading.Thread.Sleep(5000)

        Shell("shutdown -r", 2)
        endProgram()
    End Sub

    Private Sub LogoffUserToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LogoffUserToolStripMenuItem.Click
        On Error Resume Next
        ' Speaks the user's name from GetFolderPaths, waits 5 seconds, then -l logs the user off.
        speak("logging off user, " & UserName & ". please be patient")
        Threading.Thread.Sleep(5000)
        Shell("shutdown -l", 2) 'logoff
        endProgram()
    End Sub
    Private Sub FacebookToolStripMenuItem_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.facebook.com/")
                speak("facebook")
        End Select
    End Sub
    Private Sub FlickrToolStripMenuItem_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.flickr.com/")
                speak("flicker")
        End Select
    End Sub

    Private Sub TwitterToolStripMenuItem_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.twitter.com/")
                speak("twitter")
        End Select
    End Sub

    Private Sub YouTubeToolStripMenuItem_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.youtube.com/")
                speak("youtube")
        End Select
    End Sub
    Private Sub HelpAndSupportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpAndSupportToolStripMenuItem.Click
        On Error Resume Next
        Dim Start As Object
        ' Late-bound call on the Windows Shell.Application COM object; its Help method opens
        ' Windows Help and Support.
        Start = CreateObject("Shell.Application")
        Start.Help
        ' Speaks the menu entry's own caption, so renaming the entry also changes what is said.
        speak(HelpAndSupportToolStripMenuItem.Text)
    End Sub

    ''' <summary>
    ''' Turns announcements off: stops both timers and saves 0, which matches no case in Timer1_Tick
    ''' or Form1_Load.
    ''' </summary>
    Private Sub OffToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OffToolStripMenuItem.Click
        On Error Resume Next
        speak("announce the time is now off")
        Timer1.Enabled = False
        Timer2.Enabled = False
        ' The StartPDM folder is created first, because it may not exist on first use before
        ' TimeIni.txt is written.
        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        My.Computer.FileSystem.WriteAllText(DocumentsPath & "\StartPDM\TimeIni.txt", 0, False)
        checksOff()
        OffToolStripMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' Only Timer1 is enabled here. Timer1 reads the saved value on its next tick, so saving 15 is
    ''' what actually selects quarter-hour announcements.
    ''' </summary>
    Private Sub Every15ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Every15ToolStripMenuItem.Click
        On Error Resume Next
        speak("the time will now be announced every 15 minutes.")
        Timer1.Enabled = True
        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        My.Computer.FileSystem.WriteAllText(DocumentsPath & "\StartPDM\TimeIni.txt", 15, False)
        checksOff()
        Every15ToolStripMenuItem.Checked = True
    End Sub

    Private Sub Every30ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Every30ToolStripMenuItem.Click
        On Error Resume Next
        speak("the time will now be announced every 30 minutes.")
        Timer1.Enabled = True
        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        My.Computer.FileSystem.WriteAllText(DocumentsPath & "\StartPDM\TimeIni.txt", 30, False)
        checksOff()
        Every30ToolStripMenuItem.Checked = True
    End Sub

    Private Sub EveryHourToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EveryHourToolStripMenuItem.Click
        On Error Resume Next
        speak("the time will now be announced every hour.")
        Timer1.Enabled = True
        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        My.Computer.FileSystem.WriteAllText(DocumentsPath & "\StartPDM\TimeIni.txt", 60, False)
        checksOff()
        EveryHourToolStripMenuItem.Checked = True
    End Sub
    ''' <summary>
    ''' Clears the four interval checks; each caller then checks the single entry it stands for.
    ''' </summary>
    Private Sub checksOff()
        OffToolStripMenuItem.Checked = False
        Every15ToolStripMenuItem.Checked = False
        Every30ToolStripMenuItem.Checked = False
        EveryHourToolStripMenuItem.Checked = False
    End Sub
    ''' <summary>
    ''' Re-reads TimeIni.txt on every tick, so the interval always follows the last saved choice. A
    ''' missing or non-numeric file leaves announceInterval unchanged because the error is skipped.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        announceInterval = My.Computer.FileSystem.ReadAllText(DocumentsPath & "\StartPDM\TimeIni.txt")
        Select Case announceInterval
            Case 15
                ' After speaking, Timer1 hands over to Timer2 so the same minute is not announced
                ' again on the following ticks.
                If Now.Minute = 15 Or Now.Minute = 30 Or Now.Minute = 45 Or Now.Minute = 0 Then
                    speak("the time is " & Now.ToShortTimeString)
                    Timer1.Enabled = False
                    Timer2.Enabled = True

                End If
            Case 30
                ' With 30: at 2:30 the time is spoken and Timer2 takes over. Timer2 re-enables
                ' Timer1 at :44, the :45 tick matches nothing here, and 3:00 is the next one
                ' spoken.
                If Now.Minute = 30 Or Now.Minute = 0 Then
                    speak("the time is " & Now.ToShortTimeString)
                    Timer1.Enabled = False
                    Timer2.Enabled = True

                End If
            Case 60
                If Now.Minute = 0 Then
                    speak("the time is " & Now.ToShortTimeString)
                    Timer1.Enabled = False
                    Timer2.Enabled = True

                End If
        End Select

    End Sub

    ''' <summary>
    ''' Re-enables Timer1 in the minute before each quarter mark, ready for the next match. Timer2
    ''' itself stays enabled, which has no effect while Timer1 is already running.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        If Now.Minute = 14 Or Now.Minute = 29 Or Now.Minute = 44 Or Now.Minute = 59 Then
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub ToolStripMenuItemRun_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemRun.Click

        speak("run")
        frmRun.Show()

    End Sub

    Private Sub ToolStripMenuMySpace_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.myspace.com/")
                speak("my space")
        End Select
    End Sub

    ''' <summary>
    ''' The voice on and off entries act as a radio pair, and exactly one of them is checked.
    ''' </summary>
    Private Sub OnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OnToolStripMenuItem.Click
        VoiceOn()
    End Sub

    Private Sub OffToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OffToolStripMenuItem1.Click
        VoiceOff()
    End Sub
    ''' <summary>
    ''' Public so other forms can switch speech back on; it does not speak anything itself.
    ''' </summary>
    Public Sub VoiceOn()
        swVoice = "on"
        OnToolStripMenuItem.Checked = True
        OffToolStripMenuItem1.Checked = False
    End Sub
    Public Sub VoiceOff()
        ' Silences any current phrase before muting, because once swVoice is "off" speak returns
        ' early and could no longer cancel it.
        speak("")
        swVoice = "off"
        OnToolStripMenuItem.Checked = False
        OffToolStripMenuItem1.Checked = True
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        speak("")
    End Sub

    Public Sub lblBrowser_Click(sender As Object, e As EventArgs) Handles lblBrowser.Click
        ShowDefaultBrowser()
    End Sub
    ''' <summary>
    ''' Opens the site and speaks its name even when the voice is off, by turning swVoice on for
    ''' just this speak call.
    ''' </summary>
    Private Sub openZalraLin()
        On Error Resume Next
        Process.Start("www.zalraLin.com")
        If swVoice = "off" Then
            swVoice = "on"
            ' speak checks swVoice only when it is called, and the phrase plays asynchronously, so
            ' restoring "off" right after does not cut the phrase short.
            speak("papa T software, dot com")
            swVoice = "off"
        Else
            speak("papa T software, dot com")
        End If
    End Sub
    Private Sub ZalraLincomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZalraLincomToolStripMenuItem.Click
        openZalraLin()
    End Sub
    Private Sub HideMeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HideMeToolStripMenuItem.Click
        ' Uses the same temporary unmute as openZalraLin, so the instructions for getting the form
        ' back are spoken even when the voice is off.
        If swVoice = "off" Then
            swVoice = "on"
            speak("i am now hiding as a small white s  with a colorful background, icon in the notification area located in the lower right hand part of the screen. click on the small s,  icon to show me again.")
            swVoice = "off"
        Else
            speak("i am now hiding as a small white s  with a colorful background, icon in the notification area located in the lower right hand part of the screen. click on the small s, icon to show me again.")
        End If
        ' After Hide, a left click on the notification icon runs OneOclock to show the form again.
        Hide()
    End Sub

    Private Sub LoseSightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LoseSightToolStripMenuItem.Click
        ' Speaks recovery instructions with the same temporary unmute; the form itself is not
        ' moved or shown.
        If swVoice = "off" Then
            swVoice = "on"
            speak("If you lose sight of the start image, just click on the S , icon in the notification bar at the lower right part of your screen.")
            swVoice = "off"
        Else
            speak("If you lose sight of the start image, just click on the S , icon in the notification bar at the lower right part of your screen.")
        End If
    End Sub

    ''' <summary>
    ''' Each site entry works the same way: a left click opens the site. A right click hides the
    ''' entry and deletes its marker file, so LoadUpSocialMedia keeps it hidden on later starts.
    ''' </summary>
    Private Sub AmazonToolStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles AmazonToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.amazon.com")
                speak("amazon")
            Case System.Windows.Forms.MouseButtons.Right
                AmazonToolStripMenuItem.Visible = False
                ' The Remove method also reopens the context menu, which lets the user keep
                ' removing entries one after another.
                RemoveAmazon()
                speak("amazon removed")
        End Select
    End Sub
    Private Sub EbayToolStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles EbayToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.Ebay.com")
                speak("Ebay")
            Case System.Windows.Forms.MouseButtons.Right
                EbayToolStripMenuItem.Visible = False
                RemoveEbay()
                speak("Ebay removed")
        End Select
    End Sub
    Private Sub FacebookStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FacebookToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.Facebook.com")
                speak("Facebook")
            Case System.Windows.Forms.MouseButtons.Right
                FacebookToolStripMenuItem.Visible = False
                RemoveFacebook()
                speak("Facebook removed")
        End Select
    End Sub
    Private Sub FlickrStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FlickrToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.Flickr.com")
                speak("Flicker")
            Case System.Windows.Forms.MouseButtons.Right
                FlickrToolStripMenuItem.Visible = False
                RemoveFlickr()
                speak("Flicker removed")
        End Select
    End Sub
    Private Sub MySpaceToolStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MySpaceToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.MySpace.com")
                speak("My Space")
            Case System.Windows.Forms.MouseButtons.Right
                MySpaceToolStripMenuItem.Visible = False
                RemoveMySpace()
                speak("My Space removed")
        End Select
    End Sub
    Private Sub SkypeToolStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles SkypeToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.Skype.com")
                speak("Skype")
            Case System.Windows.Forms.MouseButtons.Right
                SkypeToolStripMenuItem.Visible = False
                RemoveSkype()
                speak("Skype removed")
        End Select
    End Sub
    Private Sub TwitterToolStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TwitterToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.Twitter.com")
                speak("Twitter")
            Case System.Windows.Forms.MouseButtons.Right
                TwitterToolStripMenuItem.Visible = False
                RemoveTwitter()
                speak("Twitter removed")
        End Select
    End Sub
    Private Sub YouTubeToolStripMenuItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles YouTubeToolStripMenuItem.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Process.Start("www.YouTube.com")
                speak("You Tube")
            Case System.Windows.Forms.MouseButtons.Right
                YouTubeToolStripMenuItem.Visible = False
                RemoveYouTube()
                speak("You Tube removed")
        End Select
    End Sub

    Private Sub ToolStripMenuItemSplash_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemSplash.Click
        On Error Resume Next
        frmSplashScreen.Show()
        speak("Start, PDM, splash screen")
    End Sub

    Private Sub ToolStripMenuItemIntroduction_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemIntroduction.Click
        On Error Resume Next
        frmSplash2.Show()
        speak("Start, PDM, introduction")
        frmSplash2.Focus()

    End Sub

    Private Sub ToolStripMenuItemData_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemData.Click
        On Error Resume Next
        Form2.Show()
        ' Speaks the data form's title bar text.
        speak(Form2.Text)
    End Sub

    Private Sub ToolStripMenuItemArt_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemArt.Click
        On Error Resume Next
        If frmSplashScreen.swMode = "default" Then
            FrmArtModule.Show()
            FrmArtModule.BringToFront()

            speak(FrmArtModule.Text)
        Else
            speak("can not show art module in bar mode")
        End If

    End Sub

    ''' <summary>
    ''' Shows every site entry and recreates every marker file. Each marker is empty;
    ''' LoadUpSocialMedia only tests whether it exists.
    ''' </summary>
    Public Sub ShowSocialMediaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowSocialMediaToolStripMenuItem.Click
        On Error Resume Next

        AmazonToolStripMenuItem.Visible = True
        Dim sw1 As System.IO.StreamWriter
        ' CreateText truncates a marker that is already there, so repeating this leaves the same
        ' set of empty files.
        sw1 = File.CreateText(DocumentsPath & "\StartPDM\SMAmazon.txt")
        sw1.Close()

        EbayToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMEbay.txt")
        sw1.Close()

        FacebookToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMFacebook.txt")
        sw1.Close()

        FlickrToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMFlickr.txt")
        sw1.Close()

        MySpaceToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMMySpace.txt")
        sw1.Close()

        SkypeToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMSkype.txt")
        sw1.Close()

        TwitterToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMTwitter.txt")
        sw1.Close()

        YouTubeToolStripMenuItem.Visible = True
        sw1 = System.IO.File.CreateText(DocumentsPath & "\StartPDM\SMYouTube.txt")
        sw1.Close()

        ' Reopens the context menu so the entries just made visible can be seen and removed at
        ' once.
        speak("All social media now showing. to remove any single entry, just right click on that entry.")
        ContextMenuStrip1.Show()
    End Sub

    ''' <summary>
    ''' Hides each site entry and deletes its marker, so all stay hidden on the next start.
    ''' File.Delete raises no error for a marker that is already gone.
    ''' </summary>
    Public Sub RemoveAllSocialMediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveAllSocialMediaToolStripMenuItem.Click
        On Error Resume Next
        AmazonToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMAmazon.txt")
        EbayToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMEbay.txt")
        FacebookToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMFacebook.txt")
        FlickrToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMFlickr.txt")
        MySpaceToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMMySpace.txt")
        SkypeToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMSkype.txt")
        TwitterToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMTwitter.txt")
        YouTubeToolStripMenuItem.Visible = False
        File.Delete(DocumentsPath & "\StartPDM\SMYouTube.txt")
        speak("All social media now removed")
        ContextMenuStrip1.Show()
    End Sub

    ''' <summary>
    ''' Called by the matching MouseUp handler after it hides the entry. These helpers delete only
    ''' the marker file and reopen the menu; hiding the entry is left to the caller.
    ''' </summary>
    Public Sub RemoveAmazon()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMAmazon.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveEbay()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMEbay.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveFacebook()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMFacebook.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveFlickr()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMFlickr.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveMySpace()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMMySpace.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveSkype()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMSkype.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveTwitter()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMTwitter.txt")
        ContextMenuStrip1.Show()
    End Sub
    Public Sub RemoveYouTube()
        On Error Resume Next
        IO.File.Delete(DocumentsPath & "\StartPDM\SMYouTube.txt")
        ContextMenuStrip1.Show()
    End Sub
    Private Sub HowToToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HowToToolStripMenuItem.Click
        speak("Right click any checked social media entry, like Amazon, and that entry will be removed.")
        MsgBox("Right click any checked social media entry, like Amazon, and that entry will be removed.", , "How To Remove Any Social Media Entry ...")
    End Sub
    Private Sub DefaultModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DefaultModeToolStripMenuItem.Click
        SetDefaultMode()
    End Sub
    ''' <summary>
    ''' Switches to the 60 by 75 layout: a 60 by 60 image on top and a 15 pixel high row below it.
    ''' lblAllPgms covers 0 to 15, PictureBox2 covers 15 to 45 and lblBrowser covers 45 to 60.
    ''' </summary>
    Public Sub SetDefaultMode()
        On Error Resume Next
        frmSplashScreen.swMode = "default"
        ' The skin check uses swCustomImage from the previous LoadUpCustomImage call. When a
        ' custom slot is configured, the LoadUpCustomImage call that follows sets the picture
        ' anyway.
        LoadUpDefaultSkin()
        LoadUpCustomImage()
        PictureBox2.Image = My.Resources.data2
        Width = 60
        Height = 75
        PictureBox1.Width = 60
        PictureBox1.Height = 60
        PictureBox1.Left = 0
        PictureBox1.Top = 0
        lblAllPgms.Width = 15
        lblAllPgms.Height = 15
        lblAllPgms.Left = 0
        lblAllPgms.Top = 60
        PictureBox2.Width = 30
        PictureBox2.Height = 15
        PictureBox2.Left = 15
        PictureBox2.Top = 60
        lblBrowser.Width = 15
        lblBrowser.Width = 15
        lblBrowser.Left = 45
        lblBrowser.Top = 60
        speak("I am now in default mode.")
        ' Width is already 60 at this point, so moving Left back by 60 keeps the wider form from
        ' hanging off the right edge when leaving a bar docked at screen width minus 15. A form that
        ' fits on the screen, as when it is already in default mode, stays where it is.
        If frmSplash2.Visible = "true" Then
            ' When the introduction form is visible, frmCCC places the image at the upper right
            ' instead of the edge check below.
            frmCCC.moveImageUpperRight()
        ElseIf Left + Width > Screen.PrimaryScreen.Bounds.Width Then
            Left = Left - Width
        End If
        Show()
        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        ' Saves the mode so that LoadMode restores default mode on the next start.
        My.Computer.FileSystem.WriteAllText(DocumentsPath & "\StartPDM\swMode.txt", "default", False)
    End Sub

    Private Sub BarModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BarModeToolStripMenuItem.Click
        SetBarMode()
    End Sub
    ''' <summary>
    ''' Switches to the 15 by 105 column: the image at 0 to 60, then lblAllPgms at 60, PictureBox2
    ''' at 75 and lblBrowser at 90, each 15 pixels high. The form docks at screen width minus 15,
    ''' Top 120.
    ''' </summary>
    Public Sub SetBarMode()
        frmSplashScreen.swMode = "bar"
        ' The bar picture replaces any skin or custom image. It is not saved, because switching
        ' back calls the skin and custom image loaders again.
        PictureBox1.Image = My.Resources.StartBar15x60
        Width = 15
        Height = 105
        PictureBox1.Width = 15
        PictureBox1.Height = 60
        PictureBox1.Left = 0
        PictureBox1.Top = 0
        PictureBox1.Image = My.Resources.StartBar15x60
        lblAllPgms.Width = 15
        lblAllPgms.Height = 15
        lblAllPgms.Left = 0
        lblAllPgms.Top = 60
        PictureBox2.Width = 15
        PictureBox2.Height = 15
        PictureBox2.Left = 0
        PictureBox2.Top = 75
        PictureBox2.Image = My.Resources.data15x15
        lblBrowser.Width = 15
        lblBrowser.Width = 15
        lblBrowser.Left = 0
        lblBrowser.Top = 90
        Left = Screen.PrimaryScreen.Bounds.Width - 15
        Top = 120
        ' The full explanation is spoken only while cntBarModeTip is not 93, that is, once per run.
        ' Later switches get the short sentence.
        If cntBarModeTip <> 93 Then
            speak("I am now in bar mode, showing and docked at about 1 o clock at the far right hand side of the screen. do you see the green vertical strip? you can drag it, left click, right click and double click. it acts just like a start image. now, click on, set default mode.")
            cntBarModeTip = 93
        Else
            speak("I am now in bar mode, showing and docked at about 1 o clock at the far right hand side of the screen.")
        End If
        Show()
        If Not System.IO.Directory.Exists(DocumentsPath & "\StartPDM") Then
            System.IO.Directory.CreateDirectory(DocumentsPath & "\StartPDM")
        End If
        ' Writes exactly "bar", the only text for which LoadMode selects bar mode on the next
        ' start.
        My.Computer.FileSystem.WriteAllText(DocumentsPath & "\StartPDM\swMode.txt", "bar", False)
    End Sub
    Private Sub GoogleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GoogleToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("www.Google.com")
        speak("Google")
    End Sub

    Private Sub DragAndDropHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragAndDropHelpToolStripMenuItem.Click
        ' Shows the help form and reads its whole label text aloud.
        frmDD.Show()
        speak("Drag and drop help. " & frmDD.Label1.Text)
    End Sub

    Private Sub lblAllPgms_Click(sender As System.Object, e As System.EventArgs) Handles lblAllPgms.Click
        allPrograms()
    End Sub

    Private Sub ToolStripDisplay_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripDisplay.Click
        On Error Resume Next
        ' Returns at once on XP, where Form1_Load has already hidden this entry.
        If frmSplashScreen.swOS = "XP" Then Exit Sub

        Process.Start("control", "/name Microsoft.display")
        speak("display")
    End Sub

    Private Sub ToolStripDefaultPrograms_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripDefaultPrograms.Click
        On Error Resume Next
        Process.Start("control", "/name Microsoft.defaultprograms")
        speak("default programs")
    End Sub

    Private Sub ToolStripProgramsAndFeatures_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripProgramsAndFeatures.Click
        On Error Resume Next
        Process.Start("control", "/name Microsoft.programsandfeatures")
        speak("Programs And Features")
    End Sub

    Private Sub ShowStartImageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowStartImageToolStripMenuItem.Click
        OneOclock()
    End Sub

    Private Sub ZalraLincomToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ZalraLincomToolStripMenuItem1.Click
        openZalraLin()

    End Sub

    ''' <summary>
    ''' The left button restores the form through OneOclock; other buttons are left to the icon's
    ''' own behavior.
    ''' </summary>
    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        ' Check if left button is pressed.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            OneOclock()
        End If

    End Sub

    Private Sub ToolStripSetDefaultMode_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripSetDefaultMode.Click
        SetDefaultMode()
    End Sub

    Private Sub ToolStripSetBarMode_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripSetBarMode.Click
        SetBarMode()
    End Sub

    Private Sub ExitProgramToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExitProgramToolStripMenuItem1.Click
        endProgram()
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Hides the form without speaking; the notification icon brings it back.
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItemDefaultMode_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemDefaultMode.Click
        SetDefaultMode()
    End Sub

    Private Sub ToolStripMenuItemBarMode_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemBarMode.Click
        SetBarMode()
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click

    End Sub
End Class
