''' <summary>The art module (J24, J25).</summary>
<Collection("forms")>
Public Class ArtModuleTests
    <Fact>
    Public Sub J24_ChosenSkinIsShownSavedAndNamed()
        Dim picture = OwnPicture(5, 8)
        Dim said = Output(Sub()
                              StartProgram(Sub()
                                               WriteSetting("pic1.txt", picture)
                                               WriteSetting("customIni.txt", "1")
                                           End Sub)
                              Dim art = Forms.FrmArtModule
                              ' With slot 1's 5x8 picture as the start image, Next must give skin
                              ' 1, which (c - 1 + 1 + 44) Mod 44 + 1 yields only for a count c of
                              ' 0 or 44. The 60x60 size shows that a skin resource has replaced
                              ' the picture, and StepSkin has deleted customIni.txt.
                              Raise(art.picNext, "OnClick")
                              Assert.Equal(1, Forms.Form1.cntSkin)
                              Assert.Equal(New Size(60, 60), Forms.Form1.PictureBox1.Image.Size)
                              Assert.False(File.Exists(Setting("customIni.txt")))
                              ' Previous from 1 wraps to the end: (1 - 1 - 1 + 44) Mod 44 + 1 =
                              ' 44, which is "waterfall60x60", the last of the 44 names. Skin
                              ' writes "44" to skinIni.txt.
                              Raise(art.lblPrevious, "OnClick")
                              Assert.Equal(44, Forms.Form1.cntSkin)
                              Assert.Equal("44", File.ReadAllText(Setting("skinIni.txt")))
                              ' A middle-button release on the start image is expected to name the
                              ' skin again, so the waterfall phrase is counted twice.
                              Raise(Forms.Form1.PictureBox1, "OnMouseUp", Mouse(MouseButtons.Middle))
                          End Sub)
        ' The spoken name drops the leading underscore, and "57chevy" has no inner capital for the
        ' regex to split.
        Assert.Contains("speak: skin 1, 57chevy", said)
        Assert.Equal(2, Times(said, "speak: skin 44, waterfall"))
        OnUI(Sub()
                 ' skinIni.txt alone picks skin 20, and Next gives 21 without any wrap.
                 StartProgram(Sub() WriteSetting("skinIni.txt", "20"))
                 Assert.Equal(20, Forms.Form1.cntSkin)
                 Raise(Forms.FrmArtModule.picNext, "OnClick")
                 Assert.Equal(21, Forms.Form1.cntSkin)
             End Sub)
    End Sub

    <Fact>
    Public Sub J25_OwnPictureInASlotBecomesTheStartImage()
        Dim picture = OwnPicture(5, 8)
        Dim said = Output(Sub()
                              StartProgram()
                              Forms.FrmArtModule.SaveCustomImage(3, picture)
                              Assert.Equal(picture, File.ReadAllText(Setting("pic3.txt")))
                              Assert.Equal("3", File.ReadAllText(Setting("customIni.txt")))
                              Assert.Equal(New Size(5, 8), Forms.Form1.PictureBox1.Image.Size)
                              StartProgram(Sub()
                                               WriteSetting("pic3.txt", picture)
                                               WriteSetting("customIni.txt", "3")
                                           End Sub)
                              Assert.Equal(New Size(5, 8), Forms.Form1.PictureBox1.Image.Size)
                          End Sub)
        Assert.Contains("speak: the start image is your own picture", said)
    End Sub
End Class
