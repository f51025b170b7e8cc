' Fills this form's text boxes from a folder of text files, one file per field, under
' Form1.DocumentsPath\StartPDM, or with sample placeholder text when no saved data is found.
' ReadFile chooses between the two paths by checking only for MyData1.txt, so that one file acts
' as the marker that saved data exists. On the load path each TextBoxN receives the whole contents
' of MyDataN.txt, and decipherAll is called last so it works on the fully loaded set of boxes.
' Errors are suppressed throughout, so a missing or unreadable file leaves its box unchanged
' instead of stopping the load.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds every path from Form1.DocumentsPath, so that value must be set before this runs. The
    ''' method has two exits: the first-run branch returns early and never reaches decipherAll,
    ''' while the load branch always ends with decipherAll.
    ''' </summary>
    Public Sub ReadFile()
        ' With Resume Next, a failed read moves on to the next statement. For example, if
        ' MyData40.txt is missing, TextBox40 keeps whatever text it already had and TextBox41 is
        ' still read. Nothing records which fields failed.
        On Error Resume Next

        ' Only this first file decides whether saved data exists. If MyData1.txt is present but
        ' another MyDataN.txt is missing, the load branch still runs, and the missing file is
        ' skipped under Resume Next.
        Dim file1Path As String = Form1.DocumentsPath & "\StartPDM\MyData1.txt"

        ' When the marker file is missing, nothing is read from disk. The method either fills in
        ' samples or leaves the form as it is, then returns.
        If Not My.Computer.FileSystem.FileExists(file1Path) Then
            ' Samples are written only when frmSplashScreen.swFree equals "ccc". For any other
            ' value the boxes are left untouched and the method goes straight to Exit Sub.
            If frmSplashScreen.swFree = "ccc" Then

                ' Placeholder text shows the user the kind of value each box expects. TextBox2 and
                ' TextBox2a get the same placeholder. TextBox85, TextBox33 and TextBox34 get
                ' samples here even though they are read from their own files in the load branch
                ' further down.
                TextBox1.Text = "xxxxxx@campus.example"
                TextBox2.Text = "xxxxxxxxxxxxxxxx"
                TextBox2a.Text = "xxxxxxxxxxxxxxxx"
                TextBox85.Text = "My Name"
                TextBox33.Text = "My Address"
                TextBox34.Text = "My Anything"


                ' Second group of samples. These fill boxes 3, 6, 7, 8 and 9 on the first-run
                ' path; on the load path they are read from MyData3 and MyData6 to MyData9.
                TextBox3.Text = "system.example"
                TextBox6.Text = "portal.campus.example"
                TextBox7.Text = "000xxxxx@campus.example"
                TextBox8.Text = "My NetID Password"
                TextBox9.Text = "campus.example"

                ' Only boxes 12 and 15 get samples from this group. Boxes 13, 14, 16 and 17 keep
                ' their designer text on the first-run path.
                TextBox12.Text = "campus.example/academic"
                TextBox15.Text = "campus.example/academic/dept"

                ' Samples for boxes 18 to 20. Boxes 21 to 29 get no placeholder and are filled
                ' only from their files.
                TextBox18.Text = "Any Website (no www.)"
                TextBox19.Text = "Your Website User ID"
                TextBox20.Text = "Your Website Password"

                ' These four boxes are set to empty text, so any designer or earlier text in them
                ' is cleared on the first-run path. Boxes not named in this branch are not
                ' cleared.
                TextBox4.Text = ""
                TextBox10.Text = ""
                TextBox5.Text = ""
                TextBox11.Text = ""


            End If
            ' Leaving here means decipherAll is not called on the first-run path. The sample text
            ' is therefore shown exactly as assigned above.
            Exit Sub
        End If

        ' File number matches box number: MyData1.txt goes to TextBox1, MyData2a.txt to TextBox2a,
        ' and so on. ReadAllText returns the file's entire contents, including any trailing line
        ' break, and that text goes into the box unchanged.
        TextBox1.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData1.txt")
        TextBox2.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData2.txt")
        TextBox2a.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData2a.txt")

        ' Boxes 3 to 11 are read one by one. Each read is independent, so the order of these
        ' statements does not change the result.
        TextBox3.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData3.txt")
        TextBox4.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData4.txt")
        TextBox5.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData5.txt")
        TextBox6.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData6.txt")
        TextBox7.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData7.txt")
        TextBox8.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData8.txt")
        TextBox9.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData9.txt")
        TextBox10.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData10.txt")
        TextBox11.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData11.txt")

        'website data
        TextBox12.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData12.txt")
        ' The comment headings only group the boxes. The file a box reads depends only on its
        ' number, not on which group it sits in.
        TextBox13.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData13.txt")
        TextBox14.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData14.txt")
        TextBox15.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData15.txt")
        TextBox16.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData16.txt")
        TextBox17.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData17.txt")

        'software data
        TextBox18.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData18.txt")
        TextBox19.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData19.txt")
        TextBox20.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData20.txt")
        TextBox21.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData21.txt")
        TextBox22.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData22.txt")
        TextBox23.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData23.txt")

        'ftp info
        TextBox24.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData24.txt")
        TextBox25.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData25.txt")
        TextBox26.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData26.txt")
        TextBox27.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData27.txt")
        TextBox28.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData28.txt")
        TextBox29.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData29.txt")


        'general info
        TextBox30.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData30.txt")
        TextBox31.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData31.txt")
        TextBox32.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData32.txt")
        TextBox33.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData33.txt")
        TextBox34.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData34.txt")
        TextBox35.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData35.txt")
        TextBox36.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData36.txt")
        TextBox37.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData37.txt")
        TextBox38.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData38.txt")
        TextBox39.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData39.txt")
        TextBox40.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData40.txt")
        TextBox41.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData41.txt")

        'travel info
        TextBox42.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData42.txt")
        TextBox43.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData43.txt")
        TextBox44.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData44.txt")
        TextBox45.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData45.txt")
        TextBox46.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData46.txt")
        TextBox47.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData47.txt")
        TextBox48.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData48.txt")
        TextBox49.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData49.txt")
        TextBox50.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData50.txt")
        TextBox51.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData51.txt")
        TextBox52.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData52.txt")
        TextBox53.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData53.txt")
        TextBox54.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData54.txt")

        'personal info
        TextBox55.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData55.txt")
        TextBox56.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData56.txt")
        TextBox57.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData57.txt")
        TextBox58.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData58.txt")
        TextBox59.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData59.txt")
        TextBox60.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData60.txt")
        TextBox61.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData61.txt")
        TextBox62.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData62.txt")

        'photography info
        TextBox68.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData68.txt")
        ' These boxes are read in descending order, 68 down to 63. Because each statement writes a
        ' different box, reordering them is harmless.
        TextBox67.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData67.txt")
        TextBox66.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData66.txt")
        TextBox65.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData65.txt")
        TextBox64.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData64.txt")
        TextBox63.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData63.txt")

        'business info
        TextBox84.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData84.txt")
        ' On the load path this box and boxes 33 and 34 replace their first-run sample text with
        ' the saved file's contents.
        TextBox85.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData85.txt")
        TextBox86.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData86.txt")
        TextBox87.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData87.txt")
        TextBox88.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData88.txt")

        'MS Certification info
        TextBox92.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData92.txt")
        ' The numbering skips around here, from 88 to 92, with 89 to 91 read later under the
        ' location and time headings. Across the whole branch, each number from 1 to 118, plus 2a,
        ' is read exactly once.
        TextBox93.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData93.txt")
        TextBox94.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData94.txt")
        TextBox95.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData95.txt")
        TextBox96.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData96.txt")

        'biography info
        TextBox103.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData103.txt")
        TextBox104.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData104.txt")
        TextBox105.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData105.txt")
        TextBox106.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData106.txt")

        'time clock
        TextBox83.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData83.txt")


        'food info
        TextBox82.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData82.txt")
        ' Boxes 82 down to 69 are read in descending order, like the photography group. When
        ' adding a field, use the next free number for both the box and the file, so the pairing
        ' stays one to one.
        TextBox81.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData81.txt")
        TextBox80.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData80.txt")
        TextBox79.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData79.txt")
        TextBox78.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData78.txt")
        TextBox77.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData77.txt")
        TextBox76.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData76.txt")
        TextBox75.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData75.txt")
        TextBox74.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData74.txt")
        TextBox73.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData73.txt")
        TextBox72.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData72.txt")
        TextBox71.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData71.txt")
        TextBox70.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData70.txt")
        TextBox69.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData69.txt")


        'time info
        TextBox91.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData91.txt")
        ' Boxes 91, 99, 102, 109, 112, 115 and 118 make up this group. The numbers between them
        ' belong to the location group that follows.
        TextBox99.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData99.txt")
        TextBox102.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData102.txt")
        TextBox109.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData109.txt")
        TextBox112.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData112.txt")
        TextBox115.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData115.txt")
        TextBox118.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData118.txt")

        'location info
        TextBox89.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData89.txt")
        ' Location boxes fill the gaps left by the time group, from 89 to 117. Any new file must
        ' be added here with a matching box, or it will never be loaded.
        TextBox90.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData90.txt")
        TextBox97.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData97.txt")
        TextBox98.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData98.txt")
        TextBox100.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData100.txt")
        TextBox101.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData101.txt")
        TextBox107.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData107.txt")
        TextBox108.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData108.txt")
        TextBox110.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData110.txt")
        TextBox111.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData111.txt")
        TextBox113.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData113.txt")
        TextBox114.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData114.txt")
        TextBox116.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData116.txt")
        TextBox117.Text = My.Computer.FileSystem.ReadAllText(Form1.DocumentsPath & "\StartPDM\MyData117.txt")

        ' decipherAll runs after every box has been assigned, so it sees all the loaded text at
        ' once. Because of Resume Next, it also runs when some reads failed, in which case it
        ' works on whatever text those boxes already held.
        decipherAll()
    End Sub
End Class
