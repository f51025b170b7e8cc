''' <summary>
''' Reorders entries held in two fixed sets of text boxes on the default Form2 instance, using
''' DataGridView1 as a sorting buffer. Each routine clears the grid and copies every non-blank entry
''' into it as a row. It then sorts ascending on column 0, blanks the whole set on Form2 and writes
''' the rows back in a fixed order. Filled entries end up packed into the first boxes of that
''' write-back order, and blank entries move to the end. sort1 handles single values; sort2 handles
''' groups of three boxes that move together, keyed on the first box. Both rely on On Error Resume
''' Next so that write-backs for row indexes with no data are passed over.
''' </summary>
Public Class frmDGV

    ''' <summary>
    ''' Sorts 29 single-value boxes. Example: if only TextBox36 holds "pear" and TextBox63 holds
    ''' "apple", the grid gets two rows and sorting gives apple then pear. After write-back,
    ''' TextBox85 reads "apple", TextBox33 reads "pear" and the other 27 boxes are blank.
    ''' </summary>
    Sub sort1()
        ' Needed for the write-back. When fewer than 29 rows were added, reading Rows(i) past the
        ' filled rows either fails, and this handler moves on to the next statement, or returns an
        ' empty value. Either way that box keeps the blank set earlier. Any other error in the
        ' routine is passed over the same way.
        On Error Resume Next
        ' Both routines share this grid, so clearing first keeps rows from an earlier call out of
        ' this sort.
        DataGridView1.Rows.Clear()

        ' The Trim test only decides whether a box is taken. The untrimmed text is what gets
        ' stored, so leading spaces stay and take part in the comparison. A box holding only
        ' spaces is dropped and ends up blank after write-back.
        If Trim(Form2.TextBox33.Text) <> "" Then
            ' Rows.Add with one value fills column 0 only. The read order here does not decide the
            ' final layout; the sort and the write-back order below decide where each value lands.
            DataGridView1.Rows.Add(Form2.TextBox33.Text)
        End If
        If Trim(Form2.TextBox36.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox36.Text)
        End If
        If Trim(Form2.TextBox39.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox39.Text)
        End If
        If Trim(Form2.TextBox68.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox68.Text)
        End If
        If Trim(Form2.TextBox65.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox65.Text)
        End If
        If Trim(Form2.TextBox34.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox34.Text)
        End If
        If Trim(Form2.TextBox37.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox37.Text)
        End If
        If Trim(Form2.TextBox40.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox40.Text)
        End If
        If Trim(Form2.TextBox67.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox67.Text)
        End If
        If Trim(Form2.TextBox64.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox64.Text)
        End If
        If Trim(Form2.TextBox35.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox35.Text)
        End If
        If Trim(Form2.TextBox38.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox38.Text)
        End If
        If Trim(Form2.TextBox41.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox41.Text)
        End If
        If Trim(Form2.TextBox66.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox66.Text)
        End If
        If Trim(Form2.TextBox63.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox63.Text)
        End If
        ' These boxes join the same pool. Every box read in this routine is also cleared and
        ' refilled below, so the sets of boxes read, cleared and written must stay identical when
        ' one is added or removed.
        If Trim(Form2.TextBox88.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox88.Text)
        End If
        If Trim(Form2.TextBox87.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox87.Text)
        End If
        If Trim(Form2.TextBox86.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox86.Text)
        End If
        If Trim(Form2.TextBox85.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox85.Text)
        End If
        If Trim(Form2.TextBox84.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox84.Text)
        End If
        If Trim(Form2.TextBox95.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox95.Text)
        End If
        If Trim(Form2.TextBox94.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox94.Text)
        End If
        If Trim(Form2.TextBox92.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox92.Text)
        End If
        If Trim(Form2.TextBox96.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox96.Text)
        End If
        If Trim(Form2.TextBox93.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox93.Text)
        End If
        If Trim(Form2.TextBox105.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox105.Text)
        End If
        If Trim(Form2.TextBox104.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox104.Text)
        End If
        If Trim(Form2.TextBox103.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox103.Text)
        End If
        If Trim(Form2.TextBox106.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox106.Text)
        End If

        ' Sorts ascending on column 0. The cell values are the strings taken from Text, so they
        ' compare as text, not as numbers: "10" comes before "9". Equal values are kept as
        ' separate rows.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' Blanking comes after the values are held in the grid and before the write-back. Boxes
        ' beyond the number of filled rows therefore end up empty rather than keeping their old
        ' text.
        Form2.TextBox33.Text = "" : Form2.TextBox36.Text = "" : Form2.TextBox39.Text = "" : Form2.TextBox68.Text = ""
        Form2.TextBox65.Text = "" : Form2.TextBox34.Text = "" : Form2.TextBox37.Text = "" : Form2.TextBox40.Text = "" : Form2.TextBox67.Text = ""
        Form2.TextBox64.Text = "" : Form2.TextBox35.Text = "" : Form2.TextBox38.Text = "" : Form2.TextBox41.Text = "" : Form2.TextBox66.Text = ""
        Form2.TextBox63.Text = "" : Form2.TextBox88.Text = "" : Form2.TextBox87.Text = "" : Form2.TextBox86.Text = "" : Form2.TextBox85.Text = ""
        Form2.TextBox84.Text = "" : Form2.TextBox95.Text = "" : Form2.TextBox94.Text = "" : Form2.TextBox92.Text = "" : Form2.TextBox96.Text = ""
        Form2.TextBox93.Text = "" : Form2.TextBox105.Text = "" : Form2.TextBox104.Text = "" : Form2.TextBox103.Text = "" : Form2.TextBox106.Text = ""


        ' The write-back order differs from the read order. The smallest value goes to TextBox85,
        ' then TextBox33 through TextBox41, then TextBox68 down to TextBox63, and so on to
        ' TextBox103 for row 28. Row indexes run from 0 to 28, matching the 29 boxes read above,
        ' so each sorted value lands in exactly one box.
        Form2.TextBox85.Text = CStr(DataGridView1.Rows(0).Cells(0).Value)
        Form2.TextBox33.Text = CStr(DataGridView1.Rows(1).Cells(0).Value)
        Form2.TextBox34.Text = CStr(DataGridView1.Rows(2).Cells(0).Value)
        Form2.TextBox35.Text = CStr(DataGridView1.Rows(3).Cells(0).Value)
        Form2.TextBox36.Text = CStr(DataGridView1.Rows(4).Cells(0).Value)
        Form2.TextBox37.Text = CStr(DataGridView1.Rows(5).Cells(0).Value)
        Form2.TextBox38.Text = CStr(DataGridView1.Rows(6).Cells(0).Value)
        Form2.TextBox39.Text = CStr(DataGridView1.Rows(7).Cells(0).Value)
        Form2.TextBox40.Text = CStr(DataGridView1.Rows(8).Cells(0).Value)
        Form2.TextBox41.Text = CStr(DataGridView1.Rows(9).Cells(0).Value)
        Form2.TextBox68.Text = CStr(DataGridView1.Rows(10).Cells(0).Value)
        Form2.TextBox67.Text = CStr(DataGridView1.Rows(11).Cells(0).Value)
        Form2.TextBox66.Text = CStr(DataGridView1.Rows(12).Cells(0).Value)
        Form2.TextBox65.Text = CStr(DataGridView1.Rows(13).Cells(0).Value)
        Form2.TextBox64.Text = CStr(DataGridView1.Rows(14).Cells(0).Value)
        Form2.TextBox63.Text = CStr(DataGridView1.Rows(15).Cells(0).Value)

        ' Rows 16 to 19 go to TextBox88, TextBox87, TextBox84 and TextBox86 in that order, so the
        ' numbering here is not a simple descending run.
        Form2.TextBox88.Text = CStr(DataGridView1.Rows(16).Cells(0).Value)
        Form2.TextBox87.Text = CStr(DataGridView1.Rows(17).Cells(0).Value)
        Form2.TextBox84.Text = CStr(DataGridView1.Rows(18).Cells(0).Value)
        Form2.TextBox86.Text = CStr(DataGridView1.Rows(19).Cells(0).Value)

        ' Rows 20 to 28 go to TextBox96 down to TextBox93, then TextBox92 and TextBox106, and
        ' finally TextBox105 to TextBox103. With fewer than 29 filled entries, these last boxes
        ' are the first to stay blank.
        Form2.TextBox96.Text = CStr(DataGridView1.Rows(20).Cells(0).Value)
        Form2.TextBox95.Text = CStr(DataGridView1.Rows(21).Cells(0).Value)
        Form2.TextBox94.Text = CStr(DataGridView1.Rows(22).Cells(0).Value)
        Form2.TextBox93.Text = CStr(DataGridView1.Rows(23).Cells(0).Value)

        Form2.TextBox92.Text = CStr(DataGridView1.Rows(24).Cells(0).Value)
        Form2.TextBox106.Text = CStr(DataGridView1.Rows(25).Cells(0).Value)

        Form2.TextBox105.Text = CStr(DataGridView1.Rows(26).Cells(0).Value)
        Form2.TextBox104.Text = CStr(DataGridView1.Rows(27).Cells(0).Value)
        Form2.TextBox103.Text = CStr(DataGridView1.Rows(28).Cells(0).Value)

    End Sub
    ''' <summary>
    ''' Sorts 29 groups of three boxes as whole records, keyed on the first box of each group. The
    ''' other two boxes ride along in columns 1 and 2 and never affect the order. Unlike sort1, rows
    ''' are written back to the groups in the same order they were read, so records are reordered
    ''' and packed within the existing layout.
    ''' </summary>
    Sub sort2()
        ' Same role as in sort1: write-backs for rows past the filled ones either fail and are
        ' skipped or read back empty, so those boxes stay blank.
        On Error Resume Next
        ' Rows left in the shared grid by sort1 would otherwise join this sort.
        DataGridView1.Rows.Clear()

        ' Only the key box is tested. A group whose key is blank is dropped even if its other two
        ' boxes hold text, and the clearing below then erases that text. A group with a key but
        ' blank companions is kept and carries empty strings.
        If Trim(Form2.TextBox3.Text) <> "" Then
            ' The three values fill columns 0 to 2 in order, so this add needs the grid to have at
            ' least three columns. The companion text is stored as it stands.
            DataGridView1.Rows.Add(Form2.TextBox3.Text, Form2.TextBox4.Text, Form2.TextBox5.Text)
        End If
        If Trim(Form2.TextBox6.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox6.Text, Form2.TextBox7.Text, Form2.TextBox8.Text)
        End If
        If Trim(Form2.TextBox9.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox9.Text, Form2.TextBox10.Text, Form2.TextBox11.Text)
        End If
        If Trim(Form2.TextBox12.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox12.Text, Form2.TextBox13.Text, Form2.TextBox14.Text)
        End If
        If Trim(Form2.TextBox15.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox15.Text, Form2.TextBox16.Text, Form2.TextBox17.Text)
        End If
        If Trim(Form2.TextBox18.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox18.Text, Form2.TextBox19.Text, Form2.TextBox20.Text)
        End If
        If Trim(Form2.TextBox21.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox21.Text, Form2.TextBox22.Text, Form2.TextBox23.Text)
        End If
        If Trim(Form2.TextBox24.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox24.Text, Form2.TextBox25.Text, Form2.TextBox26.Text)
        End If
        If Trim(Form2.TextBox27.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox27.Text, Form2.TextBox28.Text, Form2.TextBox29.Text)
        End If
        If Trim(Form2.TextBox30.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox30.Text, Form2.TextBox31.Text, Form2.TextBox32.Text)
        End If
        ' From here on, each group lists its boxes in descending numbers (key TextBox44 with
        ' TextBox43 and TextBox42). The write-back uses the same triples, so a record always
        ' returns to the boxes of one group.
        If Trim(Form2.TextBox44.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox44.Text, Form2.TextBox43.Text, Form2.TextBox42.Text)
        End If
        If Trim(Form2.TextBox47.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox47.Text, Form2.TextBox46.Text, Form2.TextBox45.Text)
        End If
        If Trim(Form2.TextBox50.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox50.Text, Form2.TextBox49.Text, Form2.TextBox48.Text)
        End If
        If Trim(Form2.TextBox53.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox53.Text, Form2.TextBox52.Text, Form2.TextBox51.Text)
        End If
        If Trim(Form2.TextBox56.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox56.Text, Form2.TextBox55.Text, Form2.TextBox54.Text)
        End If
        If Trim(Form2.TextBox59.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox59.Text, Form2.TextBox58.Text, Form2.TextBox57.Text)
        End If
        If Trim(Form2.TextBox62.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox62.Text, Form2.TextBox61.Text, Form2.TextBox60.Text)
        End If

        If Trim(Form2.TextBox83.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox83.Text, Form2.TextBox82.Text, Form2.TextBox81.Text)
        End If
        If Trim(Form2.TextBox80.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox80.Text, Form2.TextBox79.Text, Form2.TextBox78.Text)
        End If
        If Trim(Form2.TextBox77.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox77.Text, Form2.TextBox76.Text, Form2.TextBox75.Text)
        End If
        If Trim(Form2.TextBox74.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox74.Text, Form2.TextBox73.Text, Form2.TextBox72.Text)
        End If
        If Trim(Form2.TextBox71.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox71.Text, Form2.TextBox70.Text, Form2.TextBox69.Text)
        End If
        If Trim(Form2.TextBox91.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox91.Text, Form2.TextBox90.Text, Form2.TextBox89.Text)
        End If

        ' These groups do not use consecutive numbers: TextBox102 pairs with TextBox117 and
        ' TextBox116, TextBox118 with TextBox114 and TextBox113, and so on. A change to a pairing
        ' must be made in the add, the clearing and the write-back alike, or fields from different
        ' records get mixed.
        If Trim(Form2.TextBox102.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox102.Text, Form2.TextBox117.Text, Form2.TextBox116.Text)
        End If
        If Trim(Form2.TextBox118.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox118.Text, Form2.TextBox114.Text, Form2.TextBox113.Text)
        End If
        If Trim(Form2.TextBox115.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox115.Text, Form2.TextBox111.Text, Form2.TextBox110.Text)
        End If
        If Trim(Form2.TextBox112.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox112.Text, Form2.TextBox108.Text, Form2.TextBox107.Text)
        End If
        If Trim(Form2.TextBox109.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox109.Text, Form2.TextBox101.Text, Form2.TextBox100.Text)
        End If

        If Trim(Form2.TextBox99.Text) <> "" Then
            DataGridView1.Rows.Add(Form2.TextBox99.Text, Form2.TextBox98.Text, Form2.TextBox97.Text)
        End If

        ' Sorts whole rows on the key column as text, so the three cells of a record stay
        ' together. Example: keys "b" and "a" in the first two groups swap places together with
        ' their companion values.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' All 87 boxes of the 29 groups are blanked, including the companions of skipped groups,
        ' so any text beside a blank key is lost.
        Form2.TextBox3.Text = "" : Form2.TextBox4.Text = "" : Form2.TextBox5.Text = "" : Form2.TextBox6.Text = ""
        Form2.TextBox7.Text = "" : Form2.TextBox8.Text = "" : Form2.TextBox9.Text = "" : Form2.TextBox10.Text = "" : Form2.TextBox11.Text = ""
        Form2.TextBox12.Text = "" : Form2.TextBox13.Text = "" : Form2.TextBox14.Text = "" : Form2.TextBox15.Text = "" : Form2.TextBox16.Text = ""
        Form2.TextBox17.Text = "" : Form2.TextBox18.Text = "" : Form2.TextBox19.Text = "" : Form2.TextBox20.Text = "" : Form2.TextBox21.Text = ""
        Form2.TextBox22.Text = "" : Form2.TextBox23.Text = "" : Form2.TextBox24.Text = "" : Form2.TextBox25.Text = "" : Form2.TextBox26.Text = ""
        Form2.TextBox27.Text = "" : Form2.TextBox28.Text = "" : Form2.TextBox29.Text = "" : Form2.TextBox30.Text = "" : Form2.TextBox31.Text = ""
        Form2.TextBox32.Text = "" : Form2.TextBox44.Text = "" : Form2.TextBox43.Text = "" : Form2.TextBox42.Text = "" : Form2.TextBox47.Text = ""
        Form2.TextBox46.Text = "" : Form2.TextBox45.Text = "" : Form2.TextBox50.Text = "" : Form2.TextBox49.Text = "" : Form2.TextBox48.Text = ""
        Form2.TextBox53.Text = "" : Form2.TextBox52.Text = "" : Form2.TextBox51.Text = "" : Form2.TextBox56.Text = "" : Form2.TextBox55.Text = ""
        Form2.TextBox54.Text = "" : Form2.TextBox59.Text = "" : Form2.TextBox58.Text = "" : Form2.TextBox57.Text = "" : Form2.TextBox62.Text = ""
        Form2.TextBox61.Text = "" : Form2.TextBox60.Text = "" : Form2.TextBox83.Text = "" : Form2.TextBox82.Text = "" : Form2.TextBox81.Text = ""
        Form2.TextBox80.Text = "" : Form2.TextBox79.Text = "" : Form2.TextBox78.Text = "" : Form2.TextBox77.Text = "" : Form2.TextBox76.Text = ""
        Form2.TextBox75.Text = "" : Form2.TextBox74.Text = "" : Form2.TextBox73.Text = "" : Form2.TextBox72.Text = "" : Form2.TextBox71.Text = ""
        Form2.TextBox70.Text = "" : Form2.TextBox69.Text = "" : Form2.TextBox91.Text = "" : Form2.TextBox90.Text = "" : Form2.TextBox89.Text = ""
        Form2.TextBox118.Text = "" : Form2.TextBox117.Text = "" : Form2.TextBox116.Text = "" : Form2.TextBox115.Text = "" : Form2.TextBox114.Text = ""
        Form2.TextBox113.Text = "" : Form2.TextBox112.Text = "" : Form2.TextBox111.Text = "" : Form2.TextBox110.Text = "" : Form2.TextBox109.Text = ""
        Form2.TextBox108.Text = "" : Form2.TextBox107.Text = "" : Form2.TextBox102.Text = "" : Form2.TextBox101.Text = "" : Form2.TextBox100.Text = ""
        Form2.TextBox99.Text = "" : Form2.TextBox98.Text = "" : Form2.TextBox97.Text = ""

        ' Row i goes back to the i-th group in reading order. With k filled keys, the first k
        ' groups hold the sorted records and the rest stay blank. Example: key "m" in TextBox3 and
        ' key "b" in TextBox6 give TextBox3 "b" with its two companions, and TextBox6 "m" with its
        ' own.
        Form2.TextBox3.Text = CStr(DataGridView1.Rows(0).Cells(0).Value)
        Form2.TextBox4.Text = CStr(DataGridView1.Rows(0).Cells(1).Value)
        Form2.TextBox5.Text = CStr(DataGridView1.Rows(0).Cells(2).Value)
        Form2.TextBox6.Text = CStr(DataGridView1.Rows(1).Cells(0).Value)
        Form2.TextBox7.Text = CStr(DataGridView1.Rows(1).Cells(1).Value)
        Form2.TextBox8.Text = CStr(DataGridView1.Rows(1).Cells(2).Value)
        Form2.TextBox9.Text = CStr(DataGridView1.Rows(2).Cells(0).Value)
        Form2.TextBox10.Text = CStr(DataGridView1.Rows(2).Cells(1).Value)
        Form2.TextBox11.Text = CStr(DataGridView1.Rows(2).Cells(2).Value)
        Form2.TextBox12.Text = CStr(DataGridView1.Rows(3).Cells(0).Value)
        Form2.TextBox13.Text = CStr(DataGridView1.Rows(3).Cells(1).Value)
        Form2.TextBox14.Text = CStr(DataGridView1.Rows(3).Cells(2).Value)
        Form2.TextBox15.Text = CStr(DataGridView1.Rows(4).Cells(0).Value)
        Form2.TextBox16.Text = CStr(DataGridView1.Rows(4).Cells(1).Value)
        Form2.TextBox17.Text = CStr(DataGridView1.Rows(4).Cells(2).Value)
        Form2.TextBox18.Text = CStr(DataGridView1.Rows(5).Cells(0).Value)
        Form2.TextBox19.Text = CStr(DataGridView1.Rows(5).Cells(1).Value)
        Form2.TextBox20.Text = CStr(DataGridView1.Rows(5).Cells(2).Value)
        Form2.TextBox21.Text = CStr(DataGridView1.Rows(6).Cells(0).Value)
        Form2.TextBox22.Text = CStr(DataGridView1.Rows(6).Cells(1).Value)
        Form2.TextBox23.Text = CStr(DataGridView1.Rows(6).Cells(2).Value)
        Form2.TextBox24.Text = CStr(DataGridView1.Rows(7).Cells(0).Value)
        Form2.TextBox25.Text = CStr(DataGridView1.Rows(7).Cells(1).Value)
        Form2.TextBox26.Text = CStr(DataGridView1.Rows(7).Cells(2).Value)
        Form2.TextBox27.Text = CStr(DataGridView1.Rows(8).Cells(0).Value)
        Form2.TextBox28.Text = CStr(DataGridView1.Rows(8).Cells(1).Value)
        Form2.TextBox29.Text = CStr(DataGridView1.Rows(8).Cells(2).Value)
        Form2.TextBox30.Text = CStr(DataGridView1.Rows(9).Cells(0).Value)
        Form2.TextBox31.Text = CStr(DataGridView1.Rows(9).Cells(1).Value)
        Form2.TextBox32.Text = CStr(DataGridView1.Rows(9).Cells(2).Value)
        Form2.TextBox44.Text = CStr(DataGridView1.Rows(10).Cells(0).Value)
        Form2.TextBox43.Text = CStr(DataGridView1.Rows(10).Cells(1).Value)
        Form2.TextBox42.Text = CStr(DataGridView1.Rows(10).Cells(2).Value)
        Form2.TextBox47.Text = CStr(DataGridView1.Rows(11).Cells(0).Value)
        Form2.TextBox46.Text = CStr(DataGridView1.Rows(11).Cells(1).Value)
        Form2.TextBox45.Text = CStr(DataGridView1.Rows(11).Cells(2).Value)
        Form2.TextBox50.Text = CStr(DataGridView1.Rows(12).Cells(0).Value)
        Form2.TextBox49.Text = CStr(DataGridView1.Rows(12).Cells(1).Value)
        Form2.TextBox48.Text = CStr(DataGridView1.Rows(12).Cells(2).Value)
        Form2.TextBox53.Text = CStr(DataGridView1.Rows(13).Cells(0).Value)
        Form2.TextBox52.Text = CStr(DataGridView1.Rows(13).Cells(1).Value)
        Form2.TextBox51.Text = CStr(DataGridView1.Rows(13).Cells(2).Value)
        Form2.TextBox56.Text = CStr(DataGridView1.Rows(14).Cells(0).Value)
        Form2.TextBox55.Text = CStr(DataGridView1.Rows(14).Cells(1).Value)
        Form2.TextBox54.Text = CStr(DataGridView1.Rows(14).Cells(2).Value)
        Form2.TextBox59.Text = CStr(DataGridView1.Rows(15).Cells(0).Value)
        Form2.TextBox58.Text = CStr(DataGridView1.Rows(15).Cells(1).Value)
        Form2.TextBox57.Text = CStr(DataGridView1.Rows(15).Cells(2).Value)
        Form2.TextBox62.Text = CStr(DataGridView1.Rows(16).Cells(0).Value)
        Form2.TextBox61.Text = CStr(DataGridView1.Rows(16).Cells(1).Value)
        Form2.TextBox60.Text = CStr(DataGridView1.Rows(16).Cells(2).Value)
        Form2.TextBox83.Text = CStr(DataGridView1.Rows(17).Cells(0).Value)
        Form2.TextBox82.Text = CStr(DataGridView1.Rows(17).Cells(1).Value)
        Form2.TextBox81.Text = CStr(DataGridView1.Rows(17).Cells(2).Value)
        Form2.TextBox80.Text = CStr(DataGridView1.Rows(18).Cells(0).Value)
        Form2.TextBox79.Text = CStr(DataGridView1.Rows(18).Cells(1).Value)
        Form2.TextBox78.Text = CStr(DataGridView1.Rows(18).Cells(2).Value)
        Form2.TextBox77.Text = CStr(DataGridView1.Rows(19).Cells(0).Value)
        Form2.TextBox76.Text = CStr(DataGridView1.Rows(19).Cells(1).Value)
        Form2.TextBox75.Text = CStr(DataGridView1.Rows(19).Cells(2).Value)
        Form2.TextBox74.Text = CStr(DataGridView1.Rows(20).Cells(0).Value)
        Form2.TextBox73.Text = CStr(DataGridView1.Rows(20).Cells(1).Value)
        Form2.TextBox72.Text = CStr(DataGridView1.Rows(20).Cells(2).Value)
        Form2.TextBox71.Text = CStr(DataGridView1.Rows(21).Cells(0).Value)
        Form2.TextBox70.Text = CStr(DataGridView1.Rows(21).Cells(1).Value)
        Form2.TextBox69.Text = CStr(DataGridView1.Rows(21).Cells(2).Value)
        Form2.TextBox91.Text = CStr(DataGridView1.Rows(22).Cells(0).Value)
        Form2.TextBox90.Text = CStr(DataGridView1.Rows(22).Cells(1).Value)
        Form2.TextBox89.Text = CStr(DataGridView1.Rows(22).Cells(2).Value)

        ' Rows 23 to 27 go to the non-consecutive groups with the same pairings used when reading.
        ' Row 28 goes to TextBox99, TextBox98 and TextBox97, completing the 29 groups.
        Form2.TextBox102.Text = CStr(DataGridView1.Rows(23).Cells(0).Value)
        Form2.TextBox117.Text = CStr(DataGridView1.Rows(23).Cells(1).Value)
        Form2.TextBox116.Text = CStr(DataGridView1.Rows(23).Cells(2).Value)
        Form2.TextBox118.Text = CStr(DataGridView1.Rows(24).Cells(0).Value)
        Form2.TextBox114.Text = CStr(DataGridView1.Rows(24).Cells(1).Value)
        Form2.TextBox113.Text = CStr(DataGridView1.Rows(24).Cells(2).Value)
        Form2.TextBox115.Text = CStr(DataGridView1.Rows(25).Cells(0).Value)
        Form2.TextBox111.Text = CStr(DataGridView1.Rows(25).Cells(1).Value)
        Form2.TextBox110.Text = CStr(DataGridView1.Rows(25).Cells(2).Value)
        Form2.TextBox112.Text = CStr(DataGridView1.Rows(26).Cells(0).Value)
        Form2.TextBox108.Text = CStr(DataGridView1.Rows(26).Cells(1).Value)
        Form2.TextBox107.Text = CStr(DataGridView1.Rows(26).Cells(2).Value)
        Form2.TextBox109.Text = CStr(DataGridView1.Rows(27).Cells(0).Value)
        Form2.TextBox101.Text = CStr(DataGridView1.Rows(27).Cells(1).Value)
        Form2.TextBox100.Text = CStr(DataGridView1.Rows(27).Cells(2).Value)

        Form2.TextBox99.Text = CStr(DataGridView1.Rows(28).Cells(0).Value)
        Form2.TextBox98.Text = CStr(DataGridView1.Rows(28).Cells(1).Value)
        Form2.TextBox97.Text = CStr(DataGridView1.Rows(28).Cells(2).Value)

    End Sub

    ''' <summary>
    ''' Handler wired to the grid's CellContentClick event; it has no body, so clicking cell content
    ''' does nothing.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
