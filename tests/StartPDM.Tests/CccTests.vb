''' <summary>The college edition, which only the code selects (J38).</summary>
<Collection("forms")>
Public Class CccTests
    <Fact>
    Public Sub J38_CollegeEditionShowsCollegesLoadsManchesterAndSampleEntries()
        ' Skin 3 is saved, and swFree "ccc" selects the college edition, so the college chooser
        ' frmCCC opens in place of Form1.
        Dim said = Output(Sub()
                              StartProgram(Sub()
                                               WriteSetting("skinIni.txt", "3")
                                               Forms.frmSplashScreen.swFree = "ccc"
                                           End Sub)
                              Assert.Equal("Version 1.3.0 CCC", Forms.frmSplashScreen.lblVersion.Text)
                              Assert.True(Forms.frmCCC.Visible)
                              Assert.False(Forms.Form1.Visible)
                              Assert.Equal("xxxxxx@campus.example", Forms.Form2.TextBox1.Text)
                              ' The first college is refused aloud. The fifth, Manchester, is skin
                              ' 17 + 4 = 21 in frmCCC's order.
                              Raise(Forms.frmCCC.picCCC1, "OnClick")
                              ' The instance is kept in a variable because My.Forms hands out a
                              ' new instance once the default one is disposed, so Forms.frmCCC
                              ' could not show the disposal.
                              Dim colleges = Forms.frmCCC
                              Raise(colleges.picCCC5, "OnClick")
                              Assert.True(colleges.IsDisposed)
                              Assert.True(Forms.Form1.Visible)
                              ' Choosing Manchester overrides the saved skin 3: the count, the
                              ' 90x90 picture and skinIni.txt all hold 21.
                              Assert.Equal(21, Forms.Form1.cntSkin)
                              Assert.Equal(New Size(90, 90), Forms.Form1.PictureBox1.Image.Size)
                              Assert.Equal("21", File.ReadAllText(Setting("skinIni.txt")))
                              Forms.Form2.Show()
                              ' In this edition the data module hides the vendor link and locks
                              ' TextBox40.
                              Assert.False(Forms.Form2.LinkzalraLin.Visible)
                              Assert.False(Forms.Form2.TextBox40.Enabled)
                          End Sub)
        ' The college edition gives no greeting that starts with "hi ".
        Assert.DoesNotContain("speak: hi ", said)
        Assert.Contains("speak: sorry, mcc is the only college available at this time.", said)
        Assert.Contains("speak: loading manchester community college image.", said)
        OnUI(Sub()
                 StartProgram(Sub()
                                  WriteSetting("skinIni.txt", "3")
                                  Forms.frmSplashScreen.swFree = "ccc"
                              End Sub)
                 ' Skipping the chooser keeps the saved skin 3.
                 Raise(Forms.frmCCC.lblSKIP, "OnClick")
                 Assert.True(Forms.Form1.Visible)
                 Assert.Equal(3, Forms.Form1.cntSkin)
             End Sub)
    End Sub
End Class
