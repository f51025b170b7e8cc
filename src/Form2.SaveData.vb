Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes every data text box to its own text file under the StartPDM folder in the path held
    ''' by Form1.DocumentsPath. There is one file per box, named MyData plus the box's suffix,
    ''' covering TextBox1 through TextBox118 plus TextBox2a. saveData calls it after the user is
    ''' told the data is being saved.
    ''' </summary>
    Public Sub WriteFile()
        ' With Resume Next, a failing call is skipped and the method goes on to the next line. A
        ' write that fails, for example on a locked file, leaves that one file unchanged while the
        ' others are still written. decipherAll is still reached at the end.
        On Error Resume Next
        ' encryptAll runs before any write, so each file receives the text box contents as they
        ' stand after that call, not what the user typed. It must stay ahead of the first
        ' WriteAllText line.
        encryptAll()
        ' Creates the StartPDM folder on first use. WriteAllText only creates the file, not
        ' missing parent folders, so without this step every write on a fresh machine would fail
        ' silently under Resume Next.
        If Not IO.Directory.Exists(Form1.DocumentsPath & "\StartPDM") Then
            IO.Directory.CreateDirectory(Form1.DocumentsPath & "\StartPDM")
        End If

        ' The final False means overwrite rather than append, so each save replaces the whole file
        ' with the box's current text. An empty box produces an empty file rather than keeping
        ' older content.
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData1.txt", TextBox1.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData2.txt", TextBox2.Text, False)
        ' TextBox2a is the only box whose suffix is not a plain number, and its file name keeps
        ' the same suffix.
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData2a.txt", TextBox2a.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData3.txt", TextBox3.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData4.txt", TextBox4.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData5.txt", TextBox5.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData6.txt", TextBox6.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData7.txt", TextBox7.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData8.txt", TextBox8.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData9.txt", TextBox9.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData10.txt", TextBox10.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData11.txt", TextBox11.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData12.txt", TextBox12.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData13.txt", TextBox13.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData14.txt", TextBox14.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData15.txt", TextBox15.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData16.txt", TextBox16.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData17.txt", TextBox17.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData18.txt", TextBox18.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData19.txt", TextBox19.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData20.txt", TextBox20.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData21.txt", TextBox21.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData22.txt", TextBox22.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData23.txt", TextBox23.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData24.txt", TextBox24.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData25.txt", TextBox25.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData26.txt", TextBox26.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData27.txt", TextBox27.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData28.txt", TextBox28.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData29.txt", TextBox29.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData30.txt", TextBox30.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData31.txt", TextBox31.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData32.txt", TextBox32.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData33.txt", TextBox33.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData34.txt", TextBox34.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData35.txt", TextBox35.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData36.txt", TextBox36.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData37.txt", TextBox37.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData38.txt", TextBox38.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData39.txt", TextBox39.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData40.txt", TextBox40.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData41.txt", TextBox41.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData42.txt", TextBox42.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData43.txt", TextBox43.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData44.txt", TextBox44.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData45.txt", TextBox45.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData46.txt", TextBox46.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData47.txt", TextBox47.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData48.txt", TextBox48.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData49.txt", TextBox49.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData50.txt", TextBox50.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData51.txt", TextBox51.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData52.txt", TextBox52.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData53.txt", TextBox53.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData54.txt", TextBox54.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData55.txt", TextBox55.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData56.txt", TextBox56.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData57.txt", TextBox57.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData58.txt", TextBox58.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData59.txt", TextBox59.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData60.txt", TextBox60.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData61.txt", TextBox61.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData62.txt", TextBox62.Text, False)
        ' From here the statements are not in numeric order, for example 68 down to 63. Each line
        ' still pairs TextBoxN with MyDataN.txt, so the order of the writes does not affect which
        ' file holds which box. When adding a box, add a matching line anywhere before
        ' decipherAll.
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData68.txt", TextBox68.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData67.txt", TextBox67.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData66.txt", TextBox66.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData65.txt", TextBox65.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData64.txt", TextBox64.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData63.txt", TextBox63.Text, False)
        ' This run covers 84 to 88, then 92 to 96 and 103 to 106. The gaps are filled by the lines
        ' that follow, so every number from 1 to 118 is written exactly once.
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData84.txt", TextBox84.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData85.txt", TextBox85.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData86.txt", TextBox86.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData87.txt", TextBox87.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData88.txt", TextBox88.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData92.txt", TextBox92.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData93.txt", TextBox93.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData94.txt", TextBox94.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData95.txt", TextBox95.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData96.txt", TextBox96.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData103.txt", TextBox103.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData104.txt", TextBox104.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData105.txt", TextBox105.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData106.txt", TextBox106.Text, False)
        ' Runs backward from 83 to 69, filling the range between the 63 to 68 group and the 84
        ' group.
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData83.txt", TextBox83.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData82.txt", TextBox82.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData81.txt", TextBox81.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData80.txt", TextBox80.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData79.txt", TextBox79.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData78.txt", TextBox78.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData77.txt", TextBox77.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData76.txt", TextBox76.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData75.txt", TextBox75.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData74.txt", TextBox74.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData73.txt", TextBox73.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData72.txt", TextBox72.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData71.txt", TextBox71.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData70.txt", TextBox70.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData69.txt", TextBox69.Text, False)
        ' The remaining lines fill the last gaps: 89 to 91, 97 to 102 and 107 to 118. Each name
        ' and box suffix still match.
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData91.txt", TextBox91.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData99.txt", TextBox99.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData102.txt", TextBox102.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData109.txt", TextBox109.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData112.txt", TextBox112.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData115.txt", TextBox115.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData118.txt", TextBox118.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData89.txt", TextBox89.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData90.txt", TextBox90.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData97.txt", TextBox97.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData98.txt", TextBox98.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData100.txt", TextBox100.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData101.txt", TextBox101.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData107.txt", TextBox107.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData108.txt", TextBox108.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData110.txt", TextBox110.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData111.txt", TextBox111.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData113.txt", TextBox113.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData114.txt", TextBox114.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData116.txt", TextBox116.Text, False)
        My.Computer.FileSystem.WriteAllText(Form1.DocumentsPath & "\StartPDM\MyData117.txt", TextBox117.Text, False)

        ' Runs after the last write so the text boxes no longer show what encryptAll left in them.
        ' The files on disk keep that form.
        decipherAll()
    End Sub
    ''' <summary>
    ''' Both parameters are untyped, so they arrive as Object. With encrypting True, the function
    ''' shifts each character forward by the square of its 1-based position. With any other value,
    ''' it shifts backward by the same amount, so passing the output back in with encrypting False
    ''' restores the input. strHolder is declared as String but holds a number, and the comparisons
    ''' and arithmetic below convert it back and forth implicitly.
    ''' </summary>
    Public Function crypt(ByVal strOriginal, ByVal encrypting) As String
        Dim myString As String
        Dim strHolder As String

        Dim charCnt As Integer
        Dim strLength As Integer

        myString = ""
        charCnt = 1
        ' An empty input gives a length of 0, so the loop body never runs and the empty string is
        ' returned.
        strLength = Len(strOriginal)

        ' charCnt starts at 1 because Mid is 1-based. The shift for each position is therefore 1,
        ' 4, 9, 16 and so on.
        For charCnt = 1 To strLength
            If encrypting = True Then
                ' For example, "A" (65) at position 3 becomes 65 + 9 = 74, which is "J". The
                ' position, not the character, decides the shift, so the same letter encrypts
                ' differently at each place.
                strHolder = Asc(Mid(strOriginal, charCnt, 1)) + (((charCnt) ^ 2))
                ' Wraps the code back into the range 1 to 255 by subtracting 255, not 256. For
                ' example, "A" at position 16 gives 65 + 256 = 321, then 321 - 255 = 66, which is
                ' "B". The loop repeats for large positions, where the square can exceed 255 many
                ' times over.
                Do While strHolder > 255
                    strHolder = strHolder - 255
                Loop
            Else
                ' The reverse shift. Decrypting "B" (66) at position 16 gives 66 - 256 = -190.
                strHolder = Asc(Mid(strOriginal, charCnt, 1)) - (((charCnt) ^ 2))
                ' Adds 255 until the value is at least 1. Continuing the example, -190 + 255 = 65,
                ' which gives back "A". Because both directions wrap by 255, the round trip only
                ' matches for codes that stay within 1 to 255.
                Do While strHolder <= 0
                    strHolder = strHolder + 255
                Loop
            End If

            ' Builds the result by repeated concatenation, one character per position, so the
            ' output has the same length as the input.
            myString = myString & Chr(strHolder)
        Next charCnt


        ' Assigning to the function name sets the return value, the same as a Return statement.
        crypt = myString
    End Function
    ''' <summary>
    ''' Only forwards to saveData, so other code can trigger the same save and announcement without
    ''' a button click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        saveData()
    End Sub
    ''' <summary>
    ''' Plays a sound, speaks a message through Form1.speak, then writes the files. cntSaveNote
    ''' decides whether the long or the short message is spoken.
    ''' </summary>
    Public Sub saveData()
        ' Any error in the sound, speech or writing steps is skipped, so the method always reaches
        ' WriteFile even if the audio resource fails.
        On Error Resume Next
        ' Background mode returns at once and lets the sound play while the code continues.
        My.Computer.Audio.Play(My.Resources.knock, AudioPlayMode.Background)
        ' Blocks the calling thread, which is the UI thread for a click, for one second. This
        ' gives the sound time to play before speech starts, and the form does not respond during
        ' this pause.
        System.Threading.Thread.Sleep(1000)
        ' A value of 0 means no save has been announced yet. Only then is the long explanation of
        ' where the files go spoken.
        If cntSaveNote = 0 Then
            Form1.speak("data is encrypted and saved to your hard drive. did you hear the vault door close? the data is saved in your documents folder, in the folder named start PDM. at some point, you may want to check out the my data text files, in the start PDM folder, to see the advanced level of encryption i am using.")
        Else
            Form1.speak("data is encrypted and saved to your hard drive")
        End If
        ' Setting the flag after the first message means every later save speaks only the short
        ' sentence. The flag is never reset here.
        cntSaveNote = 1
        ' The files are written only after the sound, pause and speech. A caller therefore waits
        ' through all of them before the data reaches disk.
        WriteFile()
    End Sub
    ''' <summary>
    ''' Opens a web page in the default browser, announces it through Form1.speak, and then raises
    ''' Form1 so the user returns to it.
    ''' </summary>
    Public Sub papaTsoftware()
        ' If no browser can be started, the error is skipped and the speech and BringToFront still
        ' run.
        On Error Resume Next
        ' Passing a URL to Process.Start hands it to the shell, which opens it with the registered
        ' handler.
        Process.Start("http://www.toolmaker.example")

        Form1.speak("My website, toolmaker dot example")
        ' Runs after the browser is launched so Form1 is shown above the newly opened window.
        Form1.BringToFront()
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if the event is attached to this method elsewhere.
    ''' </summary>
    Private Sub lblHide_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Hide only makes the form invisible. The instance and everything typed into its text
        ' boxes remain, so showing it again brings back the same data.
        Me.Hide()
    End Sub

End Class
