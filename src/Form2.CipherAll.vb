Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every text box declared here is run through crypt by both decipherAll and encryptAll below.
    ''' A box added to the form must be added to both lists, or its value will be stored as plain
    ''' text or shown still encrypted.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox2a is the only box here whose name ends in a letter. Both methods handle it right
    ''' after TextBox2 and before TextBox3, so it is the third of 119 calls in each pass. It is easy
    ''' to miss when a new line is copied from the numbered pattern.
    ''' </summary>
    Friend WithEvents TextBox2a As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend lets any code in the same assembly read and assign these boxes, and WithEvents lets
    ''' Handles clauses bind to their events. Assigning Text raises TextChanged whenever the new
    ''' value differs from the old one. Any such handler therefore runs inside decipherAll and
    ''' encryptAll, once for each box whose text crypt changes.
    ''' </summary>
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox85 is not declared in this list, yet both methods read and write it between TextBox84
    ''' and TextBox86. The same is true of TextBox1, TextBox3, TextBox4, TextBox5 and TextBox8. So
    ''' the 113 fields here are not the full set of 119 boxes the methods touch, and a new box has
    ''' to be matched against the method bodies, not against this list.
    ''' </summary>
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The order of these declarations has no effect on either method, because each method walks
    ''' its own fixed sequence. Here 41 down to 33 are listed falling, while both methods visit them
    ''' rising, inside the run from 1 to 62.
    ''' </summary>
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' From TextBox62 on, the declarations step down by three in three interleaved runs, starting
    ''' at 62, 61 and 60, and each run jumps over the 33 to 41 block above. Together with that block
    ''' they cover every number from 6 to 62 except 8.
    ''' </summary>
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the last declared field. A new box needs its declaration plus one line in each
    ''' method: crypt(text, True) in encryptAll and crypt(text, False) in decipherAll, placed at the
    ''' same position in both so the call counts below stay aligned.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Replaces each box's text with crypt(text, False), in place. This has to run exactly once on
    ''' text that encryptAll produced. Running it a second time, or on text that was never
    ''' encrypted, passes a value to crypt that it did not make.
    ''' </summary>
    Sub decipherAll()
        ' There is no try block, so if crypt throws on one box, the boxes before it are already
        ' deciphered and the rest are not. After that, the form holds a mix of both forms.
        TextBox1.Text = crypt(TextBox1.Text, False)
        ' Each line reads the box's current Text, passes it with False to crypt and stores
        ' whatever crypt returns. The earlier value is overwritten and this method keeps no copy
        ' of it. An empty box is still sent to crypt, not skipped.
        TextBox2.Text = crypt(TextBox2.Text, False)
        ' TextBox2a sits between TextBox2 and TextBox3 here and in encryptAll, so it is call 3 of
        ' 119 in both passes.
        TextBox2a.Text = crypt(TextBox2a.Text, False)
        TextBox3.Text = crypt(TextBox3.Text, False)
        TextBox4.Text = crypt(TextBox4.Text, False)
        TextBox5.Text = crypt(TextBox5.Text, False)
        TextBox6.Text = crypt(TextBox6.Text, False)
        TextBox7.Text = crypt(TextBox7.Text, False)
        TextBox8.Text = crypt(TextBox8.Text, False)
        TextBox9.Text = crypt(TextBox9.Text, False)
        TextBox10.Text = crypt(TextBox10.Text, False)
        TextBox11.Text = crypt(TextBox11.Text, False)
        TextBox12.Text = crypt(TextBox12.Text, False)
        TextBox13.Text = crypt(TextBox13.Text, False)
        TextBox14.Text = crypt(TextBox14.Text, False)
        TextBox15.Text = crypt(TextBox15.Text, False)
        TextBox16.Text = crypt(TextBox16.Text, False)
        TextBox17.Text = crypt(TextBox17.Text, False)
        TextBox18.Text = crypt(TextBox18.Text, False)
        TextBox19.Text = crypt(TextBox19.Text, False)
        TextBox20.Text = crypt(TextBox20.Text, False)
        TextBox21.Text = crypt(TextBox21.Text, False)
        TextBox22.Text = crypt(TextBox22.Text, False)
        TextBox23.Text = crypt(TextBox23.Text, False)
        TextBox24.Text = crypt(TextBox24.Text, False)
        TextBox25.Text = crypt(TextBox25.Text, False)
        TextBox26.Text = crypt(TextBox26.Text, False)
        TextBox27.Text = crypt(TextBox27.Text, False)
        TextBox28.Text = crypt(TextBox28.Text, False)
        TextBox29.Text = crypt(TextBox29.Text, False)
        TextBox30.Text = crypt(TextBox30.Text, False)
        TextBox31.Text = crypt(TextBox31.Text, False)
        TextBox32.Text = crypt(TextBox32.Text, False)
        TextBox33.Text = crypt(TextBox33.Text, False)
        TextBox34.Text = crypt(TextBox34.Text, False)
        TextBox35.Text = crypt(TextBox35.Text, False)
        TextBox36.Text = crypt(TextBox36.Text, False)
        TextBox37.Text = crypt(TextBox37.Text, False)
        TextBox38.Text = crypt(TextBox38.Text, False)
        TextBox39.Text = crypt(TextBox39.Text, False)
        ' If crypt throws while handling TextBox40, the boxes already replaced are TextBox1 to
        ' TextBox39 plus TextBox2a, 40 in all. The other 79, TextBox40 included, still hold what
        ' encryptAll left in them. Running the whole method again would send those 40 to crypt a
        ' second time.
        TextBox40.Text = crypt(TextBox40.Text, False)
        TextBox41.Text = crypt(TextBox41.Text, False)
        TextBox42.Text = crypt(TextBox42.Text, False)
        TextBox43.Text = crypt(TextBox43.Text, False)
        TextBox44.Text = crypt(TextBox44.Text, False)
        TextBox45.Text = crypt(TextBox45.Text, False)
        TextBox46.Text = crypt(TextBox46.Text, False)
        TextBox47.Text = crypt(TextBox47.Text, False)
        TextBox48.Text = crypt(TextBox48.Text, False)
        TextBox49.Text = crypt(TextBox49.Text, False)
        TextBox50.Text = crypt(TextBox50.Text, False)
        TextBox51.Text = crypt(TextBox51.Text, False)
        TextBox52.Text = crypt(TextBox52.Text, False)
        TextBox53.Text = crypt(TextBox53.Text, False)
        TextBox54.Text = crypt(TextBox54.Text, False)
        TextBox55.Text = crypt(TextBox55.Text, False)
        TextBox56.Text = crypt(TextBox56.Text, False)
        TextBox57.Text = crypt(TextBox57.Text, False)
        TextBox58.Text = crypt(TextBox58.Text, False)
        TextBox59.Text = crypt(TextBox59.Text, False)
        TextBox60.Text = crypt(TextBox60.Text, False)
        TextBox61.Text = crypt(TextBox61.Text, False)
        ' TextBox62 ends the rising run that starts at TextBox1, as call 63 counting TextBox2a.
        ' From here on the method leaves numeric order, so a new box cannot be placed just by
        ' finding its numeric neighbour.
        TextBox62.Text = crypt(TextBox62.Text, False)
        ' Boxes 63 to 68 are handled in falling order. encryptAll uses the same order for them, so
        ' both methods go through this run the same way.
        TextBox68.Text = crypt(TextBox68.Text, False)
        TextBox67.Text = crypt(TextBox67.Text, False)
        TextBox66.Text = crypt(TextBox66.Text, False)
        TextBox65.Text = crypt(TextBox65.Text, False)
        TextBox64.Text = crypt(TextBox64.Text, False)
        ' After TextBox63 the sequence jumps to 84. The numbers 69 to 83 wait until after
        ' TextBox106, and 89 to 91, 97 to 102 and the other gaps wait for the last two groups.
        TextBox63.Text = crypt(TextBox63.Text, False)
        ' The runs 84 to 88, 92 to 96 and 103 to 106 each go up in number, and later groups fill
        ' the gaps between them. These 14 boxes are calls 70 to 83 here, and they take the same
        ' positions in encryptAll.
        TextBox84.Text = crypt(TextBox84.Text, False)
        TextBox85.Text = crypt(TextBox85.Text, False)
        TextBox86.Text = crypt(TextBox86.Text, False)
        TextBox87.Text = crypt(TextBox87.Text, False)
        TextBox88.Text = crypt(TextBox88.Text, False)
        TextBox92.Text = crypt(TextBox92.Text, False)
        TextBox93.Text = crypt(TextBox93.Text, False)
        TextBox94.Text = crypt(TextBox94.Text, False)
        TextBox95.Text = crypt(TextBox95.Text, False)
        TextBox96.Text = crypt(TextBox96.Text, False)
        TextBox103.Text = crypt(TextBox103.Text, False)
        TextBox104.Text = crypt(TextBox104.Text, False)
        TextBox105.Text = crypt(TextBox105.Text, False)
        ' TextBox106 is call 83. encryptAll reaches it at the same position, so the two passes
        ' agree on their order up to this point.
        TextBox106.Text = crypt(TextBox106.Text, False)

        ' Boxes 69 to 83 that are not named above, in falling order. encryptAll handles this same
        ' group right after 106.
        TextBox83.Text = crypt(TextBox83.Text, False)
        ' TextBox83 starts the run of 15 boxes going down in number. That run is calls 84 to 98 in
        ' both methods.
        TextBox82.Text = crypt(TextBox82.Text, False)
        TextBox81.Text = crypt(TextBox81.Text, False)
        TextBox80.Text = crypt(TextBox80.Text, False)
        TextBox79.Text = crypt(TextBox79.Text, False)
        TextBox78.Text = crypt(TextBox78.Text, False)
        TextBox77.Text = crypt(TextBox77.Text, False)
        TextBox76.Text = crypt(TextBox76.Text, False)
        TextBox75.Text = crypt(TextBox75.Text, False)
        TextBox74.Text = crypt(TextBox74.Text, False)
        TextBox73.Text = crypt(TextBox73.Text, False)
        TextBox72.Text = crypt(TextBox72.Text, False)
        TextBox71.Text = crypt(TextBox71.Text, False)
        TextBox70.Text = crypt(TextBox70.Text, False)
        ' TextBox69 is call 98, the last position the two methods share. After it, this method
        ' takes the group of seven boxes, while encryptAll takes the group of fourteen.
        TextBox69.Text = crypt(TextBox69.Text, False)

        ' In this method this group comes before 89 to 117. In encryptAll it comes after. Each box
        ' is still passed to crypt once per call.
        TextBox91.Text = crypt(TextBox91.Text, False)
        ' TextBox91 is call 99 here but call 113 in encryptAll. Each line reads only its own box,
        ' so as far as these lines show, the swap changes which boxes are finished when a call
        ' throws, not the values the boxes end up with.
        TextBox99.Text = crypt(TextBox99.Text, False)
        TextBox102.Text = crypt(TextBox102.Text, False)
        TextBox109.Text = crypt(TextBox109.Text, False)
        TextBox112.Text = crypt(TextBox112.Text, False)
        TextBox115.Text = crypt(TextBox115.Text, False)
        ' TextBox118 is call 105 here and the final call, 119, in encryptAll.
        TextBox118.Text = crypt(TextBox118.Text, False)

        ' The last group. Together with the groups above, this method and encryptAll name the same
        ' set of boxes, including TextBox2a.
        TextBox89.Text = crypt(TextBox89.Text, False)
        ' TextBox89 opens the group of fourteen at call 106 here and at call 99 in encryptAll. The
        ' group goes up through the numbers the earlier groups skipped.
        TextBox90.Text = crypt(TextBox90.Text, False)
        TextBox97.Text = crypt(TextBox97.Text, False)
        TextBox98.Text = crypt(TextBox98.Text, False)
        TextBox100.Text = crypt(TextBox100.Text, False)
        TextBox101.Text = crypt(TextBox101.Text, False)
        TextBox107.Text = crypt(TextBox107.Text, False)
        TextBox108.Text = crypt(TextBox108.Text, False)
        TextBox110.Text = crypt(TextBox110.Text, False)
        TextBox111.Text = crypt(TextBox111.Text, False)
        TextBox113.Text = crypt(TextBox113.Text, False)
        TextBox114.Text = crypt(TextBox114.Text, False)
        TextBox116.Text = crypt(TextBox116.Text, False)
        ' TextBox117 is call 119, the last one. When it returns, every number from 1 to 118 plus
        ' TextBox2a has been sent to crypt exactly once with False during this call.
        TextBox117.Text = crypt(TextBox117.Text, False)

    End Sub

    ''' <summary>
    ''' Replaces each box's text with crypt(text, True), in place, so the boxes hold the encrypted
    ''' values when this returns. The screen shows those values until decipherAll runs. Calling this
    ''' twice without decipherAll in between encrypts the text twice, and a single decipherAll will
    ''' not bring the plain text back.
    ''' </summary>
    Sub encryptAll()
        ' There is no try block, so if crypt throws partway through, the boxes before the failing
        ' one are already encrypted and the later ones still hold plain text.
        TextBox1.Text = crypt(TextBox1.Text, True)
        ' Line for line this follows decipherAll with True in place of False. Each box's Text goes
        ' to crypt and the returned string replaces it, and the method keeps no copy of the text
        ' it overwrites. Empty boxes are sent to crypt like any other.
        TextBox2.Text = crypt(TextBox2.Text, True)
        ' As in decipherAll, TextBox2a is call 3, between TextBox2 and TextBox3.
        TextBox2a.Text = crypt(TextBox2a.Text, True)
        TextBox3.Text = crypt(TextBox3.Text, True)
        TextBox4.Text = crypt(TextBox4.Text, True)
        TextBox5.Text = crypt(TextBox5.Text, True)
        TextBox6.Text = crypt(TextBox6.Text, True)
        TextBox7.Text = crypt(TextBox7.Text, True)
        TextBox8.Text = crypt(TextBox8.Text, True)
        TextBox9.Text = crypt(TextBox9.Text, True)
        TextBox10.Text = crypt(TextBox10.Text, True)
        TextBox11.Text = crypt(TextBox11.Text, True)
        TextBox12.Text = crypt(TextBox12.Text, True)
        TextBox13.Text = crypt(TextBox13.Text, True)
        TextBox14.Text = crypt(TextBox14.Text, True)
        TextBox15.Text = crypt(TextBox15.Text, True)
        TextBox16.Text = crypt(TextBox16.Text, True)
        TextBox17.Text = crypt(TextBox17.Text, True)
        TextBox18.Text = crypt(TextBox18.Text, True)
        TextBox19.Text = crypt(TextBox19.Text, True)
        TextBox20.Text = crypt(TextBox20.Text, True)
        TextBox21.Text = crypt(TextBox21.Text, True)
        TextBox22.Text = crypt(TextBox22.Text, True)
        TextBox23.Text = crypt(TextBox23.Text, True)
        TextBox24.Text = crypt(TextBox24.Text, True)
        TextBox25.Text = crypt(TextBox25.Text, True)
        ' If crypt throws on TextBox26, then TextBox1 to TextBox25 and TextBox2a, 26 boxes,
        ' already hold crypt's output, and the remaining 93 do not. Calling encryptAll again would
        ' put those 26 through crypt twice.
        TextBox26.Text = crypt(TextBox26.Text, True)
        TextBox27.Text = crypt(TextBox27.Text, True)
        TextBox28.Text = crypt(TextBox28.Text, True)
        TextBox29.Text = crypt(TextBox29.Text, True)
        TextBox30.Text = crypt(TextBox30.Text, True)
        TextBox31.Text = crypt(TextBox31.Text, True)
        TextBox32.Text = crypt(TextBox32.Text, True)
        TextBox33.Text = crypt(TextBox33.Text, True)
        TextBox34.Text = crypt(TextBox34.Text, True)
        TextBox35.Text = crypt(TextBox35.Text, True)
        TextBox36.Text = crypt(TextBox36.Text, True)
        TextBox37.Text = crypt(TextBox37.Text, True)
        TextBox38.Text = crypt(TextBox38.Text, True)
        TextBox39.Text = crypt(TextBox39.Text, True)
        TextBox40.Text = crypt(TextBox40.Text, True)
        TextBox41.Text = crypt(TextBox41.Text, True)
        TextBox42.Text = crypt(TextBox42.Text, True)
        TextBox43.Text = crypt(TextBox43.Text, True)
        TextBox44.Text = crypt(TextBox44.Text, True)
        TextBox45.Text = crypt(TextBox45.Text, True)
        TextBox46.Text = crypt(TextBox46.Text, True)
        TextBox47.Text = crypt(TextBox47.Text, True)
        TextBox48.Text = crypt(TextBox48.Text, True)
        TextBox49.Text = crypt(TextBox49.Text, True)
        TextBox50.Text = crypt(TextBox50.Text, True)
        TextBox51.Text = crypt(TextBox51.Text, True)
        TextBox52.Text = crypt(TextBox52.Text, True)
        TextBox53.Text = crypt(TextBox53.Text, True)
        TextBox54.Text = crypt(TextBox54.Text, True)
        TextBox55.Text = crypt(TextBox55.Text, True)
        TextBox56.Text = crypt(TextBox56.Text, True)
        TextBox57.Text = crypt(TextBox57.Text, True)
        TextBox58.Text = crypt(TextBox58.Text, True)
        TextBox59.Text = crypt(TextBox59.Text, True)
        TextBox60.Text = crypt(TextBox60.Text, True)
        TextBox61.Text = crypt(TextBox61.Text, True)
        ' TextBox62 is call 63 here, as in decipherAll. Calls 1 to 98 come in the same order in
        ' both methods.
        TextBox62.Text = crypt(TextBox62.Text, True)
        ' TextBox68 down to TextBox63 are calls 64 to 69, in the same falling order that
        ' decipherAll uses.
        TextBox68.Text = crypt(TextBox68.Text, True)
        TextBox67.Text = crypt(TextBox67.Text, True)
        TextBox66.Text = crypt(TextBox66.Text, True)
        TextBox65.Text = crypt(TextBox65.Text, True)
        TextBox64.Text = crypt(TextBox64.Text, True)
        TextBox63.Text = crypt(TextBox63.Text, True)
        ' 84 to 88, 92 to 96 and 103 to 106 are calls 70 to 83, matching decipherAll position for
        ' position.
        TextBox84.Text = crypt(TextBox84.Text, True)
        TextBox85.Text = crypt(TextBox85.Text, True)
        TextBox86.Text = crypt(TextBox86.Text, True)
        TextBox87.Text = crypt(TextBox87.Text, True)
        TextBox88.Text = crypt(TextBox88.Text, True)
        TextBox92.Text = crypt(TextBox92.Text, True)
        TextBox93.Text = crypt(TextBox93.Text, True)
        TextBox94.Text = crypt(TextBox94.Text, True)
        TextBox95.Text = crypt(TextBox95.Text, True)
        TextBox96.Text = crypt(TextBox96.Text, True)
        TextBox103.Text = crypt(TextBox103.Text, True)
        TextBox104.Text = crypt(TextBox104.Text, True)
        TextBox105.Text = crypt(TextBox105.Text, True)
        ' TextBox106 is call 83 in both methods.
        TextBox106.Text = crypt(TextBox106.Text, True)

        ' Boxes 69 to 83 in falling order, the same order decipherAll uses for this group.
        TextBox83.Text = crypt(TextBox83.Text, True)
        ' TextBox83 is call 84, the first of the 15 that run down to TextBox69.
        TextBox82.Text = crypt(TextBox82.Text, True)
        TextBox81.Text = crypt(TextBox81.Text, True)
        TextBox80.Text = crypt(TextBox80.Text, True)
        TextBox79.Text = crypt(TextBox79.Text, True)
        TextBox78.Text = crypt(TextBox78.Text, True)
        TextBox77.Text = crypt(TextBox77.Text, True)
        TextBox76.Text = crypt(TextBox76.Text, True)
        TextBox75.Text = crypt(TextBox75.Text, True)
        TextBox74.Text = crypt(TextBox74.Text, True)
        TextBox73.Text = crypt(TextBox73.Text, True)
        TextBox72.Text = crypt(TextBox72.Text, True)
        TextBox71.Text = crypt(TextBox71.Text, True)
        TextBox70.Text = crypt(TextBox70.Text, True)
        ' TextBox69 is call 98. The next call is the first one at which the two methods differ.
        TextBox69.Text = crypt(TextBox69.Text, True)

        ' In this method this group comes before 91 to 118, the reverse of the order in
        ' decipherAll. The set of boxes is the same, so each one is still passed to crypt exactly
        ' once per call.
        TextBox89.Text = crypt(TextBox89.Text, True)
        ' TextBox89 is call 99 here and call 106 in decipherAll.
        TextBox90.Text = crypt(TextBox90.Text, True)
        TextBox97.Text = crypt(TextBox97.Text, True)
        TextBox98.Text = crypt(TextBox98.Text, True)
        TextBox100.Text = crypt(TextBox100.Text, True)
        TextBox101.Text = crypt(TextBox101.Text, True)
        TextBox107.Text = crypt(TextBox107.Text, True)
        TextBox108.Text = crypt(TextBox108.Text, True)
        TextBox110.Text = crypt(TextBox110.Text, True)
        TextBox111.Text = crypt(TextBox111.Text, True)
        TextBox113.Text = crypt(TextBox113.Text, True)
        TextBox114.Text = crypt(TextBox114.Text, True)
        TextBox116.Text = crypt(TextBox116.Text, True)
        ' TextBox117 closes this group as call 112, while in decipherAll it is the final call,
        ' 119.
        TextBox117.Text = crypt(TextBox117.Text, True)

        ' This group closes the list. Together with the groups above, this method names the same
        ' boxes that decipherAll does.
        TextBox91.Text = crypt(TextBox91.Text, True)
        ' TextBox91 is call 113 here and call 99 in decipherAll.
        TextBox99.Text = crypt(TextBox99.Text, True)
        TextBox102.Text = crypt(TextBox102.Text, True)
        TextBox109.Text = crypt(TextBox109.Text, True)
        TextBox112.Text = crypt(TextBox112.Text, True)
        TextBox115.Text = crypt(TextBox115.Text, True)
        ' TextBox118 is call 119, the last one. When it returns, every number from 1 to 118 plus
        ' TextBox2a has passed through crypt exactly once with True during this call.
        TextBox118.Text = crypt(TextBox118.Text, True)


    End Sub

End Class
