<Collection("forms")>
Public Class StartTests
    <Fact>
    Public Sub J1_StartShowsSplashSpeaksWritesEncryptedDataAndShowsStartImage()
        Dim said = Output(AddressOf StartProgram)
        OnUI(Sub()
                 Dim splash = Forms.frmSplashScreen
                 Assert.Equal("Version 1.3.0 Free", splash.lblVersion.Text)
                 Assert.Equal(Environment.UserName, splash.lblUserName.Text)
                 Assert.Equal(My.Computer.Info.OSFullName, splash.lblWinOS.Text)
                 Assert.Equal("Internet Explorer", splash.lblDefaultBrowser.Text)
                 Assert.NotEqual(Forms.Form2.TextBox1.Text, File.ReadAllText(Setting("MyData1.txt")))
                 Assert.True(Forms.Form1.Visible)
             End Sub)
        Assert.Contains("speak: hi " & LCase(Environment.UserName) & ", start pdm, version 1.3.0 free", said)
    End Sub
End Class
