Imports System.IO
Imports System.Text.RegularExpressions
''' <summary>
''' The art module. It puts skin number Form1.cntSkin on the start image, steps to the next and the
''' previous skin, and lets the user take a picture of their own for slot 1 to 5.
''' </summary>
Public Class FrmArtModule
    ''' <summary>
    ''' Skin N is the picture named at index N - 1. The college pictures are skins 17 to 28 in
    ''' frmCCC's order, so Manchester is 21, the default skin.
    ''' </summary>
    ReadOnly skinNames As String() = {"_57chevy", "americanFootball60x60", "ballerina60x60", "bear60x60",
        "blackBox60x60", "book60x60", "boy60x60", "butterfly60x60", "calculus60x60", "cross60x60", "dog60x60",
        "Flag60x60", "football60x60", "happy60x60", "heart60x60", "horse60x60",
        "Asnuntuck", "Capital", "Gateway", "Housatonic", "Manchester", "Middlesex", "Naugatuck", "NorthWestern",
        "Norwalk", "QuinebaugValley", "ThreeRivers", "Tunxis",
        "infinity60x60", "kitty60x60", "lion60x60", "music60x60", "myLandscape60x60", "pi60x60", "piano60x60",
        "princess60x60", "redApple60x60", "rose60x60", "S60x60", "StartNew60x60", "teddy60x60", "tiger60x60",
        "violin60x60", "waterfall60x60"}

    ''' <summary>
    ''' The number is saved in skinIni.txt every time, so that a skin chosen before Form1 has loaded
    ''' is the one that Form1.LoadUpDefaultSkin reads. Outside start-up (swStartup = 1) it is named.
    ''' </summary>
    Public Sub Skin()
        Form1.cntSkinMax = skinNames.Length
        Form1.PictureBox1.Image = My.Resources.ResourceManager.GetObject(skinNames(Form1.cntSkin - 1))
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\skinIni.txt", Form1.cntSkin, False)
        If Form1.swStartup = 1 Then
            saySkin()
        End If
    End Sub

    ''' <summary>
    ''' The spoken name is the picture's name split into words, without its size: "QuinebaugValley"
    ''' is said as "Quinebaug Valley". In bar mode no skin is loaded (cntSkin 0), and none is named.
    ''' </summary>
    Public Sub saySkin()
        If Form1.swCustomImage = 1 Then
            Form1.speak("the start image is your own picture")
        ElseIf Form1.cntSkin > 0 Then
            Form1.speak("skin " & Form1.cntSkin & ", " & Regex.Replace(skinNames(Form1.cntSkin - 1).Replace("60x60", "").TrimStart("_"c), "\B([A-Z])", " $1"))
        End If
    End Sub

    ''' <summary>
    ''' Steps wrap around at both ends. A chosen skin replaces the user's own picture, also at the
    ''' next start, so customIni.txt is deleted. A step is never start-up, even where a custom
    ''' picture kept Form1.LoadUpDefaultSkin from setting swStartup to 1.
    ''' </summary>
    Private Sub StepSkin(ByVal stepBy As Integer)
        On Error Resume Next
        Form1.cntSkin = (Form1.cntSkin - 1 + stepBy + skinNames.Length) Mod skinNames.Length + 1
        File.Delete(Form1.DocumentsPath & "\StartPDM\customIni.txt")
        Form1.swCustomImage = 0
        Form1.swStartup = 1
        Skin()
    End Sub

    Private Sub picNext_Click(sender As Object, e As EventArgs) Handles picNext.Click
        StepSkin(1)
    End Sub

    Private Sub lblPrevious_Click(sender As Object, e As EventArgs) Handles lblPrevious.Click
        StepSkin(-1)
    End Sub

    Private Sub btnMyPicture_Click(sender As Object, e As EventArgs) Handles btnMyPicture.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            SaveCustomImage(nudSlot.Value, OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' picN.txt keeps the path of slot N's picture, and customIni.txt names the slot that
    ''' Form1.LoadUpCustomImage shows, now and at the next start.
    ''' </summary>
    Public Sub SaveCustomImage(ByVal slot As Integer, ByVal path As String)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\pic" & slot & ".txt", path, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\customIni.txt", slot, False)
        Form1.LoadUpCustomImage()
        saySkin()
    End Sub
End Class
