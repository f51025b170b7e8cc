''' <summary>The splash screen, the main form (J1 to J7).</summary>
<Collection("forms")>
Public Class StartTests
    <Fact>
    Public Sub J1_StartShowsSplashSpeaksWritesEncryptedDataAndShowsStartImage()
        Dim said = Output(Sub()
                              StartProgram()
                              Dim splash = Forms.frmSplashScreen
                              Assert.Equal("Version 1.3.0 Free", splash.lblVersion.Text)
                              Assert.Equal(Environment.UserName, splash.lblUserName.Text)
                              Assert.Equal(My.Computer.Info.OSFullName, splash.lblWinOS.Text)
                              Assert.Equal("Internet Explorer", splash.lblDefaultBrowser.Text)
                              ' Start writes the data out as 119 MyData files. The first file's
                              ' content must differ from the text in the data module's first box,
                              ' so the disk does not hold that text as it is shown.
                              Assert.Equal(119, Directory.GetFiles(Setting(""), "MyData*.txt").Length)
                              Assert.NotEqual(Forms.Form2.TextBox1.Text, File.ReadAllText(Setting("MyData1.txt")))
                              Assert.True(Forms.Form1.Visible)
                          End Sub)
        ' The greeting uses the lowercased user name and the version from the splash label.
        Assert.Contains("speak: hi " & LCase(Environment.UserName) & ", start pdm, version 1.3.0 free, running on ", said)
    End Sub

    <Fact>
    Public Sub J2_TestSoundAndLabelsSpeakTheirText()
        ' The label texts are read inside the UI block and checked afterwards, lowercased like all
        ' spoken text.
        Dim label2 = "", label9 = ""
        Dim said = Output(Sub()
                              StartProgram()
                              Dim splash = Forms.frmSplashScreen
                              label2 = splash.Label2.Text
                              label9 = splash.Label9.Text
                              Raise(splash.Button1, "OnClick")
                              Raise(splash.Label2, "OnClick")
                              Raise(splash.Label4, "OnClick")
                              Raise(splash.Label9, "OnClick")
                          End Sub)
        Assert.Contains("speak: this is the start, pdm program, a new kind of start program", said)
        Assert.Contains("speak: " & LCase(label2), said)
        Assert.Contains("speak: this program has a talking interface.", said)
        Assert.Contains("speak: " & LCase(label9), said)
    End Sub

    <Fact>
    Public Sub J3_VoiceOffSilencesAndOnSpeaksFromSplashAndMenu()
        ' One start serves three phases, so each captured block sees the voice state the phase
        ' before left behind.
        OnUI(Sub() StartProgram())
        Dim silent = Output(Sub()
                                ' The second radio button turns the voice off and must also check
                                ' the menu's off item. The test sound that follows is then silent.
                                Raise(Forms.frmSplashScreen.RadioButton2, "OnClick")
                                Raise(Forms.frmSplashScreen.Button1, "OnClick")
                                Assert.True(Forms.Form1.OffToolStripMenuItem1.Checked)
                            End Sub)
        Dim spoken = Output(Sub()
                                Forms.Form1.OnToolStripMenuItem.PerformClick()
                                Raise(Forms.frmSplashScreen.Button1, "OnClick")
                            End Sub)
        ' Switching off from the menu silences the next test sound. The first radio button then
        ' restores swVoice to on, but only after that sound.
        Dim menuOff = Output(Sub()
                                 Forms.Form1.OffToolStripMenuItem1.PerformClick()
                                 Raise(Forms.frmSplashScreen.Button1, "OnClick")
                                 Raise(Forms.frmSplashScreen.RadioButton1, "OnClick")
                                 Assert.Equal("on", Forms.Form1.swVoice)
                             End Sub)
        Assert.DoesNotContain("speak: this is the start", silent)
        Assert.Contains("speak: this is the start", spoken)
        Assert.DoesNotContain("speak: this is the start", menuOff)
    End Sub

    <Fact>
    Public Sub J4_ShowIntroductionHidesSplashAndShowsIntroduction()
        Dim said = Output(Sub()
                              StartProgram()
                              Raise(Forms.frmSplashScreen.btnContinue, "OnClick")
                              Assert.False(Forms.frmSplashScreen.Visible)
                              Assert.True(Forms.frmSplash2.Visible)
                          End Sub)
        Assert.Contains("speak: start, pdm, introduction. first time users should consider clicking on, print this page", said)
    End Sub

    <Fact>
    Public Sub J5_SkipIntroductionShowsStartImageAndNamesTheSkin()
        Dim said = Output(Sub()
                              StartProgram()
                              Raise(Forms.frmSplashScreen.Button2, "OnClick")
                              Assert.False(Forms.frmSplashScreen.Visible)
                              Assert.True(Forms.Form1.Visible)
                          End Sub)
        Assert.Contains("speak: skin 21, manchester", said)
    End Sub

    <Fact>
    Public Sub J6_ExitProgramClosesEveryForm()
        ' Each of the three exit routes, one on the splash screen and two menu items, runs on its
        ' own fresh start.
        Dim exits As New List(Of Action(Of StartPDM.My.MyProject.MyForms)) From {
            Sub(f) Raise(f.frmSplashScreen.Button3, "OnClick"),
            Sub(f) f.Form1.ExitProgramToolStripMenuItem.PerformClick(),
            Sub(f) f.Form1.ExitProgramToolStripMenuItem1.PerformClick()}
        For Each exitProgram In exits
            OnUI(Sub()
                     StartProgram()
                     ' The forms are collected before exiting and the data module is shown first.
                     ' Every collected form, including that open module, must end up disposed.
                     Dim open As Form() = {Forms.frmSplashScreen, Forms.Form1, Forms.Form2, Forms.frmSplash2, Forms.FrmArtModule}
                     Forms.Form2.Show()
                     exitProgram(Forms)
                     Assert.All(open, Sub(f) Assert.True(f.IsDisposed))
                 End Sub)
        Next
    End Sub

    <Fact>
    Public Sub J7_LearnAboutEncryptionSpeaksThenOpensTheEncryptedFile()
        Dim said = Output(Sub()
                              StartProgram()
                              ' A left mouse-up gives the spoken hint, and a right mouse-up opens
                              ' the encrypted file and describes it.
                              Raise(Forms.frmSplashScreen.Label3, "OnMouseUp", Mouse(MouseButtons.Left))
                              Raise(Forms.frmSplashScreen.Label3, "OnMouseUp", Mouse(MouseButtons.Right))
                          End Sub)
        Assert.Contains("speak: first listen, then right click this link.", said)
        Assert.Contains("speak: this is the actual file that contains your email address, encrypted.", said)
    End Sub
End Class
