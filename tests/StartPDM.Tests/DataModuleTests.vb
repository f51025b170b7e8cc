''' <summary>The personal data module, Form2 (J26 to J37).</summary>
<Collection("forms")>
Public Class DataModuleTests
    ''' <summary>Starts the program and opens the data module with the data icon, as a user does.</summary>
    Private Shared Function OpenModule() As StartPDM.Form2
        StartProgram()
        ' A left press on PictureBox2, the data icon, opens Form2.
        Raise(Forms.Form1.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Left))
        Return Forms.Form2
    End Function

    <Fact>
    Public Sub J26_OpenLoadsSavedEntriesAtTopRightAndLocksTheFreeEditionsEntries()
        OnUI(Sub()
                 Dim data = OpenModule()
                 data.TextBox1.Text = "me@example.org"
                 data.TextBox40.Text = "locked"
                 ' The entries are saved, the program is ended and the splash screen is shown
                 ' again without StartProgram, which would delete the settings folder. Reopening
                 ' therefore reads the saved entries back.
                 data.saveData()
                 Forms.Form1.endProgram()
                 Forms.frmSplashScreen.Show()
                 Raise(Forms.Form1.PictureBox2, "OnMouseDown", Mouse(MouseButtons.Left))
                 data = Forms.Form2
                 Assert.Equal("me@example.org", data.TextBox1.Text)
                 Assert.Equal("locked", data.TextBox40.Text)
                 ' The module is expected 8 pixels in from the primary screen's right edge and 8
                 ' from its top.
                 Assert.Equal(New Point(Screen.PrimaryScreen.Bounds.Width - data.Width - 8, 8), data.Location)
                 ' In the Free edition TextBox40 is disabled and takes lblGrey's colour, while
                 ' ordinary entries stay enabled.
                 Assert.False(data.TextBox40.Enabled)
                 Assert.Equal(data.lblGrey.BackColor, data.TextBox40.BackColor)
                 Assert.True(data.TextBox1.Enabled)
                 Assert.True(data.LinkzalraLin.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub J27_SaveAllDataEncryptsEveryEntryAndKeepsThePlainText()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' Button2 saves every entry. The box keeps its plain text,
                              ' MyData2.txt holds different text, and crypt(saved, False) turns
                              ' that text back into the entry.
                              data.TextBox2.Text = "Secret password 123, long enough to wrap past 255 in the cipher"
                              Raise(data.Button2, "OnClick")
                              Assert.Equal("Secret password 123, long enough to wrap past 255 in the cipher", data.TextBox2.Text)
                              Dim saved = File.ReadAllText(Setting("MyData2.txt"))
                              Assert.NotEqual(data.TextBox2.Text, saved)
                              Assert.Equal(data.TextBox2.Text, data.crypt(saved, False))
                          End Sub)
        Assert.Contains("speak: data is encrypted and saved to your hard drive. did you hear the vault door close?", said)
    End Sub

    <Fact>
    Public Sub J28_ClickCopiesAnEntryAndRightClickOpensAWebsite()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' A left press on an empty box leaves "before" on the clipboard, and
                              ' so does a right press, which opens the site. Only the left press
                              ' on TextBox3 copies, so the copy phrase is spoken once.
                              Clipboard.SetText("before")
                              data.TextBox4.Text = ""
                              Raise(data.TextBox4, "OnMouseDown", Mouse(MouseButtons.Left))
                              Assert.Equal("before", Clipboard.GetText())
                              data.TextBox3.Text = "example.org"
                              Raise(data.TextBox3, "OnMouseDown", Mouse(MouseButtons.Right))
                              Assert.Equal("before", Clipboard.GetText())
                              Raise(data.TextBox3, "OnMouseDown", Mouse(MouseButtons.Left))
                              Assert.Equal("example.org", Clipboard.GetText())
                          End Sub)
        Assert.Equal(1, Times(said, "speak: copyed to clipboard"))
    End Sub

    <Fact>
    Public Sub J29_AsterisksMaskAndShowCommonDataAndPasswords()
        OnUI(Sub()
                 Dim data = OpenModule()
                 ' masked is a function, so each call reads the boxes' current PasswordChar.
                 Dim masked = Function() {data.TextBox33, data.TextBox68, data.TextBox106, data.TextBox2, data.TextBox5, data.TextBox97}.Select(Function(box) box.PasswordChar).ToArray()
                 ' lblStar3 toggles the mask. The first click sets '*' and creates
                 ' AsterisksOn.txt. The second clears the mask to the null character that
                 ' CChar("") gives and deletes the file.
                 Raise(data.lblStar3, "OnClick")
                 Assert.All(masked(), Sub(c) Assert.Equal("*"c, c))
                 Assert.True(File.Exists(Setting("AsterisksOn.txt")))
                 Raise(data.lblStar3, "OnClick")
                 Assert.All(masked(), Sub(c) Assert.Equal(CChar(""), c))
                 Assert.False(File.Exists(Setting("AsterisksOn.txt")))
             End Sub)
    End Sub

    <Fact>
    Public Sub J30_SortsCommonDataAndWebsiteGroupsAfterOk()
        Dim data As StartPDM.Form2 = Nothing
        OnUI(Sub()
                 data = OpenModule()
                 ' Empties what both sorts read, then enters two values of each kind out of order.
                 For Each number In {33, 36, 39, 68, 65, 34, 37, 40, 67, 64, 35, 38, 41, 66, 63, 88, 87, 86, 85, 84, 95, 94, 92, 96, 93, 105, 104, 103, 106,
                                     3, 6, 9, 12, 15, 18, 21, 24, 27, 30, 44, 47, 50, 53, 56, 59, 62, 83, 80, 77, 74, 71, 91, 102, 118, 115, 112, 109, 99}
                     data.Controls.Find("TextBox" & number, True)(0).Text = ""
                 Next
                 ' Common data goes in out of order, pear before apple. So do the website rows,
                 ' each a triple of site, user id and password: zeta in boxes 3 to 5, alpha in 6
                 ' to 8.
                 data.TextBox33.Text = "pear"
                 data.TextBox36.Text = "apple"
                 data.TextBox3.Text = "zeta.example" : data.TextBox4.Text = "zed" : data.TextBox5.Text = "z-pass"
                 data.TextBox6.Text = "alpha.example" : data.TextBox7.Text = "al" : data.TextBox8.Text = "a-pass"
             End Sub)
        ' The answer timer starts before the click, because the modal box blocks the forms' thread
        ' until it is answered. Cancel leaves the entries unsorted.
        Dim box = AnswerBox(DialogResult.Cancel)
        OnUI(Sub() Raise(data.lblSort1, "OnClick"))
        ' The box's text is its title joined to its message.
        Assert.Contains("Sort Common Data.", box())
        OnUI(Sub() Assert.Equal("pear", data.TextBox33.Text))
        ' OK lets the common data sort run. A second timer answers the website sort's box.
        AnswerBox(DialogResult.OK)
        OnUI(Sub() Raise(data.lblSort1, "OnClick"))
        AnswerBox(DialogResult.OK)
        ' Speech is captured only around the website sort.
        Dim said = Output(Sub() Raise(data.lblSort2, "OnClick"))
        OnUI(Sub()
                 ' After the sort, apple is expected in TextBox85 and pear in TextBox33, with
                 ' TextBox34 empty.
                 Assert.Equal({"apple", "pear", ""}, {data.TextBox85.Text, data.TextBox33.Text, data.TextBox34.Text})
                 ' The website rows move as whole triples: alpha's site, id and password now fill
                 ' boxes 3 to 5.
                 Assert.Equal({"alpha.example", "al", "a-pass"}, {data.TextBox3.Text, data.TextBox4.Text, data.TextBox5.Text})
                 Assert.Equal({"zeta.example", "zed", "z-pass"}, {data.TextBox6.Text, data.TextBox7.Text, data.TextBox8.Text})
             End Sub)
        Assert.Contains("speak: websites, user id's, and password combinations now sorted.", said)
    End Sub

    <Fact>
    Public Sub J31_PrintThisPageDrawsTheModule()
        Dim printed = Path.Combine(Path.GetTempPath(), "My Data Module.png")
        If File.Exists(printed) Then File.Delete(printed)
        Dim said = Output(Sub() Raise(OpenModule().Label7, "OnClick"))
        Assert.Contains("printed: " & printed, said)
        Using page As New Bitmap(printed)
            Assert.True(page.Width > 800)
            ' More than 20 distinct colours and a width over 800 show that a real copy of the
            ' screen was saved, not an empty bitmap.
            Dim colours = (From x In Enumerable.Range(0, page.Width) From y In Enumerable.Range(0, page.Height) Select page.GetPixel(x, y)).Distinct().Count()
            Assert.True(colours > 20, colours & " colours")
        End Using
    End Sub

    <Fact>
    Public Sub J32_ImportantEncryptionSpeaksThenOpensTheFileAndHides()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' A left release only speaks. A right release also opens the
                              ' encrypted file and hides the module.
                              Raise(data.Label8, "OnMouseUp", Mouse(MouseButtons.Left))
                              Assert.True(data.Visible)
                              Raise(data.Label8, "OnMouseUp", Mouse(MouseButtons.Right))
                              Assert.False(data.Visible)
                          End Sub)
        Assert.Contains("speak: all the very important personal and sensitive data on this page is encrypted", said)
        Assert.Contains("speak: this is the actual file that contains your email address, encrypted.", said)
    End Sub

    <Fact>
    Public Sub J33_SwipeHidesTheModule()
        OnUI(Sub()
                 Dim data = OpenModule()
                 ' Voice is switched on before the mouse enters btnHide.
                 Forms.Form1.VoiceOn()
                 Raise(data.btnHide, "OnMouseEnter")
                 Assert.False(data.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub J34_TutorialAndHelpSpeak()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' Each of the four clicks is expected to speak its own phrase. The
                              ' tutorial phrase shows two spaces after "speak:" because the phrase
                              ' itself starts with a space.
                              Raise(data.PictureBox1, "OnClick")
                              Raise(data.PictureBox2, "OnClick")
                              Raise(data.PictureBox3, "OnClick")
                              Raise(data.Label1, "OnClick")
                          End Sub)
        Assert.Contains("speak:  please sit back and listen to this short tutorial", said)
        Assert.Contains("speak: this is your common data column.", said)
        Assert.Contains("speak: the website, user id and password columns go together.", said)
        Assert.Contains("speak: please note the website textboxes below must be simple.", said)
    End Sub

    <Fact>
    Public Sub J35_ButtonShowsTheStartImageAtTheModulesUpperLeft()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' Button1 puts Form1 60 pixels left of the module at the same top.
                              ' In bar mode it refuses, and Form1 stays 15 pixels from the
                              ' screen's right edge.
                              Raise(data.Button1, "OnClick")
                              Assert.Equal(New Point(data.Left - 60, data.Top), Forms.Form1.Location)
                              Forms.Form1.SetBarMode()
                              Raise(data.Button1, "OnClick")
                              Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 15, Forms.Form1.Left)
                          End Sub)
        Assert.Contains("speak: start image now showing in upper left corner of this window", said)
        Assert.Contains("speak: can not show start image while in bar mode", said)
    End Sub

    <Fact>
    Public Sub J36_DragMovesTheModuleAndTheCodeScreenRefusesEveryCode()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' The cursor moves from (700, 300) to (650, 320), so the drag by
                              ' lblDrag moves the module by (-50, +20).
                              Cursor.Position = New Point(700, 300)
                              Dim start = data.Location
                              Raise(data.lblDrag, "OnMouseDown", Mouse(MouseButtons.Left))
                              Cursor.Position = New Point(650, 320)
                              Raise(data.lblDrag, "OnMouseMove", Mouse(MouseButtons.Left))
                              Raise(data.lblDrag, "OnMouseUp", Mouse(MouseButtons.Left))
                              Assert.Equal(New Point(start.X - 50, start.Y + 20), data.Location)
                              ' A drag on the form itself starts from (650, 320) and ends at (660,
                              ' 320). That adds +10 to X, for a total of (-40, +20) from the
                              ' start.
                              Raise(data, "OnMouseDown", Mouse(MouseButtons.Left))
                              Cursor.Position = New Point(660, 320)
                              Raise(data, "OnMouseMove", Mouse(MouseButtons.Left))
                              Raise(data, "OnMouseUp", Mouse(MouseButtons.Left))
                              Assert.Equal(New Point(start.X - 40, start.Y + 20), data.Location)
                              Assert.False(Forms.frmSecretCode.Visible)
                              ' In the Free edition a middle release on lblDrag opens the code
                              ' screen, which refuses the code and leaves TextBox40 locked. Under
                              ' swFree "pro" the same release does not open it.
                              Raise(data.lblDrag, "OnMouseUp", Mouse(MouseButtons.Middle))
                              Dim code = Forms.frmSecretCode
                              Assert.True(code.Visible)
                              code.TextBox1.Text = "1234-5678"
                              Raise(code.btnOK, "OnClick")
                              Assert.False(data.TextBox40.Enabled)
                              code.Hide()
                              Forms.frmSplashScreen.swFree = "pro"
                              Raise(data.lblDrag, "OnMouseUp", Mouse(MouseButtons.Middle))
                              Assert.False(code.Visible)
                          End Sub)
        Assert.Contains("speak: sorry, that code is not valid.", said)
    End Sub

    <Fact>
    Public Sub J37_VendorLinkOpensTheVendorsSite()
        Dim said = Output(Sub()
                              Dim data = OpenModule()
                              ' LinkClicked is raised with the label's first link.
                              Raise(data.LinkzalraLin, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(data.LinkzalraLin.Links(0)))
                          End Sub)
        Assert.Contains("speak: my website, demo vendor dot example", said)
    End Sub
End Class
