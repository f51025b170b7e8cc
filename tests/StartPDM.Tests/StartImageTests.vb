''' <summary>The start image, Form1, and its menus (J8 to J23).</summary>
<Collection("forms")>
Public Class StartImageTests
    <Fact>
    Public Sub J8_DragMovesStartImageAndBarModeSnapsBackToTheRightEdge()
        OnUI(Sub()
                 StartProgram()
                 Dim image = Forms.Form1
                 ' Dragging moves the form by how far the cursor travels, not to where the cursor
                 ' is. Pressing at (500, 300) and releasing at (560, 340) must shift Left by 60
                 ' and Top by 40 from wherever the form started.
                 Cursor.Position = New Point(500, 300)
                 Dim left = image.Left, top = image.Top
                 Raise(image.PictureBox1, "OnMouseDown", Mouse(MouseButtons.Left))
                 Cursor.Position = New Point(560, 340)
                 Raise(image.PictureBox1, "OnMouseMove", Mouse(MouseButtons.Left))
                 Raise(image.PictureBox1, "OnMouseUp", Mouse(MouseButtons.Left))
                 Assert.Equal(left + 60, image.Left)
                 Assert.Equal(top + 40, image.Top)
                 ' In bar mode the drag to x = 400 is overridden. The form must return to the
                 ' screen width minus 15, the bar width checked in J17, so on a 1920-pixel screen
                 ' Left ends at 1905.
                 image.SetBarMode()
                 Raise(image.PictureBox1, "OnMouseDown", Mouse(MouseButtons.Left))
                 Cursor.Position = New Point(400, 340)
                 Raise(image.PictureBox1, "OnMouseMove", Mouse(MouseButtons.Left))
                 Raise(image.PictureBox1, "OnMouseUp", Mouse(MouseButtons.Left))
                 Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 15, image.Left)
             End Sub)
    End Sub

    <Fact>
    Public Sub J9_DoubleClickHidesModulesAndSpeaksItsTipOnce()
        Dim said = Output(Sub()
                              StartProgram()
                              Forms.Form2.Show()
                              Forms.frmDD.Show()
                              ' The two double-clicks in a row check that both open modules are
                              ' hidden and that the tip is spoken only the first time. The count
                              ' covers all output captured in the block.
                              Raise(Forms.Form1.PictureBox1, "OnDoubleClick")
                              Raise(Forms.Form1.PictureBox1, "OnDoubleClick")
                              Assert.False(Forms.Form2.Visible)
                              Assert.False(Forms.frmDD.Visible)
                          End Sub)
        Assert.Equal(1, Times(said, "when you double click the start image"))
    End Sub

    <Fact>
    Public Sub J10_DroppedFilesAreCopiedByTheirKindAndOthersAreRefused()
        Dim source = Path.Combine(Docs, "drops")
        Directory.CreateDirectory(source)
        ' Each drop writes a small file named after itself into the drops folder. It then raises
        ' the drag-drop event with a file-drop data object holding that single path, as a desktop
        ' drag would.
        Dim drop = Sub(name As String)
                       File.WriteAllText(Path.Combine(source, name), name)
                       Raise(Forms.Form1.PictureBox1, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {Path.Combine(source, name)}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                   End Sub
        Dim said = Output(Sub()
                              StartProgram()
                              Dim image = Forms.Form1
                              Dim copies = {Path.Combine(image.DocumentsPath, "letter.txt"), Path.Combine(image.PicturesPath, "photo.png"),
                                            Path.Combine(image.MusicPath, "song.mp3"), Path.Combine(image.VideosPath, "clip.mp4")}
                              ' Deleting earlier copies first means the existence checks prove
                              ' this run did the copying. It also keeps the first drops from
                              ' colliding with leftovers.
                              For Each copied In copies
                                  File.Delete(copied)
                              Next
                              ' The upper-case extension checks that the file kind is matched
                              ' regardless of case, so this file must still land in the documents
                              ' folder.
                              drop("Letter.TXT")
                              drop("photo.png")
                              drop("song.mp3")
                              drop("clip.mp4")
                              Assert.All(copies, Sub(copied) Assert.True(File.Exists(copied), copied))
                          End Sub)
        Assert.Contains("speak: copyed to your videos folder", said)
        ' The answer box is armed before the action so the refusal message does not block the UI.
        ' Calling box() afterwards gives the text that was shown.
        Dim box = AnswerBox(DialogResult.OK)
        OnUI(Sub() drop("program.exe"))
        Assert.Contains("File not copied to your Personal folder", box())
        ' A file of the same name is already there: the copy fails and is not announced.
        box = AnswerBox(DialogResult.OK)
        said = Output(Sub() drop("Letter.TXT"))
        ' No "copyed" phrase may appear at all, so the failed copy is not announced for any
        ' folder.
        Assert.DoesNotContain("copyed", said)
        Assert.Contains("File not copied", box())
    End Sub

    <Fact>
    Public Sub J11_WindowsPlacesStartTheirProgramsAndHelp()
        Dim said = Output(Sub()
                              StartProgram()
                              Dim image = Forms.Form1
                              image.ComputerToolStripMenuItem.PerformClick()
                              image.ControlPanelToolStripMenuItem.PerformClick()
                              image.ToolStripMenuItem5.PerformClick()
                              image.ToolStripMenuItem6.PerformClick()
                              image.ToolStripMenuItem7.PerformClick()
                              image.ToolStripDisplay.PerformClick()
                              image.ToolStripDefaultPrograms.PerformClick()
                              image.ToolStripProgramsAndFeatures.PerformClick()
                              image.WindowsUpdateToolStripMenuItem.PerformClick()
                              image.HelpAndSupportToolStripMenuItem.PerformClick()
                          End Sub)
        ' Each Control Panel page is checked by the command line it ran. The computer and help
        ' items are checked through their spoken and shell output instead.
        For Each line In {"control.exe", "control /name Microsoft.NetworkAndSharingCenter", "control /name Microsoft.DevicesAndPrinters",
                          "control /name Microsoft.actioncenter", "control /name Microsoft.display", "control /name Microsoft.defaultprograms",
                          "control /name Microsoft.programsandfeatures", "control /name Microsoft.windowsupdate"}
            Assert.Contains(line, Ran(line))
        Next
        Assert.Contains("speak: computer", said)
        Assert.Contains("Shell.Application: Help and Support", said)
        Assert.Contains("speak: help and support", said)
    End Sub

    <Fact>
    Public Sub J12_FolderItemsAndLettersSpeakWhatTheyOpen()
        Dim said = Output(Sub()
                              StartProgram()
                              Dim image = Forms.Form1
                              ' The personal folder item is labelled with the current user's name
                              ' before it is clicked.
                              Assert.Equal(Environment.UserName, image.ToolStripMenuItem3.Text)
                              image.ToolStripMenuItem3.PerformClick()
                              image.DocumentsToolStripMenuItem.PerformClick()
                              image.PicturesToolStripMenuItem.PerformClick()
                              image.ToolStripMenuItem2.PerformClick()
                              image.VideosToolStripMenuItem.PerformClick()
                              image.DownloadsToolStripMenuItem.PerformClick()
                              Raise(image.lblAllPgms, "OnClick")
                              Raise(image.lblBrowser, "OnClick")
                          End Sub)
        ' The names follow the click order. Carriage returns are dropped and a line feed is
        ' appended, so each phrase must end its output line whether the output uses CRLF or LF.
        For Each name In {"your personal folder", "documents", "pictures", "music", "videos", "downloads", "all programs", "internet explorer"}
            Assert.Contains("speak: " & name & vbLf, said.Replace(vbCr, ""))
        Next
    End Sub

    <Fact>
    Public Sub J13_SocialMediaEntriesFollowTheirMarkers()
        Dim said = Output(Sub()
                              StartProgram()
                              Dim image = Forms.Form1
                              ' Social media entries stay hidden until their marker file exists.
                              ' Showing all of them must create 8 SM*.txt markers in the settings
                              ' folder.
                              Assert.False(image.AmazonToolStripMenuItem.Available)
                              image.ShowSocialMediaToolStripMenuItem.PerformClick()
                              Assert.True(image.YouTubeToolStripMenuItem.Available)
                              Assert.Equal(8, Directory.GetFiles(Setting(""), "SM*.txt").Length)
                              ' A left mouse-up speaks the entry's name, and a right mouse-up
                              ' hides the entry and deletes its own marker. Matching the bare name
                              ' with a trailing line feed stops the longer removal phrase from
                              ' satisfying the first check.
                              Raise(image.AmazonToolStripMenuItem, "OnMouseUp", Mouse(MouseButtons.Left))
                              Raise(image.AmazonToolStripMenuItem, "OnMouseUp", Mouse(MouseButtons.Right))
                              Assert.False(image.AmazonToolStripMenuItem.Available)
                              Assert.False(File.Exists(Setting("SMAmazon.txt")))
                              image.GoogleToolStripMenuItem.PerformClick()
                              ' Removing all must delete every SM marker, leaving the pattern with
                              ' no matches.
                              image.RemoveAllSocialMediaToolStripMenuItem.PerformClick()
                              Assert.Empty(Directory.GetFiles(Setting(""), "SM*.txt"))
                          End Sub)
        Assert.Contains("speak: amazon" & vbLf, said.Replace(vbCr, ""))
        Assert.Contains("speak: amazon removed", said)
        Assert.Contains("speak: google", said)
        Dim box = AnswerBox(DialogResult.OK)
        OnUI(Sub() Forms.Form1.HowToToolStripMenuItem.PerformClick())
        Assert.Contains("Right click any checked social media entry", box())
        OnUI(Sub()
                 ' A fresh start with a single marker written must show just that entry and keep
                 ' the others hidden, so availability follows the markers present at load.
                 StartProgram(Sub() WriteSetting("SMTwitter.txt", ""))
                 Assert.True(Forms.Form1.TwitterToolStripMenuItem.Available)
                 Assert.False(Forms.Form1.SkypeToolStripMenuItem.Available)
             End Sub)
    End Sub

    <Fact>
    Public Sub J14_ScratchPadIsCreatedOnceAndOpenedInNotepad()
        OnUI(Sub()
                 StartProgram()
                 Forms.Form1.MyScratchPadToolStripMenuItem.PerformClick()
             End Sub)
        ' The first click creates the pad with its default text and opens it in Notepad by its
        ' full path under the documents folder.
        Dim pad = Setting("MyScratchPad.txt")
        Assert.Contains("Omnia Vincit Amor", File.ReadAllText(pad))
        Assert.Contains("notepad.exe " & Docs & "\StartPDM\MyScratchPad.txt", Ran("notepad.exe"))
        ' Overwriting the pad and clicking again proves that an existing pad is opened as it is,
        ' not recreated.
        File.WriteAllText(pad, "my own notes")
        OnUI(Sub() Forms.Form1.MyScratchPadToolStripMenuItem.PerformClick())
        Assert.Equal("my own notes", File.ReadAllText(pad))
    End Sub

    <Fact>
    Public Sub J15_AnnounceTimeIsSavedCheckedRestoredAndSpokenAtTheMarks()
        OnUI(Sub()
                 StartProgram()
                 Dim image = Forms.Form1
                 ' Each announce interval is saved to TimeIni.txt as its minute count, 15 here and
                 ' 0 for off. The timer runs only while an interval is set, and after off only the
                 ' off mark stays checked.
                 image.Every15ToolStripMenuItem.PerformClick()
                 Assert.Equal("15", File.ReadAllText(Setting("TimeIni.txt")))
                 Assert.True(image.Timer1.Enabled)
                 image.OffToolStripMenuItem.PerformClick()
                 Assert.Equal("0", File.ReadAllText(Setting("TimeIni.txt")))
                 Assert.False(image.Timer1.Enabled)
                 Assert.Equal({True, False, False, False}, {image.OffToolStripMenuItem.Checked, image.Every15ToolStripMenuItem.Checked, image.Every30ToolStripMenuItem.Checked, image.EveryHourToolStripMenuItem.Checked})
                 ' Restarting with 30 on disk restores the matching check mark and starts the
                 ' timer without any click.
                 StartProgram(Sub() WriteSetting("TimeIni.txt", "30"))
                 Assert.True(Forms.Form1.Every30ToolStripMenuItem.Checked)
                 Assert.False(Forms.Form1.OffToolStripMenuItem.Checked)
                 Assert.True(Forms.Form1.Timer1.Enabled)
             End Sub)
        ' The minute is read before and after the tick, and a rollover between them skips the
        ' check. With the 30-minute setting, a tick at :00 or :30 must speak the time and one at,
        ' say, :17 must not.
        Dim minute = Now.Minute
        Dim said = Output(Sub() Raise(Forms.Form1.Timer1, "OnTick"))
        If minute = Now.Minute Then Assert.Equal(minute Mod 30 = 0, said.Contains("speak: the time is "))
    End Sub

    <Fact>
    Public Sub J16_RunStartsWhatTheUserTypes()
        Dim said = Output(Sub()
                              StartProgram()
                              Forms.Form1.ToolStripMenuItemRun.PerformClick()
                              Assert.True(Forms.frmRun.Visible)
                              ' The first OK press has an empty text box and must start nothing.
                              ' Only the second press, with notepad.exe typed, runs a program, so
                              ' exactly one run is recorded.
                              Raise(Forms.frmRun.btnOK, "OnClick")
                              Forms.frmRun.TextBox1.Text = "notepad.exe"
                              Raise(Forms.frmRun.btnOK, "OnClick")
                          End Sub)
        Assert.Contains("speak: run", said)
        Assert.Contains("notepad.exe", Ran("notepad.exe"))
        Assert.Equal(1, Ran("notepad.exe").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
    End Sub

    <Fact>
    Public Sub J17_ModesFromEveryMenuAreSavedAndRestored()
        OnUI(Sub()
                 StartProgram()
                 Dim image = Forms.Form1
                 ' The same two modes can be set from three menus. Each pair is the bar item then
                 ' the default item, and all three pairs must behave the same.
                 For Each pair In {({image.BarModeToolStripMenuItem, image.DefaultModeToolStripMenuItem}),
                                   ({image.ToolStripSetBarMode, image.ToolStripSetDefaultMode}),
                                   ({image.ToolStripMenuItemBarMode, image.ToolStripMenuItemDefaultMode})}
                     pair(0).PerformClick()
                     Assert.Equal("bar", Forms.frmSplashScreen.swMode)
                     ' Bar mode narrows the form to 15 pixels. Default mode restores 60 and places
                     ' the form at screen width minus 75, leaving a 15-pixel right margin, and a
                     ' second default click must not move it again.
                     Assert.Equal(15, image.Width)
                     Assert.Equal("bar", File.ReadAllText(Setting("swMode.txt")))
                     pair(1).PerformClick()
                     Assert.Equal("default", Forms.frmSplashScreen.swMode)
                     Assert.Equal(60, image.Width)
                     Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 75, image.Left)
                     pair(1).PerformClick()
                     Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 75, image.Left)
                     Assert.Equal("default", File.ReadAllText(Setting("swMode.txt")))
                 Next
                 ' A saved bar mode is applied at start, placing the form at screen width minus
                 ' 15. Skipping the introduction must then show it still 15 wide.
                 StartProgram(Sub() WriteSetting("swMode.txt", "bar"))
                 Assert.Equal("bar", Forms.frmSplashScreen.swMode)
                 Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 15, Forms.Form1.Left)
                 Raise(Forms.frmSplashScreen.Button2, "OnClick")
                 Assert.True(Forms.Form1.Visible)
                 Assert.Equal(15, Forms.Form1.Width)
             End Sub)
    End Sub

    <Fact>
    Public Sub J18_HideMeTrayIconAndShowHideStartImage()
        Dim said = Output(Sub()
                              StartProgram()
                              Dim image = Forms.Form1
                              ' Hiding must leave the voice switch as it was, here off. The voice
                              ' is turned back on before the tray icon is clicked.
                              image.VoiceOff()
                              image.HideMeToolStripMenuItem.PerformClick()
                              Assert.False(image.Visible)
                              Assert.Equal("off", image.swVoice)
                              image.VoiceOn()
                              ' A left mouse-up on the tray icon brings the form back at screen
                              ' width minus 180 and y = 120, near the top right of the primary
                              ' screen.
                              Raise(image.NotifyIcon1, "OnMouseUp", Mouse(MouseButtons.Left))
                              Assert.True(image.Visible)
                              Assert.Equal(New Point(Screen.PrimaryScreen.Bounds.Width - 180, 120), image.Location)
                              image.ToolStripMenuItem8.PerformClick()
                              Assert.False(image.Visible)
                              image.ShowStartImageToolStripMenuItem.PerformClick()
                              Assert.True(image.Visible)
                              image.LoseSightToolStripMenuItem.PerformClick()
                          End Sub)
        Assert.Contains("speak: i am now hiding as a small white s", said)
        Assert.Contains("speak: the start image is now showing at about 1 o'clock on your desktop", said)
        Assert.Contains("speak: if you lose sight of the start image", said)
    End Sub

    <Fact>
    Public Sub J19_ShutdownRestartAndLogoffRunShutdownAndEndTheProgram()
        ' Each item gets its own fresh start because it ends the program and disposes the form.
        ' The check pairs the item with the shutdown switch it must run and the phrase it must
        ' speak.
        Dim check = Sub(item As Func(Of StartPDM.Form1, ToolStripMenuItem), command As String, phrase As String)
                        Dim said = Output(Sub()
                                              StartProgram()
                                              Dim image = Forms.Form1
                                              item(image).PerformClick()
                                              Assert.True(image.IsDisposed)
                                          End Sub)
                        Assert.Contains(phrase, said)
                        Assert.Contains(command, Ran(command))
                    End Sub
        check(Function(f) f.ShutdownWindowsToolStripMenuItem, "shutdown -s", "speak: shutting windows down.")
        check(Function(f) f.RestartWindowsToolStripMenuItem, "shutdown -r", "speak: shutting windows down and restarting.")
        check(Function(f) f.LogoffUserToolStripMenuItem, "shutdown -l", "speak: logging off user")
    End Sub

    <Fact>
    Public Sub J20_DragAndDropHelpShowsAndSpeaksItsText()
        Dim said = Output(Sub()
                              StartProgram()
                              ' The help form's spoken text is checked at both its opening and its
                              ' last sentence.
                              Forms.Form1.DragAndDropHelpToolStripMenuItem.PerformClick()
                              Assert.True(Forms.frmDD.Visible)
                          End Sub)
        Assert.Contains("speak: drag and drop help. drop a file on the start image", said)
        Assert.Contains("any other file is not copied.", said)
    End Sub

    <Fact>
    Public Sub J21_VendorSiteSpeaksEvenWhileTheVoiceIsOff()
        Dim said = Output(Sub()
                              StartProgram()
                              Forms.Form1.VoiceOff()
                              ' Both site items speak even with the voice off, 2 times in total,
                              ' and neither of them turns the voice back on.
                              Forms.Form1.ZalraLincomToolStripMenuItem.PerformClick()
                              Forms.Form1.ZalraLincomToolStripMenuItem1.PerformClick()
                              Assert.Equal("off", Forms.Form1.swVoice)
                          End Sub)
        Assert.Equal(2, Times(said, "speak: papa t software, dot com"))
    End Sub

    <Fact>
    Public Sub J22_DataIconAndModuleItemsShowTheModules()
        Dim said = Output(Sub()
                              StartProgram()
                              Dim image = Forms.Form1
                              ' Left presses on the data icon toggle the data module: open,
                              ' closed, then open again. A right press then opens the art module.
                              Raise(image.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Left))
                              Assert.True(Forms.Form2.Visible)
                              Raise(image.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Left))
                              Assert.False(Forms.Form2.Visible)
                              Raise(image.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Left))
                              Raise(image.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Right))
                              Assert.True(Forms.FrmArtModule.Visible)
                              Forms.frmSplashScreen.Hide()
                              image.ToolStripMenuItemSplash.PerformClick()
                              Assert.True(Forms.frmSplashScreen.Visible)
                              image.ToolStripMenuItemIntroduction.PerformClick()
                              Assert.True(Forms.frmSplash2.Visible)
                              image.ToolStripMenuItemData.PerformClick()
                              image.ToolStripMenuItemArt.PerformClick()
                              ' In bar mode the right press must refuse the art module and
                              ' announce why.
                              image.SetBarMode()
                              Raise(image.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Right))
                          End Sub)
        ' Across the three left presses and the data menu item, the data manager's greeting must
        ' appear exactly once.
        Assert.Equal(1, Times(said, "this is your personal data manager."))
        Assert.Contains("speak: start, pdm, splash screen", said)
        Assert.Contains("speak: my personal data manager", said)
        Assert.Contains("speak: my art module", said)
        Assert.Contains("speak: can not show art module in bar mode", said)
    End Sub

    <Fact>
    Public Sub J23_SettingsAreRestoredAtStart()
        ' The 7 by 9 size differs from the 60 by 60 skin images, so the loaded image's size shows
        ' which source was used.
        Dim picture = OwnPicture(7, 9)
        OnUI(Sub()
                 ' The callback writes the settings this start is to read. These are custom image
                 ' 2 with its picture, masked password boxes, one social marker and hourly
                 ' announcements.
                 StartProgram(Sub()
                                  WriteSetting("customIni.txt", "2")
                                  WriteSetting("pic2.txt", picture)
                                  WriteSetting("AsterisksOn.txt", "Asterisks On")
                                  WriteSetting("SMEbay.txt", "")
                                  WriteSetting("TimeIni.txt", "60")
                              End Sub)
                 Dim image = Forms.Form1
                 Assert.Equal(New Size(7, 9), image.PictureBox1.Image.Size)
                 Assert.Equal("*"c, Forms.Form2.TextBox33.PasswordChar)
                 Assert.Equal("*"c, Forms.Form2.TextBox5.PasswordChar)
                 Assert.True(image.EbayToolStripMenuItem.Available)
                 Assert.False(image.AmazonToolStripMenuItem.Available)
                 Assert.True(image.EveryHourToolStripMenuItem.Checked)
                 ' On the second start, custom number 9 gives no custom image, so skin 5 is shown
                 ' at 60 by 60. Masking is cleared because its setting is absent, and the
                 ' non-numeric interval leaves announcements off.
                 StartProgram(Sub()
                                  WriteSetting("customIni.txt", "9")
                                  WriteSetting("skinIni.txt", "5")
                                  WriteSetting("TimeIni.txt", "none")
                              End Sub)
                 Assert.Equal(5, Forms.Form1.cntSkin)
                 Assert.Equal(New Size(60, 60), Forms.Form1.PictureBox1.Image.Size)
                 Assert.Equal(0, Forms.Form1.swCustomImage)
                 Assert.Equal(CChar(""), Forms.Form2.TextBox33.PasswordChar)
                 Assert.True(Forms.Form1.OffToolStripMenuItem.Checked)
             End Sub)
    End Sub
End Class
