Imports System
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.Win32

Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The copy happens on MouseDown with any mouse button (left, right or middle) because this
    ''' handler never looks at e.Button. Each handler is wired through its Handles clause to exactly
    ''' one TextBox; the "1" at the end of the method name plays no part in that wiring.
    ''' </summary>
    Private Sub TextBox48_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox48.MouseDown

        ' On Error Resume Next swallows any runtime error and carries on with the next statement.
        ' For example, if another program is holding the clipboard, SetText fails without an error
        ' reaching the user.
        On Error Resume Next

        ' The empty check comes first because Clipboard.SetText throws on an empty string. It also
        ' keeps flashCopied from running for a blank field.
        If TextBox48.Text = "" Then
            ' Exiting here leaves the clipboard as it was before the press, and the caret is not
            ' moved for a blank field.
            Exit Sub
        End If


        ' This moves the caret to the start without selecting anything. The clipboard always
        ' receives the whole Text, whatever part the user had selected.
        TextBox48.SelectionStart = 0
        ' Copying happens on the press, before the button is released, so the text reaches the
        ' clipboard even if the pointer then leaves the field.
        Clipboard.SetText(TextBox48.Text)
        ' Under On Error Resume Next this call is reached even when SetText raised an error, so
        ' flashCopied runs after each press on a non-empty field whether or not the clipboard
        ' changed.
        flashCopied()

    End Sub

    ''' <summary>
    ''' This is a website field: the left button copies the text and the right button opens it in
    ''' the browser. A field that is not named in some Handles clause gets neither behavior.
    ''' </summary>
    Private Sub TextBox53_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox53.MouseDown

        ' An error in either branch below, such as a failed clipboard write or a Process.Start
        ' that cannot open its string, is dropped here and execution moves on, so the user sees no
        ' message.
        On Error Resume Next
        ' Only the left and right buttons act here. A middle or extra button falls through the
        ' Select Case and does nothing.
        Select Case e.Button
            ' Left is the copy path. It matches the copy-only handlers step for step, so a left
            ' press here does what any press does on TextBox48.
            Case Windows.Forms.MouseButtons.Left
                ' The empty test is repeated inside each Case rather than done once before the
                ' Select, so each button path guards itself and a middle press reaches neither
                ' test.
                If TextBox53.Text = "" Then
                    ' Exit Sub leaves the whole handler, not only this Case, so nothing placed
                    ' after End Select would run for an empty field.
                    Exit Sub
                End If

                TextBox53.SelectionStart = 0
                Clipboard.SetText(TextBox53.Text)
                flashCopied()

            ' The right button never writes to the clipboard and never calls flashCopied; it only
            ' launches.
            Case Windows.Forms.MouseButtons.Right
                If TextBox53.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox53.Text)
        End Select

    End Sub

    ''' <summary>
    ''' This is a copy-only field like TextBox48: any mouse button copies it, and an empty field is
    ''' ignored.
    ''' </summary>
    Private Sub TextBox52_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox52.MouseDown
        On Error Resume Next
        ' A field holding only spaces passes this test, since it is compared with "" exactly, and
        ' those spaces are copied as they stand.
        If TextBox52.Text = "" Then
            Exit Sub
        End If

        TextBox52.SelectionStart = 0
        ' SetText replaces whatever was on the clipboard, so the earlier content is gone after
        ' this call, even if it was not text.
        Clipboard.SetText(TextBox52.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' The body names TextBox51 directly and ignores sender, so adding another control to this
    ''' Handles clause would copy TextBox51's text when that other control is pressed.
    ''' </summary>
    Private Sub TextBox51_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox51.MouseDown
        On Error Resume Next
        ' e.Clicks is not read, so the second press of a double click copies the same text again
        ' and flashCopied runs a second time.
        If TextBox51.Text = "" Then
            Exit Sub
        End If

        TextBox51.SelectionStart = 0
        ' Line breaks in a multi-line field are copied as they are; the text is neither trimmed
        ' nor joined.
        Clipboard.SetText(TextBox51.Text)
        flashCopied()
    End Sub

    Private Sub TextBox56_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox56.MouseDown
        On Error Resume Next
        ' Any button other than Left or Right matches neither Case, so a middle press here neither
        ' copies nor launches, unlike the copy-only fields, where every button copies.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox56.Text = "" Then
                    Exit Sub
                End If

                TextBox56.SelectionStart = 0
                Clipboard.SetText(TextBox56.Text)
                flashCopied()

            ' Each right press launches again; nothing stops repeated right clicks from opening
            ' the same address several times.
            Case Windows.Forms.MouseButtons.Right
                If TextBox56.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox56.Text)
        End Select

    End Sub

    ''' <summary>
    ''' The caret move and the copy come only after the empty test, so an empty TextBox55 keeps its
    ''' caret where it was.
    ''' </summary>
    Private Sub TextBox55_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox55.MouseDown
        On Error Resume Next
        If TextBox55.Text = "" Then
            Exit Sub
        End If

        TextBox55.SelectionStart = 0
        Clipboard.SetText(TextBox55.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' This handler is tied to TextBox54 only by its Handles clause. Renaming the control means
    ''' updating that clause and every TextBox54 reference in the body, or clicks will copy the
    ''' wrong field.
    ''' </summary>
    Private Sub TextBox54_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox54.MouseDown
        On Error Resume Next
        If TextBox54.Text = "" Then
            Exit Sub
        End If

        TextBox54.SelectionStart = 0
        Clipboard.SetText(TextBox54.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' TextBox59 is a link field: left copies, right launches, and other buttons do nothing.
    ''' </summary>
    Private Sub TextBox59_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox59.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox59.Text = "" Then
                    Exit Sub
                End If

                TextBox59.SelectionStart = 0
                ' On the left path the clipboard is written before flashCopied is called, in the
                ' same order as the copy-only handlers.
                Clipboard.SetText(TextBox59.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox59.Text = "" Then
                    Exit Sub
                End If

                ' If Process.Start fails, the error trap carries on to End Select and the handler
                ' returns without any sign to the user.
                System.Diagnostics.Process.Start("www." & TextBox59.Text)
        End Select

    End Sub

    ''' <summary>
    ''' The sender and e parameters go unused, so this handler behaves the same for every button and
    ''' every click count.
    ''' </summary>
    Private Sub TextBox58_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox58.MouseDown
        On Error Resume Next
        If TextBox58.Text = "" Then
            Exit Sub
        End If

        TextBox58.SelectionStart = 0
        Clipboard.SetText(TextBox58.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Each copy-only handler owns exactly one field and shares only flashCopied with the others;
    ''' changing one handler changes nothing for the rest.
    ''' </summary>
    Private Sub TextBox57_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox57.MouseDown
        On Error Resume Next
        If TextBox57.Text = "" Then
            Exit Sub
        End If

        TextBox57.SelectionStart = 0
        Clipboard.SetText(TextBox57.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' The error trap covers every line, so an error raised inside flashCopied itself is swallowed
    ''' too.
    ''' </summary>
    Private Sub TextBox68_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox68.MouseDown
        On Error Resume Next
        If TextBox68.Text = "" Then
            Exit Sub
        End If

        TextBox68.SelectionStart = 0
        Clipboard.SetText(TextBox68.Text)
        flashCopied()
    End Sub

    Private Sub TextBox67_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox67.MouseDown
        On Error Resume Next
        ' In Visual Basic a comparison with "" is also true for Nothing, so this one test covers
        ' both an empty and an unset string.
        If TextBox67.Text = "" Then
            Exit Sub
        End If

        TextBox67.SelectionStart = 0
        ' SetText with a plain string stores the text as Unicode text, so characters outside ASCII
        ' are copied unchanged.
        Clipboard.SetText(TextBox67.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only: the same four steps as TextBox48, in the same order (trap, empty test, caret,
    ''' copy and flash).
    ''' </summary>
    Private Sub TextBox66_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox66.MouseDown
        On Error Resume Next
        If TextBox66.Text = "" Then
            Exit Sub
        End If

        TextBox66.SelectionStart = 0
        Clipboard.SetText(TextBox66.Text)
        flashCopied()
    End Sub

    Private Sub TextBox65_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox65.MouseDown
        On Error Resume Next
        If TextBox65.Text = "" Then
            Exit Sub
        End If

        TextBox65.SelectionStart = 0
        Clipboard.SetText(TextBox65.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' The caret reset comes before the copy; since SetText reads Text and not the selection,
    ''' swapping these two steps would not change what is copied.
    ''' </summary>
    Private Sub TextBox64_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox64.MouseDown
        On Error Resume Next
        If TextBox64.Text = "" Then
            Exit Sub
        End If

        TextBox64.SelectionStart = 0
        Clipboard.SetText(TextBox64.Text)
        flashCopied()
    End Sub

    Private Sub TextBox63_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox63.MouseDown
        On Error Resume Next
        If TextBox63.Text = "" Then
            Exit Sub
        End If

        TextBox63.SelectionStart = 0
        Clipboard.SetText(TextBox63.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox84; like the others, it copies on the press rather than on
    ''' Click.
    ''' </summary>
    Private Sub TextBox84_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox84.MouseDown
        On Error Resume Next
        If TextBox84.Text = "" Then
            Exit Sub
        End If

        TextBox84.SelectionStart = 0
        Clipboard.SetText(TextBox84.Text)
        flashCopied()
    End Sub

    Private Sub TextBox85_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox85.MouseDown
        On Error Resume Next
        If TextBox85.Text = "" Then
            Exit Sub
        End If

        TextBox85.SelectionStart = 0
        Clipboard.SetText(TextBox85.Text)
        flashCopied()
    End Sub

    Private Sub TextBox86_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox86.MouseDown
        On Error Resume Next
        If TextBox86.Text = "" Then
            Exit Sub
        End If

        TextBox86.SelectionStart = 0
        Clipboard.SetText(TextBox86.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' A press on a disabled control raises no MouseDown, so a disabled TextBox87 is never copied
    ''' by this handler.
    ''' </summary>
    Private Sub TextBox87_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox87.MouseDown
        On Error Resume Next
        If TextBox87.Text = "" Then
            Exit Sub
        End If

        TextBox87.SelectionStart = 0
        Clipboard.SetText(TextBox87.Text)
        flashCopied()
    End Sub

    Private Sub TextBox88_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox88.MouseDown
        On Error Resume Next
        If TextBox88.Text = "" Then
            Exit Sub
        End If

        TextBox88.SelectionStart = 0
        Clipboard.SetText(TextBox88.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox92. Its empty test and the copy read Text separately, so each
    ''' reads whatever Text holds at that moment.
    ''' </summary>
    Private Sub TextBox92_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox92.MouseDown
        On Error Resume Next
        If TextBox92.Text = "" Then
            Exit Sub
        End If

        TextBox92.SelectionStart = 0
        Clipboard.SetText(TextBox92.Text)
        flashCopied()
    End Sub

    Private Sub TextBox93_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox93.MouseDown
        On Error Resume Next
        If TextBox93.Text = "" Then
            Exit Sub
        End If

        TextBox93.SelectionStart = 0
        Clipboard.SetText(TextBox93.Text)
        flashCopied()
    End Sub

    Private Sub TextBox94_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox94.MouseDown
        On Error Resume Next
        If TextBox94.Text = "" Then
            Exit Sub
        End If

        TextBox94.SelectionStart = 0
        Clipboard.SetText(TextBox94.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox95; a right press copies here as well, because no button is
    ''' checked.
    ''' </summary>
    Private Sub TextBox95_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox95.MouseDown
        On Error Resume Next
        If TextBox95.Text = "" Then
            Exit Sub
        End If

        TextBox95.SelectionStart = 0
        Clipboard.SetText(TextBox95.Text)
        flashCopied()
    End Sub

    Private Sub TextBox96_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox96.MouseDown
        On Error Resume Next
        If TextBox96.Text = "" Then
            Exit Sub
        End If

        TextBox96.SelectionStart = 0
        Clipboard.SetText(TextBox96.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox103, following the same sequence with no button test.
    ''' </summary>
    Private Sub TextBox103_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox103.MouseDown
        On Error Resume Next
        If TextBox103.Text = "" Then
            Exit Sub
        End If

        TextBox103.SelectionStart = 0
        Clipboard.SetText(TextBox103.Text)
        flashCopied()
    End Sub

    Private Sub TextBox104_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox104.MouseDown
        On Error Resume Next
        If TextBox104.Text = "" Then
            Exit Sub
        End If

        TextBox104.SelectionStart = 0
        Clipboard.SetText(TextBox104.Text)
        flashCopied()
    End Sub

    Private Sub TextBox105_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox105.MouseDown
        On Error Resume Next
        If TextBox105.Text = "" Then
            Exit Sub
        End If

        TextBox105.SelectionStart = 0
        Clipboard.SetText(TextBox105.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox106. A field whose text is set in code rather than typed is
    ''' copied the same way.
    ''' </summary>
    Private Sub TextBox106_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox106.MouseDown
        On Error Resume Next
        If TextBox106.Text = "" Then
            Exit Sub
        End If

        TextBox106.SelectionStart = 0
        Clipboard.SetText(TextBox106.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox82; the order of handlers in this file plays no part in which
    ''' one runs.
    ''' </summary>
    Private Sub TextBox82_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox82.MouseDown
        On Error Resume Next
        If TextBox82.Text = "" Then
            Exit Sub
        End If

        TextBox82.SelectionStart = 0
        Clipboard.SetText(TextBox82.Text)
        flashCopied()
    End Sub

    Private Sub TextBox81_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox81.MouseDown
        On Error Resume Next
        If TextBox81.Text = "" Then
            Exit Sub
        End If

        TextBox81.SelectionStart = 0
        Clipboard.SetText(TextBox81.Text)
        flashCopied()
    End Sub

    Private Sub TextBox79_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox79.MouseDown
        On Error Resume Next
        If TextBox79.Text = "" Then
            Exit Sub
        End If

        TextBox79.SelectionStart = 0
        Clipboard.SetText(TextBox79.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox78; an empty field exits before flashCopied, so no flash is
    ''' shown.
    ''' </summary>
    Private Sub TextBox78_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox78.MouseDown
        On Error Resume Next
        If TextBox78.Text = "" Then
            Exit Sub
        End If

        TextBox78.SelectionStart = 0
        Clipboard.SetText(TextBox78.Text)
        flashCopied()
    End Sub

    Private Sub TextBox76_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox76.MouseDown
        On Error Resume Next
        If TextBox76.Text = "" Then
            Exit Sub
        End If

        TextBox76.SelectionStart = 0
        Clipboard.SetText(TextBox76.Text)
        flashCopied()
    End Sub

    Private Sub TextBox75_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox75.MouseDown
        On Error Resume Next
        If TextBox75.Text = "" Then
            Exit Sub
        End If

        TextBox75.SelectionStart = 0
        Clipboard.SetText(TextBox75.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox73, using the same empty test, caret reset and copy.
    ''' </summary>
    Private Sub TextBox73_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox73.MouseDown
        On Error Resume Next
        If TextBox73.Text = "" Then
            Exit Sub
        End If

        TextBox73.SelectionStart = 0
        Clipboard.SetText(TextBox73.Text)
        flashCopied()
    End Sub

    Private Sub TextBox72_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox72.MouseDown
        On Error Resume Next
        If TextBox72.Text = "" Then
            Exit Sub
        End If

        TextBox72.SelectionStart = 0
        Clipboard.SetText(TextBox72.Text)
        flashCopied()
    End Sub

    Private Sub TextBox70_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox70.MouseDown
        On Error Resume Next
        If TextBox70.Text = "" Then
            Exit Sub
        End If

        TextBox70.SelectionStart = 0
        Clipboard.SetText(TextBox70.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox69. A field holding only whitespace is still copied, because
    ''' only "" is rejected.
    ''' </summary>
    Private Sub TextBox69_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox69.MouseDown
        On Error Resume Next
        If TextBox69.Text = "" Then
            Exit Sub
        End If

        TextBox69.SelectionStart = 0
        Clipboard.SetText(TextBox69.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox89, with the same behavior for every mouse button.
    ''' </summary>
    Private Sub TextBox89_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox89.MouseDown
        On Error Resume Next
        If TextBox89.Text = "" Then
            Exit Sub
        End If

        TextBox89.SelectionStart = 0
        Clipboard.SetText(TextBox89.Text)
        flashCopied()
    End Sub

    Private Sub TextBox90_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox90.MouseDown
        On Error Resume Next
        If TextBox90.Text = "" Then
            Exit Sub
        End If

        TextBox90.SelectionStart = 0
        Clipboard.SetText(TextBox90.Text)
        flashCopied()
    End Sub

    Private Sub TextBox97_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox97.MouseDown
        On Error Resume Next
        If TextBox97.Text = "" Then
            Exit Sub
        End If

        TextBox97.SelectionStart = 0
        Clipboard.SetText(TextBox97.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox98; a failed SetText is silent here as in every handler in this
    ''' file.
    ''' </summary>
    Private Sub TextBox98_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox98.MouseDown
        On Error Resume Next
        If TextBox98.Text = "" Then
            Exit Sub
        End If

        TextBox98.SelectionStart = 0
        Clipboard.SetText(TextBox98.Text)
        flashCopied()
    End Sub

    Private Sub TextBox100_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox100.MouseDown
        On Error Resume Next
        If TextBox100.Text = "" Then
            Exit Sub
        End If

        TextBox100.SelectionStart = 0
        Clipboard.SetText(TextBox100.Text)
        flashCopied()
    End Sub

    Private Sub TextBox101_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox101.MouseDown
        On Error Resume Next
        If TextBox101.Text = "" Then
            Exit Sub
        End If

        TextBox101.SelectionStart = 0
        Clipboard.SetText(TextBox101.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox107, following the TextBox48 steps exactly.
    ''' </summary>
    Private Sub TextBox107_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox107.MouseDown
        On Error Resume Next
        If TextBox107.Text = "" Then
            Exit Sub
        End If

        TextBox107.SelectionStart = 0
        Clipboard.SetText(TextBox107.Text)
        flashCopied()
    End Sub

    Private Sub TextBox108_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox108.MouseDown
        On Error Resume Next
        If TextBox108.Text = "" Then
            Exit Sub
        End If

        TextBox108.SelectionStart = 0
        Clipboard.SetText(TextBox108.Text)
        flashCopied()
    End Sub

    Private Sub TextBox110_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox110.MouseDown
        On Error Resume Next
        If TextBox110.Text = "" Then
            Exit Sub
        End If

        TextBox110.SelectionStart = 0
        Clipboard.SetText(TextBox110.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox111; each press replaces the clipboard with this field's text.
    ''' </summary>
    Private Sub TextBox111_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox111.MouseDown
        On Error Resume Next
        If TextBox111.Text = "" Then
            Exit Sub
        End If

        TextBox111.SelectionStart = 0
        Clipboard.SetText(TextBox111.Text)
        flashCopied()
    End Sub

    Private Sub TextBox113_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox113.MouseDown
        On Error Resume Next
        If TextBox113.Text = "" Then
            Exit Sub
        End If

        TextBox113.SelectionStart = 0
        Clipboard.SetText(TextBox113.Text)
        flashCopied()
    End Sub

    Private Sub TextBox114_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox114.MouseDown
        On Error Resume Next
        If TextBox114.Text = "" Then
            Exit Sub
        End If

        TextBox114.SelectionStart = 0
        Clipboard.SetText(TextBox114.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' Copy-only handler for TextBox116, with the same empty-field exit before anything else runs.
    ''' </summary>
    Private Sub TextBox116_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox116.MouseDown
        On Error Resume Next
        If TextBox116.Text = "" Then
            Exit Sub
        End If

        TextBox116.SelectionStart = 0
        Clipboard.SetText(TextBox116.Text)
        flashCopied()
    End Sub

    ''' <summary>
    ''' This is the last copy-only handler in the file; the handlers after it are link fields with
    ''' the left/right split.
    ''' </summary>
    Private Sub TextBox117_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox117.MouseDown
        On Error Resume Next
        If TextBox117.Text = "" Then
            Exit Sub
        End If

        TextBox117.SelectionStart = 0
        Clipboard.SetText(TextBox117.Text)
        flashCopied()
    End Sub

    Private Sub TextBox62_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox62.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox62.Text = "" Then
                    Exit Sub
                End If

                TextBox62.SelectionStart = 0
                Clipboard.SetText(TextBox62.Text)
                flashCopied()

            ' The right path does its own empty check because the check in the Left case applies
            ' only to that case.
            Case Windows.Forms.MouseButtons.Right
                If TextBox62.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox62.Text)
        End Select
    End Sub

    ''' <summary>
    ''' TextBox83 follows the same left-copy, right-launch pattern as TextBox53.
    ''' </summary>
    Private Sub TextBox83_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox83.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox83.Text = "" Then
                    Exit Sub
                End If

                TextBox83.SelectionStart = 0
                Clipboard.SetText(TextBox83.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox83.Text = "" Then
                    Exit Sub
                End If

                ' The launched string is built fresh on each press from the current Text, so edits
                ' to the field take effect on the next right click.
                System.Diagnostics.Process.Start("www." & TextBox83.Text)
        End Select
    End Sub

    ''' <summary>
    ''' TextBox80 link handler; the blank line after the error trap has no effect on its behavior.
    ''' </summary>
    Private Sub TextBox80_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox80.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox80.Text = "" Then
                    Exit Sub
                End If

                TextBox80.SelectionStart = 0
                Clipboard.SetText(TextBox80.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox80.Text = "" Then
                    Exit Sub
                End If

                ' A Process.Start error is dropped by the trap at the top, and the handler then
                ' returns from End Select.
                System.Diagnostics.Process.Start("www." & TextBox80.Text)
        End Select
    End Sub

    ''' <summary>
    ''' TextBox77 link handler: copy on left, launch on right, nothing for other buttons.
    ''' </summary>
    Private Sub TextBox77_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox77.MouseDown
        On Error Resume Next

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox77.Text = "" Then
                    Exit Sub
                End If

                TextBox77.SelectionStart = 0
                Clipboard.SetText(TextBox77.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox77.Text = "" Then
                    Exit Sub
                End If

                ' As in the other link handlers, nothing is checked about the text beyond its
                ' being non-empty before it is launched.
                System.Diagnostics.Process.Start("www." & TextBox77.Text)
        End Select


    End Sub

    ''' <summary>
    ''' TextBox74 link handler, built the same way; the middle button falls through both Cases.
    ''' </summary>
    Private Sub TextBox74_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox74.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox74.Text = "" Then
                    Exit Sub
                End If

                TextBox74.SelectionStart = 0
                Clipboard.SetText(TextBox74.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox74.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox74.Text)
        End Select

    End Sub

    Private Sub TextBox71_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox71.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox71.Text = "" Then
                    Exit Sub
                End If

                TextBox71.SelectionStart = 0
                Clipboard.SetText(TextBox71.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox71.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox71.Text)
        End Select

    End Sub


    Private Sub TextBox91_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox91.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox91.Text = "" Then
                    Exit Sub
                End If

                TextBox91.SelectionStart = 0
                Clipboard.SetText(TextBox91.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox91.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox91.Text)
        End Select

    End Sub

    ''' <summary>
    ''' TextBox99 link handler, following the same left-copy and right-launch split.
    ''' </summary>
    Private Sub TextBox99_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox99.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox99.Text = "" Then
                    Exit Sub
                End If

                TextBox99.SelectionStart = 0
                Clipboard.SetText(TextBox99.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox99.Text = "" Then
                    Exit Sub
                End If

                System.Diagnostics.Process.Start("www." & TextBox99.Text)
        End Select

    End Sub

    ''' <summary>
    ''' TextBox102 link handler, the last in the file; it is wired the same way through its own
    ''' Handles clause.
    ''' </summary>
    Private Sub TextBox102_MouseDown1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox102.MouseDown
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                If TextBox102.Text = "" Then
                    Exit Sub
                End If

                TextBox102.SelectionStart = 0
                Clipboard.SetText(TextBox102.Text)
                flashCopied()

            Case Windows.Forms.MouseButtons.Right
                If TextBox102.Text = "" Then
                    Exit Sub
                End If

                ' Like the other launches, an unopenable string fails silently under the error
                ' trap at the top of the handler.
                System.Diagnostics.Process.Start("www." & TextBox102.Text)
        End Select

    End Sub

End Class
