Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds 0 for a new instance. In this file only Button1_Click writes it, setting it to 1 after
    ''' the start image note has been spoken once.
    ''' </summary>
    Public cntStartImageNote As Integer
    ''' <summary>
    ''' Used only by Label7_Click in this file, which sets landscape pages and small margins and
    ''' then prints this window.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm

    ''' <summary>
    ''' One of four website boxes (109, 112, 115, 118) with the same two-button behaviour. Both
    ''' branches stop early on an empty box, so neither the clipboard nor Process.Start ever gets an
    ''' empty string. Other buttons, such as middle, fall through the Select and do nothing.
    ''' </summary>
    Private Sub TextBox109_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox109.MouseDown
        ' Any failure from the clipboard, or from a site that cannot be opened, is swallowed. The
        ' user gets no message, and on a failed copy flashCopied says nothing.
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If (TextBox109.Text = "") Then Exit Sub
                ' Moves the caret to the start of the text. The copy below still takes the whole
                ' Text, whatever is selected.
                TextBox109.SelectionStart = 0
                Clipboard.SetText(TextBox109.Text)
                flashCopied()
            Case Windows.Forms.MouseButtons.Right
                If (TextBox109.Text = "") Then Exit Sub
                System.Diagnostics.Process.Start("www." & TextBox109.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Same left-copy and right-launch behaviour as TextBox109's handler, for the second website
    ''' box.
    ''' </summary>
    Private Sub TextBox112_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox112.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If (TextBox112.Text = "") Then Exit Sub
                TextBox112.SelectionStart = 0
                Clipboard.SetText(TextBox112.Text)
                flashCopied()
            Case Windows.Forms.MouseButtons.Right
                If (TextBox112.Text = "") Then Exit Sub
                System.Diagnostics.Process.Start("www." & TextBox112.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Same behaviour as TextBox109's handler, for the third website box.
    ''' </summary>
    Private Sub TextBox115_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox115.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If (TextBox115.Text = "") Then Exit Sub
                TextBox115.SelectionStart = 0
                Clipboard.SetText(TextBox115.Text)
                flashCopied()
            Case Windows.Forms.MouseButtons.Right
                If (TextBox115.Text = "") Then Exit Sub
                System.Diagnostics.Process.Start("www." & TextBox115.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Same behaviour as TextBox109's handler, for the fourth website box.
    ''' </summary>
    Private Sub TextBox118_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox118.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If (TextBox118.Text = "") Then Exit Sub
                TextBox118.SelectionStart = 0
                Clipboard.SetText(TextBox118.Text)
                flashCopied()
            Case Windows.Forms.MouseButtons.Right
                If (TextBox118.Text = "") Then Exit Sub
                System.Diagnostics.Process.Start("www." & TextBox118.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Copy only, with no Select on e.Button, so a left, right or middle press all copy the text.
    ''' </summary>
    Private Sub TextBox61_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox61.MouseDown
        On Error Resume Next
        If (TextBox61.Text = "") Then Exit Sub
        TextBox61.SelectionStart = 0
        Clipboard.SetText(TextBox61.Text)
        flashCopied()
    End Sub
    ''' <summary>
    ''' Copy only, like TextBox61: any mouse button copies a non-empty box.
    ''' </summary>
    Private Sub TextBox60_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox60.MouseDown
        On Error Resume Next
        If (TextBox60.Text = "") Then Exit Sub
        TextBox60.SelectionStart = 0
        Clipboard.SetText(TextBox60.Text)
        flashCopied()
    End Sub
    ''' <summary>
    ''' Because of On Error Resume Next, the spoken line below still runs if the browser cannot be
    ''' started.
    ''' </summary>
    Private Sub LinkzalraLin_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkzalraLin.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.demovendor.example")
        Form1.speak("My website, demo vendor dot example")
    End Sub
    ''' <summary>
    ''' Entering the button with the pointer is enough to hide the form; no click is needed.
    ''' </summary>
    Private Sub btnHide_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHide.MouseEnter
        swipe()
    End Sub
    ''' <summary>
    ''' Runs in order: a single space goes to Form1.speak, the swish plays only when Form1.swVoice
    ''' is exactly "on", then the form hides. Background play mode returns at once, so Hide does not
    ''' wait for the sound to end.
    ''' </summary>
    Private Sub swipe()
        Form1.speak(" ")
        If Form1.swVoice = "on" Then My.Computer.Audio.Play(My.Resources.Swish, AudioPlayMode.Background)
        Me.Hide()
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Form1.speak("please note the website textboxes below must be simple. that is, no WWW and all that extra junk is allowed. left click to copy to clipboard. right click to launch to the website. ")
    End Sub
    ''' <summary>
    ''' The test uses Or, so if either TextBox5 or TextBox33 is masked, the click unmasks
    ''' everything. Only when neither is masked does it mask. Only the existence of AsterisksOn.txt
    ''' records the state; its content is never read here.
    ''' </summary>
    Private Sub lblStar3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblStar3.Click 'replacing textbox.text with asterisks and vice versa.
        On Error Resume Next
        If TextBox5.PasswordChar = "*" Or TextBox33.PasswordChar = "*" Then
            unhideCommonData()
            unhidePWs()
            ' The existence check keeps Delete from being called on a file that is already gone.
            If System.IO.File.Exists(Form1.DocumentsPath & "\StartPDM\AsterisksOn.txt") Then System.IO.File.Delete(Form1.DocumentsPath & "\StartPDM\AsterisksOn.txt")
        Else
            hideCommonData()
            hidePWs()
            ' If the marker already exists it is left as it is, so repeated masking never rewrites
            ' it. If the StartPDM folder is missing, CreateText fails, SW stays Nothing and the
            ' writes are skipped by On Error. The boxes are then masked on screen but no marker is
            ' saved.
            If Not System.IO.File.Exists(Form1.DocumentsPath & "\StartPDM\AsterisksOn.txt") Then
                Dim SW As System.IO.StreamWriter
                SW = System.IO.File.CreateText(Form1.DocumentsPath & "\StartPDM\AsterisksOn.txt")
                SW.WriteLine("Asterisks On")
                SW.Flush()
                ' Close releases the file handle so the marker can later be deleted by the unmask
                ' branch.
                SW.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts the spoken tutorial. The text itself tells the user not to move the pointer or click
    ''' during it.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Form1.speak(" please sit back and listen to this short tutorial in it's entirety. do not move the mouse pointer or click on anything, as the tutorial may stop. Oh boy! here is where you  can keep all your very personal data in one place. what a concept. Don't worry, everything is saved to your hard drive using very advanced encryption technology. I used to teach encryption techniques as a math professor at a major university in new england. Just having the ability to see all your very personal data in one neat place is worth the price of admission. you can click any data entry to copy that data entry to your windows clipboard. you can then paste that data entry to any area in any window that accepts the paste function.  now click on the 2 asterisks tom my left, 3 times slowly. then click on the white question mark, the blue question mark, and finally the brown link to the right with the words, important, encryption. you can quickly hide this window at any time by swiping with your mouse the words, swipe to hide, at the lower right hand side of the window.")

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached to an event by AddHandler.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.speak("click the image below to show/hide the 2 small icons at the bottom of the start  image. careful,  if you hide these 2 icons, you don't get them back once you've hidden this window, unless you stop and restart this program. your personal data, of course, will be preserved.")

    End Sub
    ''' <summary>
    ''' MsgBox returns a MsgBoxResult that is stored in a DialogResult variable. OK has the value 1
    ''' in both enums, so the comparison holds when the user presses OK.
    ''' </summary>
    Private Sub lblSort1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSort1.Click
        On Error Resume Next
        Dim result As DialogResult = MsgBox("Sort Common Data.", MsgBoxStyle.OkCancel, "Sort Common Data.")
        If result = DialogResult.OK Then
            ' Sorting happens in frmDGV. As the spoken line says, the new order is not kept until
            ' the user saves all data.
            frmDGV.sort1()
            ' Blocks the UI thread for one second before the spoken confirmation, so the form does
            ' not respond during that time.
            System.Threading.Thread.Sleep(1000)
            Form1.speak("Common data now sorted. To save your sorted order, click save all data to the right.")
        End If
    End Sub
    Private Sub lblSort2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSort2.Click
        On Error Resume Next
        Dim result As DialogResult = MsgBox("Sort Websites/UserIDs/Password combinations.", MsgBoxStyle.OkCancel, "Sort Websites/UserIDs/Password combinations.")
        If result = DialogResult.OK Then
            ' Same confirm, sort, pause and speak sequence as lblSort1, using frmDGV.sort2.
            frmDGV.sort2()
            System.Threading.Thread.Sleep(1000)
            Form1.speak("Websites, user ID's, and password combinations now sorted. To save your sorted order, click save all data to the right.")
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other copy handlers, this one leaves the caret where it is; any mouse button
    ''' copies a non-empty box.
    ''' </summary>
    Private Sub TextBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown
        On Error Resume Next
        If (TextBox1.Text = "") Then Exit Sub
        Clipboard.SetText(TextBox1.Text)
        flashCopied()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In "bar" mode (frmSplashScreen.swMode) the user is told why and nothing is moved or
        ' shown.
        If frmSplashScreen.swMode = "bar" Then
            Form1.speak("can not show start image while in bar mode")
            Exit Sub
        Else
            ' Places Form1 60 pixels left of this form at the same top edge. For example, with
            ' this form at Left 500, Top 200, Form1 goes to 440, 200.
            Form1.Left = Me.Left - 60
            Form1.Top = Me.Top
            Form1.Show()
            Form1.BringToFront()
            ' The note is spoken each time until cntStartImageNote holds 1. After that it stays quiet
            ' for the life of this form instance, because hiding the form does not reset the field.
            If cntStartImageNote <> 1 Then
                Form1.speak("start image now showing in upper left corner of this window")
                cntStartImageNote = 1
            Else

            End If 'end of popup speak once
            ' Form1 was brought to the front, so focus is handed back to this form afterwards.
            Me.Focus()
        End If
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Form1.speak("this is your common data column. here you can keep any text data you like, for example, your full name, your address, credit card numbers, and so forth. Save any common data you may want. Then when you click on any data entry, that data entry get's copyed to your clipboard and you can then paste that data entry to any area in any window that accepts the paste function. all data, of course, is encrypted when written to your hard drive using advanced encryption techniques. now, click on the blue question mark to the right.")
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Form1.speak("the website, user ID and password columns go together. after entering your text data, always remember to click on the save all data button on the right. you may also want to click the word sort, at the top of the green website column. this will sort all your website, user ID, password combinations. As usual, you can left click any entry in any of the 3 columns to copy that text entry to the clipboard for quick paste. now, the website column is unique in this way. when you  right click an entry in the website column, you will launch to that website. once at that website , and let's say you have an account there, you now have your user id and password available to you for quick recall, and, or, copy and paste, as needed. that's the idea. compare that with letting a third party company, and most of them now do this,  save all your sensitive personal data, including your user id's and passwords, on their company servers for safe keeping. Warning, danger, danger. do you really want to do this? now click on the words, important, encryption, in brown to the right.")
    End Sub
    ''' <summary>
    ''' On Error Resume Next means a missing printer or failed print ends the handler silently.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        On Error Resume Next
        ' Form1 is raised and focus returned to this form before the capture.
        Form1.BringToFront()
        Me.Focus()
        ' Margins on PageSettings are in hundredths of an inch, so 1 is one hundredth of an inch
        ' at the left and top.
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 1
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 1 'both work, but still show paper with the pages sort of on it.
        ' FullWindow prints the whole window, title bar included, as a single image of this form.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow) 'this works and just prints the screen!
    End Sub
    ''' <summary>
    ''' Opens MyData1.txt with the program the shell links to .txt files. There is no error handling
    ''' here, so a missing file raises to the caller; Label8_MouseUp swallows it through On Error
    ''' Resume Next.
    ''' </summary>
    Public Sub openEmailFile()
        System.Diagnostics.Process.Start(Form1.DocumentsPath & "\StartPDM\MyData1.txt")
    End Sub
    ''' <summary>
    ''' Acts on MouseUp, not MouseDown. The left button only speaks; the right button speaks, opens
    ''' the data file and hides this form. Other buttons do nothing.
    ''' </summary>
    Private Sub Label8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Form1.speak("all the very important personal and sensitive data on this page is encrypted using advanced encryption techniques, before it is written to your hard drive, that's your hard drive, only. It is not stored on a server somewhere owned by another company, like many other companies that manage your personal data and user id and password data. That's a major difference in personal data management philosophy. That makes this program special, unique, and secure. don't you think? now, right click this brown link, important, encryption, to see your actual encrypted email address.")
            Case Windows.Forms.MouseButtons.Right
                Form1.speak("this is the actual file that contains your email address, encrypted. Wow. Let some hacker try and decode this one. I don't think so. He or she will need several years of advanced mathematics study, and about 200 years of trial and error to get maybe the first letter of your email address. If you like, close this note pad window and click on the grey, data module rectangle between the letter A, and the letter B, to get the data module back.")
                openEmailFile()
                ' Hide keeps this form and its entries in memory. Showing it again brings back the
                ' same values and the same cntStartImageNote state.
                Me.Hide()
        End Select
    End Sub

    '************************  the following disables all and I mean all textboxes on this form, as a matter of personal data security **********************
    Public Sub DisableEntries()
        ' Each box is disabled and given lblGrey's back colour, so changing lblGrey's colour
        ' changes the disabled look. Nothing in this file enables them again. TextBox1, TextBox5
        ' and TextBox33, used elsewhere in this file, are not in the list, so a box is covered
        ' only if it is named here.
        TextBox40.Enabled = False
        TextBox40.BackColor = lblGrey.BackColor
        TextBox41.Enabled = False
        TextBox41.BackColor = lblGrey.BackColor
        TextBox68.Enabled = False
        TextBox68.BackColor = lblGrey.BackColor
        TextBox67.Enabled = False
        TextBox67.BackColor = lblGrey.BackColor
        TextBox66.Enabled = False
        TextBox66.BackColor = lblGrey.BackColor
        TextBox65.Enabled = False
        TextBox65.BackColor = lblGrey.BackColor
        TextBox64.Enabled = False
        TextBox64.BackColor = lblGrey.BackColor
        TextBox63.Enabled = False
        TextBox63.BackColor = lblGrey.BackColor
        TextBox88.Enabled = False
        TextBox88.BackColor = lblGrey.BackColor
        TextBox87.Enabled = False
        TextBox87.BackColor = lblGrey.BackColor
        TextBox84.Enabled = False
        TextBox84.BackColor = lblGrey.BackColor
        TextBox86.Enabled = False
        TextBox86.BackColor = lblGrey.BackColor
        TextBox92.Enabled = False
        TextBox92.BackColor = lblGrey.BackColor
        TextBox93.Enabled = False
        TextBox93.BackColor = lblGrey.BackColor
        TextBox94.Enabled = False
        TextBox94.BackColor = lblGrey.BackColor
        TextBox95.Enabled = False
        TextBox95.BackColor = lblGrey.BackColor
        TextBox96.Enabled = False
        TextBox96.BackColor = lblGrey.BackColor
        TextBox103.Enabled = False
        TextBox103.BackColor = lblGrey.BackColor
        TextBox104.Enabled = False
        TextBox104.BackColor = lblGrey.BackColor
        TextBox105.Enabled = False
        TextBox105.BackColor = lblGrey.BackColor
        TextBox106.Enabled = False
        TextBox106.BackColor = lblGrey.BackColor
        TextBox27.Enabled = False
        TextBox27.BackColor = lblGrey.BackColor
        TextBox30.Enabled = False
        TextBox30.BackColor = lblGrey.BackColor
        TextBox44.Enabled = False
        TextBox44.BackColor = lblGrey.BackColor
        TextBox47.Enabled = False
        TextBox47.BackColor = lblGrey.BackColor
        TextBox50.Enabled = False
        TextBox50.BackColor = lblGrey.BackColor
        TextBox53.Enabled = False
        TextBox53.BackColor = lblGrey.BackColor
        TextBox56.Enabled = False
        TextBox56.BackColor = lblGrey.BackColor
        TextBox59.Enabled = False
        TextBox59.BackColor = lblGrey.BackColor
        TextBox62.Enabled = False
        TextBox62.BackColor = lblGrey.BackColor
        TextBox83.Enabled = False
        TextBox83.BackColor = lblGrey.BackColor
        TextBox80.Enabled = False
        TextBox80.BackColor = lblGrey.BackColor
        TextBox77.Enabled = False
        TextBox77.BackColor = lblGrey.BackColor
        TextBox74.Enabled = False
        TextBox74.BackColor = lblGrey.BackColor
        TextBox71.Enabled = False
        TextBox71.BackColor = lblGrey.BackColor
        TextBox91.Enabled = False
        TextBox91.BackColor = lblGrey.BackColor
        TextBox102.Enabled = False
        TextBox102.BackColor = lblGrey.BackColor
        TextBox118.Enabled = False
        TextBox118.BackColor = lblGrey.BackColor
        TextBox115.Enabled = False
        TextBox115.BackColor = lblGrey.BackColor
        TextBox112.Enabled = False
        TextBox112.BackColor = lblGrey.BackColor
        TextBox109.Enabled = False
        TextBox109.BackColor = lblGrey.BackColor
        TextBox99.Enabled = False
        TextBox99.BackColor = lblGrey.BackColor

        ' Second group of boxes, split from the first by a blank line. Each gets the same two
        ' steps.
        TextBox28.Enabled = False
        TextBox28.BackColor = lblGrey.BackColor
        TextBox31.Enabled = False
        TextBox31.BackColor = lblGrey.BackColor
        TextBox43.Enabled = False
        TextBox43.BackColor = lblGrey.BackColor
        TextBox46.Enabled = False
        TextBox46.BackColor = lblGrey.BackColor
        TextBox49.Enabled = False
        TextBox49.BackColor = lblGrey.BackColor
        TextBox52.Enabled = False
        TextBox52.BackColor = lblGrey.BackColor
        TextBox55.Enabled = False
        TextBox55.BackColor = lblGrey.BackColor
        TextBox58.Enabled = False
        TextBox58.BackColor = lblGrey.BackColor
        TextBox61.Enabled = False
        TextBox61.BackColor = lblGrey.BackColor
        TextBox82.Enabled = False
        TextBox82.BackColor = lblGrey.BackColor
        TextBox79.Enabled = False
        TextBox79.BackColor = lblGrey.BackColor
        TextBox76.Enabled = False
        TextBox76.BackColor = lblGrey.BackColor
        TextBox73.Enabled = False
        TextBox73.BackColor = lblGrey.BackColor
        TextBox70.Enabled = False
        TextBox70.BackColor = lblGrey.BackColor
        TextBox90.Enabled = False
        TextBox90.BackColor = lblGrey.BackColor
        TextBox117.Enabled = False
        TextBox117.BackColor = lblGrey.BackColor
        TextBox114.Enabled = False
        TextBox114.BackColor = lblGrey.BackColor
        TextBox111.Enabled = False
        TextBox111.BackColor = lblGrey.BackColor
        TextBox108.Enabled = False
        TextBox108.BackColor = lblGrey.BackColor
        TextBox101.Enabled = False
        TextBox101.BackColor = lblGrey.BackColor
        TextBox98.Enabled = False
        TextBox98.BackColor = lblGrey.BackColor

        ' Third and last group, handled the same way. A box added to the form must also be added
        ' to one of these groups to be disabled.
        TextBox29.Enabled = False
        TextBox29.BackColor = lblGrey.BackColor
        TextBox32.Enabled = False
        TextBox32.BackColor = lblGrey.BackColor
        TextBox42.Enabled = False
        TextBox42.BackColor = lblGrey.BackColor
        TextBox45.Enabled = False
        TextBox45.BackColor = lblGrey.BackColor
        TextBox48.Enabled = False
        TextBox48.BackColor = lblGrey.BackColor
        TextBox51.Enabled = False
        TextBox51.BackColor = lblGrey.BackColor
        TextBox54.Enabled = False
        TextBox54.BackColor = lblGrey.BackColor
        TextBox57.Enabled = False
        TextBox57.BackColor = lblGrey.BackColor
        TextBox60.Enabled = False
        TextBox60.BackColor = lblGrey.BackColor
        TextBox81.Enabled = False
        TextBox81.BackColor = lblGrey.BackColor
        TextBox78.Enabled = False
        TextBox78.BackColor = lblGrey.BackColor
        TextBox75.Enabled = False
        TextBox75.BackColor = lblGrey.BackColor
        TextBox72.Enabled = False
        TextBox72.BackColor = lblGrey.BackColor
        TextBox69.Enabled = False
        TextBox69.BackColor = lblGrey.BackColor
        TextBox89.Enabled = False
        TextBox89.BackColor = lblGrey.BackColor
        TextBox116.Enabled = False
        TextBox116.BackColor = lblGrey.BackColor
        TextBox113.Enabled = False
        TextBox113.BackColor = lblGrey.BackColor
        TextBox110.Enabled = False
        TextBox110.BackColor = lblGrey.BackColor
        TextBox107.Enabled = False
        TextBox107.BackColor = lblGrey.BackColor
        TextBox100.Enabled = False
        TextBox100.BackColor = lblGrey.BackColor
        TextBox97.Enabled = False
        TextBox97.BackColor = lblGrey.BackColor
    End Sub
End Class
