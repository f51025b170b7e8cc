Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "private subs"
    ''' <summary>
    ''' Masks the shared account fields. unhideCommonData must name exactly the same boxes, or a box
    ''' added here stays masked after a reveal.
    ''' </summary>
    Public Sub hideCommonData()
        ' Assigning the one-letter string "*" to this Char property depends on an implicit
        ' String-to-Char conversion, which compiles only while Option Strict is off; "*"c is the
        ' literal that also compiles under Option Strict On. TextBox33 matters beyond this list:
        ' lblStar3_Click reads its PasswordChar, together with TextBox5's, to decide whether the
        ' next click masks or reveals. It must therefore stay both here and in unhideCommonData.
        TextBox33.PasswordChar = "*"
        TextBox34.PasswordChar = "*"
        TextBox35.PasswordChar = "*"
        TextBox36.PasswordChar = "*"
        TextBox37.PasswordChar = "*"
        TextBox38.PasswordChar = "*"
        TextBox39.PasswordChar = "*"
        ' TextBox40 and TextBox41 are also turned off by DisableEntries. Masking and disabling are
        ' separate states, so a box can be masked, disabled, both or neither, and calling one
        ' method never undoes the other.
        TextBox40.PasswordChar = "*"
        TextBox41.PasswordChar = "*"

        ' These boxes are listed in descending order. Each assignment stands alone, so the order
        ' of the lines has no effect.
        TextBox68.PasswordChar = "*"
        TextBox67.PasswordChar = "*"
        TextBox66.PasswordChar = "*"
        TextBox65.PasswordChar = "*"
        TextBox64.PasswordChar = "*"
        TextBox63.PasswordChar = "*"

        ' PasswordChar only draws a mask on a single-line TextBox, and UseSystemPasswordChar set
        ' to True replaces this character. If any of these boxes is switched to Multiline in the
        ' designer, its text stays readable after this method runs.
        TextBox84.PasswordChar = "*"
        TextBox85.PasswordChar = "*"
        TextBox86.PasswordChar = "*"
        TextBox87.PasswordChar = "*"
        TextBox88.PasswordChar = "*"

        TextBox92.PasswordChar = "*"
        TextBox93.PasswordChar = "*"
        TextBox94.PasswordChar = "*"
        TextBox95.PasswordChar = "*"
        TextBox96.PasswordChar = "*"


        ' This is the last common data group. hideCommonData changes only how the boxes draw: it
        ' writes no file and leaves Text untouched, so lblStar3_Click creates the AsterisksOn
        ' marker file itself.
        TextBox103.PasswordChar = "*"
        TextBox104.PasswordChar = "*"
        TextBox105.PasswordChar = "*"
        TextBox106.PasswordChar = "*"
    End Sub
    ''' <summary>
    ''' Reverses hideCommonData box for box. Keep both lists identical when a field is added or
    ''' removed.
    ''' </summary>
    Public Sub unhideCommonData()
        ' lblStar3_Click calls this together with unhidePWs and then deletes the marker file. A
        ' box left out of either reveal list stays drawn as asterisks with the marker already
        ' gone. Because that handler tests only TextBox5 and TextBox33, the next click would then
        ' mask everything again.
        TextBox33.PasswordChar = ""
        TextBox34.PasswordChar = ""
        TextBox35.PasswordChar = ""
        TextBox36.PasswordChar = ""
        TextBox37.PasswordChar = ""
        TextBox38.PasswordChar = ""
        TextBox39.PasswordChar = ""
        TextBox40.PasswordChar = ""
        TextBox41.PasswordChar = ""

        ' These are the same boxes, in the same descending order, as in hideCommonData. Only
        ' membership has to match; the order of the lines does not.
        TextBox68.PasswordChar = ""
        TextBox67.PasswordChar = ""
        TextBox66.PasswordChar = ""
        TextBox65.PasswordChar = ""
        TextBox64.PasswordChar = ""
        TextBox63.PasswordChar = ""

        TextBox84.PasswordChar = ""
        TextBox85.PasswordChar = ""
        TextBox86.PasswordChar = ""
        TextBox87.PasswordChar = ""
        TextBox88.PasswordChar = ""

        TextBox92.PasswordChar = ""
        TextBox93.PasswordChar = ""
        TextBox94.PasswordChar = ""
        TextBox95.PasswordChar = ""
        TextBox96.PasswordChar = ""

        TextBox103.PasswordChar = ""
        TextBox104.PasswordChar = ""
        TextBox105.PasswordChar = ""
        TextBox106.PasswordChar = ""
    End Sub
    ''' <summary>
    ''' Masks the password boxes. This list is kept apart from hideCommonData, so a box belongs to
    ''' one pair of methods or the other, and unhidePWs must name the same boxes as this one.
    ''' </summary>
    Public Sub hidePWs()
        ' lblStar3_Click calls hideCommonData and then this method. Each assignment touches only
        ' its own box, so swapping the two calls gives the same result.
        TextBox2.PasswordChar = "*"
        ' TextBox2a sits outside the numbered sequence of password boxes and has its own copy
        ' handler; it has to stay in both hidePWs and unhidePWs.
        TextBox2a.PasswordChar = "*"
        ' TextBox5 is the second box whose PasswordChar lblStar3_Click tests. Removing it here or
        ' from unhidePWs changes how that handler decides between masking and revealing.
        TextBox5.PasswordChar = "*"
        TextBox8.PasswordChar = "*"
        TextBox11.PasswordChar = "*"
        TextBox14.PasswordChar = "*"
        TextBox17.PasswordChar = "*"
        TextBox20.PasswordChar = "*"
        TextBox23.PasswordChar = "*"
        TextBox26.PasswordChar = "*"
        ' In the ascending groups the password box is two above the site box. For example, site
        ' TextBox30, user ID TextBox31 and password TextBox32 give 30 + 2 = 32, and the same rule
        ' produces 5, 8, …, 32.
        TextBox29.PasswordChar = "*"
        TextBox32.PasswordChar = "*"

        ' From 42 on, each group counts down, so the password is the lowest number: site 44 gives
        ' password 42, and site 47 gives password 45. That yields 42, 45, …, 60 in steps of three.
        TextBox42.PasswordChar = "*"
        TextBox45.PasswordChar = "*"
        TextBox48.PasswordChar = "*"
        TextBox51.PasswordChar = "*"
        TextBox54.PasswordChar = "*"
        TextBox57.PasswordChar = "*"
        TextBox60.PasswordChar = "*"

        ' The same two-below rule holds here. Passwords 81, 78, 75, 72 and 69 pair with sites 83,
        ' 80, 77, 74 and 71, which DisableEntries lists in its first block. The user IDs 82, 79,
        ' 76, 73 and 70 appear in its second block.
        TextBox81.PasswordChar = "*"
        TextBox78.PasswordChar = "*"
        TextBox75.PasswordChar = "*"
        TextBox72.PasswordChar = "*"
        TextBox69.PasswordChar = "*"

        ' The pairing here matches DisableEntries by position rather than by a fixed step.
        ' Password 89 goes with site 91 and user ID 90, password 116 with 118 and 117, and so on
        ' down to 97 with 99 and 98. Sites 109, 112, 115 and 118 carry the right-click launch
        ' handlers in Form2.LabelsAndButtons.
        TextBox89.PasswordChar = "*"
        TextBox116.PasswordChar = "*"
        TextBox113.PasswordChar = "*"
        TextBox110.PasswordChar = "*"
        TextBox107.PasswordChar = "*"
        TextBox100.PasswordChar = "*"
        TextBox97.PasswordChar = "*"
    End Sub
    ''' <summary>
    ''' Undoes hidePWs over the same boxes. Masking only changes how the text is drawn, never Text
    ''' itself, so revealing loses nothing.
    ''' </summary>
    Public Sub unhidePWs()
        ' unhidePWs names the same boxes as hidePWs, in the same order.
        TextBox2.PasswordChar = ""
        TextBox2a.PasswordChar = ""
        TextBox5.PasswordChar = ""
        TextBox8.PasswordChar = ""
        TextBox11.PasswordChar = ""
        TextBox14.PasswordChar = ""
        TextBox17.PasswordChar = ""
        TextBox20.PasswordChar = ""
        TextBox23.PasswordChar = ""
        TextBox26.PasswordChar = ""
        TextBox29.PasswordChar = ""
        TextBox32.PasswordChar = ""

        TextBox42.PasswordChar = ""
        TextBox45.PasswordChar = ""
        TextBox48.PasswordChar = ""
        TextBox51.PasswordChar = ""
        TextBox54.PasswordChar = ""
        TextBox57.PasswordChar = ""
        TextBox60.PasswordChar = ""

        TextBox81.PasswordChar = ""
        TextBox78.PasswordChar = ""
        TextBox75.PasswordChar = ""
        TextBox72.PasswordChar = ""
        TextBox69.PasswordChar = ""

        TextBox89.PasswordChar = ""
        TextBox116.PasswordChar = ""
        TextBox113.PasswordChar = ""
        TextBox110.PasswordChar = ""
        TextBox107.PasswordChar = ""
        TextBox100.PasswordChar = ""
        TextBox97.PasswordChar = ""
    End Sub
    ''' <summary>
    ''' Every copy handler in this form ends here, so the spoken wording is kept in one place and is
    ''' read out exactly as written. A Clipboard.SetText that failed under the handler's On Error
    ''' Resume Next leaves Err set, and then nothing is announced.
    ''' </summary>
    Private Sub flashCopied()
        ' Err is the per-thread error object of the VB runtime. Each caller's On Error Resume Next
        ' statement clears it on entry, so an error left over from an earlier press cannot silence
        ' this copy. Only a failure inside the current handler stops the announcement.
        If Err.Number <> 0 Then Exit Sub
        ' Every successful copy, from any box, speaks these same words. The listener hears that
        ' something was copied, never which box it came from.
        Form1.speak("copyed to clipboard")
    End Sub
#End Region 'private subs
#Region "text box mouseclick flash copy name"
    ''' <summary>
    ''' Handlers without a Select Case copy on any mouse button, right and middle included.
    ''' MouseDown fires on every press, so each press copies again and announces again.
    ''' </summary>
    Private Sub TextBox2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseDown
        ' Any error from the clipboard or from starting the browser is skipped and the handler
        ' carries on with the next statement, so no exception leaves this handler.
        On Error Resume Next

        ' Clipboard.SetText rejects an empty string, and an empty box has nothing to announce, so
        ' the handler stops here before touching the clipboard.
        If TextBox2.Text = "" Then Exit Sub
        ' The whole Text is copied whatever is selected; this line only puts the caret at the
        ' start of the box.
        TextBox2.SelectionStart = 0
        ' Text holds the real value even while PasswordChar masks the box, so a click on a hidden
        ' password still copies it in plain form.
        Clipboard.SetText(TextBox2.Text)
        ' flashCopied must directly follow SetText. Another statement placed between them could
        ' raise its own error or clear Err, and that would change whether this copy is announced.
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox2a copies on any button, exactly like TextBox2. Both are masked by hidePWs and
    ''' revealed by unhidePWs.
    ''' </summary>
    Private Sub TextBox2a_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox2a.MouseDown
        On Error Resume Next

        If TextBox2a.Text = "" Then Exit Sub
        TextBox2a.SelectionStart = 0
        Clipboard.SetText(TextBox2a.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox3 opens the first group: site TextBox3, user ID TextBox4, password TextBox5. Each
    ''' later group adds three, up to 30, 31 and 32. Only the site box of a group gets this Select
    ''' Case; the other two copy on any button.
    ''' </summary>
    Private Sub TextBox3_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseDown
        On Error Resume Next

        ' Only left and right presses act on a site box; a middle press matches no case and does
        ' nothing.
        Select Case e.Button
            ' MouseButtons here is the same System.Windows.Forms enum that the handlers in
            ' Form2.LabelsAndButtons spell out in full. Left is matched only when it is the single
            ' button reported for this press.
            Case MouseButtons.Left
                If TextBox3.Text = "" Then Exit Sub
                TextBox3.SelectionStart = 0
                Clipboard.SetText(TextBox3.Text)
                flashCopied()
            Case MouseButtons.Right
                ' An empty site box would start the shell on the prefix alone, so the right press
                ' stops here as well as the left one.
                If TextBox3.Text = "" Then Exit Sub
                Process.Start("www." & TextBox3.Text)
        End Select
    End Sub

    ''' <summary>
    ''' The link to the box comes from the Handles clause, not the method name. Renaming this method
    ''' or the MouseDown1 handlers changes nothing, but dropping the Handles clause stops the copy
    ''' for that box.
    ''' </summary>
    Private Sub TextBox4MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDown
        ' TextBox4 is the user ID box of the first group. It is in neither masking list, so its
        ' text always shows.
        On Error Resume Next

        If TextBox4.Text = "" Then Exit Sub
        TextBox4.SelectionStart = 0
        Clipboard.SetText(TextBox4.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox5's PasswordChar is one of the two values lblStar3_Click tests. Copying ignores that
    ''' value, so a masked TextBox5 puts the same text on the clipboard as an unmasked one.
    ''' </summary>
    Private Sub TextBox5_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseDown
        On Error Resume Next

        If TextBox5.Text = "" Then Exit Sub
        TextBox5.SelectionStart = 0
        Clipboard.SetText(TextBox5.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox6 is the site box of the second group, paired with user ID TextBox7 and password
    ''' TextBox8.
    ''' </summary>
    Private Sub TextBox6_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox6.Text = "" Then Exit Sub
                TextBox6.SelectionStart = 0
                Clipboard.SetText(TextBox6.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox6.Text = "" Then Exit Sub
                Process.Start("www." & TextBox6.Text)
        End Select
    End Sub

    Private Sub TextBox7_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseDown
        On Error Resume Next

        If TextBox7.Text = "" Then Exit Sub
        TextBox7.SelectionStart = 0
        Clipboard.SetText(TextBox7.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox8 is the password of that group, and hidePWs masks it.
    ''' </summary>
    Private Sub TextBox8_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseDown
        On Error Resume Next

        If TextBox8.Text = "" Then Exit Sub
        TextBox8.SelectionStart = 0
        Clipboard.SetText(TextBox8.Text)
        flashCopied()

    End Sub

    Private Sub TextBox9_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox9.Text = "" Then Exit Sub
                TextBox9.SelectionStart = 0
                Clipboard.SetText(TextBox9.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox9.Text = "" Then Exit Sub
                Process.Start("www." & TextBox9.Text)
        End Select
    End Sub

    Private Sub TextBox10_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseDown
        On Error Resume Next

        If TextBox10.Text = "" Then Exit Sub
        TextBox10.SelectionStart = 0
        Clipboard.SetText(TextBox10.Text)
        flashCopied()

    End Sub

    Private Sub TextBox11_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseDown
        On Error Resume Next

        If TextBox11.Text = "" Then Exit Sub
        TextBox11.SelectionStart = 0
        Clipboard.SetText(TextBox11.Text)
        flashCopied()

    End Sub

    Private Sub TextBox12_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox12.Text = "" Then Exit Sub
                TextBox12.SelectionStart = 0
                Clipboard.SetText(TextBox12.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox12.Text = "" Then Exit Sub
                Process.Start("www." & TextBox12.Text)
        End Select
    End Sub

    Private Sub TextBox13_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseDown
        On Error Resume Next

        If TextBox13.Text = "" Then Exit Sub
        TextBox13.SelectionStart = 0
        Clipboard.SetText(TextBox13.Text)
        flashCopied()

    End Sub

    Private Sub TextBox14_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseDown
        On Error Resume Next

        If TextBox14.Text = "" Then Exit Sub
        TextBox14.SelectionStart = 0
        Clipboard.SetText(TextBox14.Text)
        flashCopied()

    End Sub

    Private Sub TextBox15_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox15.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox15.Text = "" Then Exit Sub
                TextBox15.SelectionStart = 0
                Clipboard.SetText(TextBox15.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox15.Text = "" Then Exit Sub
                Process.Start("www." & TextBox15.Text)
        End Select
    End Sub

    Private Sub TextBox16_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox16.MouseDown
        On Error Resume Next

        If TextBox16.Text = "" Then Exit Sub
        TextBox16.SelectionStart = 0
        Clipboard.SetText(TextBox16.Text)
        flashCopied()

    End Sub

    Private Sub TextBox17_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseDown
        On Error Resume Next

        If TextBox17.Text = "" Then Exit Sub
        TextBox17.SelectionStart = 0
        Clipboard.SetText(TextBox17.Text)
        flashCopied()

    End Sub

    Private Sub TextBox18_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox18.Text = "" Then Exit Sub
                TextBox18.SelectionStart = 0
                Clipboard.SetText(TextBox18.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox18.Text = "" Then Exit Sub
                Process.Start("www." & TextBox18.Text)
        End Select
    End Sub

    Private Sub TextBox19_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseDown
        On Error Resume Next

        If TextBox19.Text = "" Then Exit Sub
        TextBox19.SelectionStart = 0
        Clipboard.SetText(TextBox19.Text)
        flashCopied()

    End Sub

    Private Sub TextBox20_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseDown
        On Error Resume Next

        If TextBox20.Text = "" Then Exit Sub
        TextBox20.SelectionStart = 0
        Clipboard.SetText(TextBox20.Text)
        flashCopied()

    End Sub

    Private Sub TextBox21_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox21.Text = "" Then Exit Sub
                TextBox21.SelectionStart = 0
                Clipboard.SetText(TextBox21.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox21.Text = "" Then Exit Sub
                Process.Start("www." & TextBox21.Text)
        End Select
    End Sub

    Private Sub TextBox22_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox22.MouseDown
        On Error Resume Next

        If TextBox22.Text = "" Then Exit Sub
        TextBox22.SelectionStart = 0
        Clipboard.SetText(TextBox22.Text)
        flashCopied()

    End Sub

    Private Sub TextBox23_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox23.MouseDown
        On Error Resume Next

        If TextBox23.Text = "" Then Exit Sub
        TextBox23.SelectionStart = 0
        Clipboard.SetText(TextBox23.Text)
        flashCopied()

    End Sub

    Private Sub TextBox24_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox24.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox24.Text = "" Then Exit Sub
                TextBox24.SelectionStart = 0
                Clipboard.SetText(TextBox24.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox24.Text = "" Then Exit Sub
                Process.Start("www." & TextBox24.Text)
        End Select
    End Sub

    Private Sub TextBox25_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox25.MouseDown
        On Error Resume Next

        If TextBox25.Text = "" Then Exit Sub
        TextBox25.SelectionStart = 0
        Clipboard.SetText(TextBox25.Text)
        flashCopied()

    End Sub

    Private Sub TextBox26_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox26.MouseDown
        On Error Resume Next

        If TextBox26.Text = "" Then Exit Sub
        TextBox26.SelectionStart = 0
        Clipboard.SetText(TextBox26.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox27 and TextBox30 are the first site boxes that DisableEntries turns off. A disabled
    ''' control receives no mouse input, so after that call neither copying nor launching happens
    ''' from these boxes until they are enabled again.
    ''' </summary>
    Private Sub TextBox27_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox27.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox27.Text = "" Then Exit Sub
                TextBox27.SelectionStart = 0
                Clipboard.SetText(TextBox27.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox27.Text = "" Then Exit Sub
                Process.Start("www." & TextBox27.Text)
        End Select
    End Sub

    Private Sub TextBox28_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox28.MouseDown
        On Error Resume Next

        If TextBox28.Text = "" Then Exit Sub
        TextBox28.SelectionStart = 0
        Clipboard.SetText(TextBox28.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox29 is masked by hidePWs and is also the first box in the third block of
    ''' DisableEntries. Both states can apply to it at the same time.
    ''' </summary>
    Private Sub TextBox29_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox29.MouseDown
        On Error Resume Next

        If TextBox29.Text = "" Then Exit Sub
        TextBox29.SelectionStart = 0
        Clipboard.SetText(TextBox29.Text)
        flashCopied()

    End Sub

    Private Sub TextBox30_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox30.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox30.Text = "" Then Exit Sub
                TextBox30.SelectionStart = 0
                Clipboard.SetText(TextBox30.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox30.Text = "" Then Exit Sub
                Process.Start("www." & TextBox30.Text)
        End Select
    End Sub

    Private Sub TextBox31_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox31.MouseDown
        On Error Resume Next

        If TextBox31.Text = "" Then Exit Sub
        TextBox31.SelectionStart = 0
        Clipboard.SetText(TextBox31.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox32 closes the ascending groups. The next boxes, 33 to 41, are masked by
    ''' hideCommonData rather than hidePWs.
    ''' </summary>
    Private Sub TextBox32_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox32.MouseDown
        On Error Resume Next

        If TextBox32.Text = "" Then Exit Sub
        TextBox32.SelectionStart = 0
        Clipboard.SetText(TextBox32.Text)
        flashCopied()

    End Sub
    ''' <summary>
    ''' TextBox33 to TextBox41 are masked by hideCommonData rather than hidePWs, but they copy the
    ''' same way as the password boxes.
    ''' </summary>
    Private Sub TextBox33_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox33.MouseDown
        On Error Resume Next

        If TextBox33.Text = "" Then Exit Sub
        TextBox33.SelectionStart = 0
        Clipboard.SetText(TextBox33.Text)
        flashCopied()

    End Sub
    ''' <summary>
    ''' TextBox34 through TextBox41 repeat TextBox33's behaviour: any button copies a non-empty box
    ''' and announces it.
    ''' </summary>
    Private Sub TextBox34_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox34.MouseDown
        On Error Resume Next

        If TextBox34.Text = "" Then Exit Sub
        TextBox34.SelectionStart = 0
        Clipboard.SetText(TextBox34.Text)
        flashCopied()

    End Sub

    Private Sub TextBox35_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox35.MouseDown
        On Error Resume Next

        If TextBox35.Text = "" Then Exit Sub
        TextBox35.SelectionStart = 0
        Clipboard.SetText(TextBox35.Text)
        flashCopied()

    End Sub

    Private Sub TextBox36_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox36.MouseDown
        On Error Resume Next

        If TextBox36.Text = "" Then Exit Sub
        TextBox36.SelectionStart = 0
        Clipboard.SetText(TextBox36.Text)
        flashCopied()

    End Sub

    Private Sub TextBox37_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox37.MouseDown
        On Error Resume Next

        If TextBox37.Text = "" Then Exit Sub
        TextBox37.SelectionStart = 0
        Clipboard.SetText(TextBox37.Text)
        flashCopied()

    End Sub

    Private Sub TextBox38_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox38.MouseDown
        On Error Resume Next

        If TextBox38.Text = "" Then Exit Sub
        TextBox38.SelectionStart = 0
        Clipboard.SetText(TextBox38.Text)
        flashCopied()

    End Sub

    Private Sub TextBox39_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox39.MouseDown
        On Error Resume Next

        If TextBox39.Text = "" Then Exit Sub
        TextBox39.SelectionStart = 0
        Clipboard.SetText(TextBox39.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' Of TextBox33 to TextBox41, only TextBox40 and TextBox41 are locked by DisableEntries. After
    ''' that call, presses on these two raise no MouseDown, while the other seven still copy.
    ''' </summary>
    Private Sub TextBox40_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox40.MouseDown
        On Error Resume Next

        If TextBox40.Text = "" Then Exit Sub
        TextBox40.SelectionStart = 0
        Clipboard.SetText(TextBox40.Text)
        flashCopied()

    End Sub

    Private Sub TextBox41_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox41.MouseDown
        On Error Resume Next

        If TextBox41.Text = "" Then Exit Sub
        TextBox41.SelectionStart = 0
        Clipboard.SetText(TextBox41.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' From here the numbers in a group count down: 44 is the site box, then 43, then 42. Of these,
    ''' 42 is the one hidePWs masks.
    ''' </summary>
    Private Sub TextBox44_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox44.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox44.Text = "" Then Exit Sub
                TextBox44.SelectionStart = 0
                Clipboard.SetText(TextBox44.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox44.Text = "" Then Exit Sub
                Process.Start("www." & TextBox44.Text)
        End Select
    End Sub

    ''' <summary>
    ''' TextBox43 is the user ID of the group whose site is TextBox44. It is not masked, and
    ''' DisableEntries locks it in its second block.
    ''' </summary>
    Private Sub TextBox43_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox43.MouseDown
        On Error Resume Next

        If TextBox43.Text = "" Then Exit Sub
        TextBox43.SelectionStart = 0
        Clipboard.SetText(TextBox43.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox42 is masked by hidePWs. Even so, this handler copies its real text.
    ''' </summary>
    Private Sub TextBox42_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox42.MouseDown
        On Error Resume Next

        If TextBox42.Text = "" Then Exit Sub
        TextBox42.SelectionStart = 0
        Clipboard.SetText(TextBox42.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox47 heads the next descending group, with user ID 46 and password 45, so each password
    ''' here is two below its site box.
    ''' </summary>
    Private Sub TextBox47_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox47.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox47.Text = "" Then Exit Sub
                TextBox47.SelectionStart = 0
                Clipboard.SetText(TextBox47.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox47.Text = "" Then Exit Sub
                Process.Start("www." & TextBox47.Text)
        End Select
    End Sub

    Private Sub TextBox46_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox46.MouseDown
        On Error Resume Next

        If TextBox46.Text = "" Then Exit Sub
        TextBox46.SelectionStart = 0
        Clipboard.SetText(TextBox46.Text)
        flashCopied()

    End Sub

    Private Sub TextBox45_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox45.MouseDown
        On Error Resume Next

        If TextBox45.Text = "" Then Exit Sub
        TextBox45.SelectionStart = 0
        Clipboard.SetText(TextBox45.Text)
        flashCopied()

    End Sub

    ''' <summary>
    ''' TextBox50 is a site box. By the two-below rule its password is TextBox48, which hidePWs
    ''' masks, and DisableEntries locks this site box in its first block.
    ''' </summary>
    Private Sub TextBox50_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox50.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case MouseButtons.Left
                If TextBox50.Text = "" Then Exit Sub
                TextBox50.SelectionStart = 0
                Clipboard.SetText(TextBox50.Text)
                flashCopied()
            Case MouseButtons.Right
                If TextBox50.Text = "" Then Exit Sub
                Process.Start("www." & TextBox50.Text)
        End Select
    End Sub

    ''' <summary>
    ''' TextBox49 is the user ID paired with site TextBox50. It is in neither masking list, and
    ''' DisableEntries locks it in its second block.
    ''' </summary>
    Private Sub TextBox49_MouseDown1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox49.MouseDown
        On Error Resume Next

        If TextBox49.Text = "" Then Exit Sub
        TextBox49.SelectionStart = 0
        Clipboard.SetText(TextBox49.Text)
        flashCopied()

    End Sub

#End Region 'text box mouseclick flash copy name

End Class
