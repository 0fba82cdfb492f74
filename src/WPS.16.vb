Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the weld pass data on this form into the heat-input calculation form. It resets that
    ''' form's fields, colours and buttons, fills it, confirms with a message, shows it and hides
    ''' this form.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click

        ' Focus is moved before the Try block starts, so an exception raised by this call is not
        ' caught by the empty handler below and reaches the caller instead.
        Label135.Focus()
        ' Any exception ends the handler with no message, and the steps after the failing line
        ' don't run. The calculation form can then stay partly reset and unshown while this form
        ' stays visible.
        Try
            ' This runs before any other field on the calculation form is touched. Whatever
            ' selecting that radio button sets off there therefore happens ahead of the resets and
            ' the copied values below, and cannot overwrite them.
            Beräkning_heatinput.RadioButton5.Select()
            ' The selection is cleared before the combo Text is set from the copied values further
            ' down. Keep this step ahead of those assignments.
            Beräkning_heatinput.ComboBox1A.SelectedItem = Nothing
            ' Setting SelectedItem to Nothing leaves SelectedIndex at -1. No list entry from an
            ' earlier transfer then stays chosen when the text written later matches none of the
            ' combo's items.
            Beräkning_heatinput.ComboBox2A.SelectedItem = Nothing
            Beräkning_heatinput.ComboBox3A.SelectedItem = Nothing
            Beräkning_heatinput.ComboBox4A.SelectedItem = Nothing
            Beräkning_heatinput.ComboBox5A.SelectedItem = Nothing
            Beräkning_heatinput.ComboBox6A.SelectedItem = Nothing
            ' Background colours go back to white on all pass fields, so colour set during earlier
            ' use of the form does not carry over.
            Beräkning_heatinput.TextBox19A.BackColor = Color.White
            ' TextBox20A, 35A, 50A, 65A and 80A receive no copied value further down. They are
            ' emptied here so text from an earlier transfer does not stay beside the new data.
            Beräkning_heatinput.TextBox20A.ResetText()
            ' Only the boxes listed in this run are turned white. TextBox1A to TextBox18A, and
            ' boxes such as TextBox25A, 27A, 29A, 30A and 33A, keep whatever colour they already
            ' had, even though most of them are filled below.
            Beräkning_heatinput.TextBox21A.BackColor = Color.White
            Beräkning_heatinput.TextBox22A.BackColor = Color.White
            Beräkning_heatinput.TextBox23A.BackColor = Color.White
            Beräkning_heatinput.TextBox24A.BackColor = Color.White
            Beräkning_heatinput.TextBox26A.BackColor = Color.White
            Beräkning_heatinput.TextBox28A.BackColor = Color.White
            Beräkning_heatinput.TextBox31A.BackColor = Color.White
            Beräkning_heatinput.TextBox32A.BackColor = Color.White
            Beräkning_heatinput.TextBox34A.BackColor = Color.White
            ' Each emptied box is the one the copy skips inside its block. For example, Wpqr21
            ' goes to TextBox19A and Wpqr22 to TextBox21A, which passes over TextBox20A.
            ' TextBox35A, 50A, 65A and 80A are passed over the same way, 15 apart.
            Beräkning_heatinput.TextBox35A.ResetText()
            Beräkning_heatinput.TextBox36A.BackColor = Color.White
            Beräkning_heatinput.TextBox37A.BackColor = Color.White
            Beräkning_heatinput.TextBox38A.BackColor = Color.White
            Beräkning_heatinput.TextBox39A.BackColor = Color.White
            Beräkning_heatinput.TextBox41A.BackColor = Color.White
            Beräkning_heatinput.TextBox43A.BackColor = Color.White
            Beräkning_heatinput.TextBox46A.BackColor = Color.White
            Beräkning_heatinput.TextBox47A.BackColor = Color.White
            Beräkning_heatinput.TextBox49A.BackColor = Color.White
            Beräkning_heatinput.TextBox50A.ResetText()
            Beräkning_heatinput.TextBox51A.BackColor = Color.White
            Beräkning_heatinput.TextBox52A.BackColor = Color.White
            Beräkning_heatinput.TextBox53A.BackColor = Color.White
            Beräkning_heatinput.TextBox54A.BackColor = Color.White
            Beräkning_heatinput.TextBox56A.BackColor = Color.White
            Beräkning_heatinput.TextBox58A.BackColor = Color.White
            Beräkning_heatinput.TextBox61A.BackColor = Color.White
            Beräkning_heatinput.TextBox62A.BackColor = Color.White
            Beräkning_heatinput.TextBox64A.BackColor = Color.White
            Beräkning_heatinput.TextBox65A.ResetText()
            Beräkning_heatinput.TextBox66A.BackColor = Color.White
            Beräkning_heatinput.TextBox67A.BackColor = Color.White
            Beräkning_heatinput.TextBox68A.BackColor = Color.White
            Beräkning_heatinput.TextBox69A.BackColor = Color.White
            Beräkning_heatinput.TextBox71A.BackColor = Color.White
            Beräkning_heatinput.TextBox73A.BackColor = Color.White
            Beräkning_heatinput.TextBox76A.BackColor = Color.White
            Beräkning_heatinput.TextBox77A.BackColor = Color.White
            Beräkning_heatinput.TextBox79A.BackColor = Color.White
            Beräkning_heatinput.TextBox80A.ResetText()
            Beräkning_heatinput.TextBox81A.BackColor = Color.White
            Beräkning_heatinput.TextBox82A.BackColor = Color.White
            Beräkning_heatinput.TextBox83A.BackColor = Color.White
            Beräkning_heatinput.TextBox84A.BackColor = Color.White
            Beräkning_heatinput.TextBox86A.BackColor = Color.White
            Beräkning_heatinput.TextBox88A.BackColor = Color.White
            Beräkning_heatinput.TextBox91A.BackColor = Color.White
            ' TextBox92A is the last box whitened. TextBox93A to TextBox107A are filled further
            ' down, but this handler leaves their colour as it was.
            Beräkning_heatinput.TextBox92A.BackColor = Color.White

            ' Option Strict is off, so the Integer converts to String and each box shows "0".
            Beräkning_heatinput.TextBox1B.Text = CInt(0)
            Beräkning_heatinput.TextBox2B.Text = CInt(0)
            Beräkning_heatinput.TextBox4B.Text = CInt(0)
            Beräkning_heatinput.TextBox11B.Text = CInt(0)
            Beräkning_heatinput.TextBox12B.Text = CInt(0)

            ' Only ToolStripButton4 is highlighted. The drop-down and both menu items go back to
            ' white.
            Beräkning_heatinput.ToolStripButton4.BackColor = Color.GreenYellow
            Beräkning_heatinput.ToolStripDropDownButton1.BackColor = Color.White
            Beräkning_heatinput.ToolStripMenuItem1.BackColor = Color.White
            Beräkning_heatinput.SkickarTillRaderToolStripMenuItem.BackColor = Color.White

            ' All six buttons are made visible whatever state they were left in.
            Beräkning_heatinput.Button1.Show()
            Beräkning_heatinput.Button2.Show()
            Beräkning_heatinput.Button3.Show()
            Beräkning_heatinput.Button4.Show()
            Beräkning_heatinput.Button5.Show()
            Beräkning_heatinput.Button6.Show()


            ' Wpqr1 holds TextBox64's text only for a moment. The read sequence below overwrites
            ' it from TextBox4 before anything reaches the calculation form, and TextBox64 is read
            ' again there as Wpqr3.
            Wpqr1 = TextBox64.Text
            TextBox64.Text = Wpqr1
            Me.Visible = True
            TextBox64.Text = Wpqr1

            ' Each Wpqr number ties one field here to one field on the calculation form.
            ' Reordering or dropping a read shifts every later value into the wrong target.
            ' TextBox68, 84, 100, 116, 132 and 148 are not read.
            Wpqr1 = TextBox4.Text
            ' Wpqr1 and Wpqr2 are the only reads outside the TextBox64 to TextBox173 run. They
            ' feed TextBox105A and TextBox106A rather than the numbered pass fields.
            Wpqr2 = TextBox8.Text
            ' From here the source box number is the Wpqr index plus an offset that grows by one
            ' at each unread box. Wpqr3 to Wpqr6 read TextBox64 to 67 (offset 61), and Wpqr7 to
            ' Wpqr21 read 69 to 83 (offset 62). Wpqr22 to Wpqr36 read 85 to 99 (63), then the
            ' offset rises to 64, 65 and 66, until Wpqr82 to Wpqr106 read 149 to 173 (67).
            Wpqr3 = TextBox64.Text
            Wpqr4 = TextBox65.Text
            Wpqr5 = TextBox66.Text
            Wpqr6 = TextBox67.Text
            Wpqr7 = TextBox69.Text
            ' TextBox70 is the first source whose value lands in a combo box. The combo sources
            ' are TextBox70, 86, 102, 118, 134 and 150. Each sits two boxes after an unread one,
            ' and they are 16 apart on this form while their targets come every 15 values.
            Wpqr8 = TextBox70.Text
            Wpqr9 = TextBox71.Text
            Wpqr10 = TextBox72.Text
            Wpqr11 = TextBox73.Text
            Wpqr12 = TextBox74.Text
            Wpqr13 = TextBox75.Text
            Wpqr14 = TextBox76.Text
            Wpqr15 = TextBox77.Text
            Wpqr16 = TextBox78.Text
            Wpqr17 = TextBox79.Text
            Wpqr18 = TextBox80.Text
            Wpqr19 = TextBox81.Text
            Wpqr20 = TextBox82.Text
            Wpqr21 = TextBox83.Text
            ' Around each unread box the index moves on by one and the box number by two. Here
            ' Wpqr21 comes from TextBox83 and Wpqr22 from TextBox85, with TextBox84 in between. A
            ' field added to one group on this form needs a matching target in the same group
            ' below, or every later pairing shifts.
            Wpqr22 = TextBox85.Text
            Wpqr23 = TextBox86.Text
            Wpqr24 = TextBox87.Text
            Wpqr25 = TextBox88.Text
            Wpqr26 = TextBox89.Text
            Wpqr27 = TextBox90.Text
            Wpqr28 = TextBox91.Text
            Wpqr29 = TextBox92.Text
            Wpqr30 = TextBox93.Text
            Wpqr31 = TextBox94.Text
            Wpqr32 = TextBox95.Text
            Wpqr33 = TextBox96.Text
            Wpqr34 = TextBox97.Text
            Wpqr35 = TextBox98.Text
            Wpqr36 = TextBox99.Text
            Wpqr37 = TextBox101.Text
            Wpqr38 = TextBox102.Text
            Wpqr39 = TextBox103.Text
            Wpqr40 = TextBox104.Text
            Wpqr41 = TextBox105.Text
            Wpqr42 = TextBox106.Text
            Wpqr43 = TextBox107.Text
            Wpqr44 = TextBox108.Text
            Wpqr45 = TextBox109.Text
            Wpqr46 = TextBox110.Text
            Wpqr47 = TextBox111.Text
            Wpqr48 = TextBox112.Text
            Wpqr49 = TextBox113.Text
            Wpqr50 = TextBox114.Text
            Wpqr51 = TextBox115.Text
            Wpqr52 = TextBox117.Text
            Wpqr53 = TextBox118.Text
            Wpqr54 = TextBox119.Text
            Wpqr55 = TextBox120.Text
            Wpqr56 = TextBox121.Text
            Wpqr57 = TextBox122.Text
            Wpqr58 = TextBox123.Text
            Wpqr59 = TextBox124.Text
            Wpqr60 = TextBox125.Text
            Wpqr61 = TextBox126.Text
            Wpqr62 = TextBox127.Text
            Wpqr63 = TextBox128.Text
            Wpqr64 = TextBox129.Text
            Wpqr65 = TextBox130.Text
            Wpqr66 = TextBox131.Text
            Wpqr67 = TextBox133.Text
            Wpqr68 = TextBox134.Text
            Wpqr69 = TextBox135.Text
            Wpqr70 = TextBox136.Text
            Wpqr71 = TextBox137.Text
            Wpqr72 = TextBox138.Text
            Wpqr73 = TextBox139.Text
            Wpqr74 = TextBox140.Text
            Wpqr75 = TextBox141.Text
            Wpqr76 = TextBox142.Text
            Wpqr77 = TextBox143.Text
            Wpqr78 = TextBox144.Text
            Wpqr79 = TextBox145.Text
            Wpqr80 = TextBox146.Text
            Wpqr81 = TextBox147.Text
            Wpqr82 = TextBox149.Text
            Wpqr83 = TextBox150.Text
            Wpqr84 = TextBox151.Text
            Wpqr85 = TextBox152.Text
            Wpqr86 = TextBox153.Text
            Wpqr87 = TextBox154.Text
            Wpqr88 = TextBox155.Text
            Wpqr89 = TextBox156.Text
            Wpqr90 = TextBox157.Text
            Wpqr91 = TextBox158.Text
            Wpqr92 = TextBox159.Text
            Wpqr93 = TextBox160.Text
            Wpqr94 = TextBox161.Text
            Wpqr95 = TextBox162.Text
            Wpqr96 = TextBox163.Text
            Wpqr97 = TextBox164.Text
            Wpqr98 = TextBox165.Text
            Wpqr99 = TextBox166.Text
            Wpqr100 = TextBox167.Text
            Wpqr101 = TextBox168.Text
            Wpqr102 = TextBox169.Text
            Wpqr103 = TextBox170.Text
            Wpqr104 = TextBox171.Text
            Wpqr105 = TextBox172.Text
            Wpqr106 = TextBox173.Text
            ' Label80 must stay last in the read sequence. Wpqr107 is then paired with Label80 on
            ' write-back and with TextBox107A on the calculation form, after all 106 text-box
            ' values.
            Wpqr107 = Label80.Text

            ' Writes each value back to the field it came from, in the same order as the reads, so
            ' this form keeps what the user typed.
            TextBox4.Text = Wpqr1
            TextBox8.Text = Wpqr2
            TextBox64.Text = Wpqr3
            TextBox65.Text = Wpqr4
            TextBox66.Text = Wpqr5
            TextBox67.Text = Wpqr6
            TextBox69.Text = Wpqr7
            TextBox70.Text = Wpqr8
            TextBox71.Text = Wpqr9
            TextBox72.Text = Wpqr10
            TextBox73.Text = Wpqr11
            TextBox74.Text = Wpqr12
            TextBox75.Text = Wpqr13
            TextBox76.Text = Wpqr14
            TextBox77.Text = Wpqr15
            TextBox78.Text = Wpqr16
            TextBox79.Text = Wpqr17
            TextBox80.Text = Wpqr18
            TextBox81.Text = Wpqr19
            TextBox82.Text = Wpqr20
            TextBox83.Text = Wpqr21
            ' The write-back touches only boxes that were read. TextBox84 and the other unread
            ' boxes (68, 100, 116, 132 and 148) are left exactly as they were.
            TextBox85.Text = Wpqr22
            TextBox86.Text = Wpqr23
            TextBox87.Text = Wpqr24
            TextBox88.Text = Wpqr25
            TextBox89.Text = Wpqr26
            TextBox90.Text = Wpqr27
            TextBox91.Text = Wpqr28
            TextBox92.Text = Wpqr29
            TextBox93.Text = Wpqr30
            TextBox94.Text = Wpqr31
            TextBox95.Text = Wpqr32
            TextBox96.Text = Wpqr33
            TextBox97.Text = Wpqr34
            TextBox98.Text = Wpqr35
            TextBox99.Text = Wpqr36
            TextBox101.Text = Wpqr37
            TextBox102.Text = Wpqr38
            TextBox103.Text = Wpqr39
            TextBox104.Text = Wpqr40
            TextBox105.Text = Wpqr41
            TextBox106.Text = Wpqr42
            TextBox107.Text = Wpqr43
            TextBox108.Text = Wpqr44
            TextBox109.Text = Wpqr45
            TextBox110.Text = Wpqr46
            TextBox111.Text = Wpqr47
            TextBox112.Text = Wpqr48
            TextBox113.Text = Wpqr49
            TextBox114.Text = Wpqr50
            TextBox115.Text = Wpqr51
            TextBox117.Text = Wpqr52
            TextBox118.Text = Wpqr53
            TextBox119.Text = Wpqr54
            TextBox120.Text = Wpqr55
            TextBox121.Text = Wpqr56
            TextBox122.Text = Wpqr57
            TextBox123.Text = Wpqr58
            TextBox124.Text = Wpqr59
            TextBox125.Text = Wpqr60
            TextBox126.Text = Wpqr61
            TextBox127.Text = Wpqr62
            TextBox128.Text = Wpqr63
            TextBox129.Text = Wpqr64
            TextBox130.Text = Wpqr65
            TextBox131.Text = Wpqr66
            TextBox133.Text = Wpqr67
            TextBox134.Text = Wpqr68
            TextBox135.Text = Wpqr69
            TextBox136.Text = Wpqr70
            TextBox137.Text = Wpqr71
            TextBox138.Text = Wpqr72
            TextBox139.Text = Wpqr73
            TextBox140.Text = Wpqr74
            TextBox141.Text = Wpqr75
            TextBox142.Text = Wpqr76
            TextBox143.Text = Wpqr77
            TextBox144.Text = Wpqr78
            TextBox145.Text = Wpqr79
            TextBox146.Text = Wpqr80
            TextBox147.Text = Wpqr81
            TextBox149.Text = Wpqr82
            TextBox150.Text = Wpqr83
            TextBox151.Text = Wpqr84
            TextBox152.Text = Wpqr85
            TextBox153.Text = Wpqr86
            TextBox154.Text = Wpqr87
            TextBox155.Text = Wpqr88
            TextBox156.Text = Wpqr89
            TextBox157.Text = Wpqr90
            TextBox158.Text = Wpqr91
            TextBox159.Text = Wpqr92
            TextBox160.Text = Wpqr93
            TextBox161.Text = Wpqr94
            TextBox162.Text = Wpqr95
            TextBox163.Text = Wpqr96
            TextBox164.Text = Wpqr97
            TextBox165.Text = Wpqr98
            TextBox166.Text = Wpqr99
            TextBox167.Text = Wpqr100
            TextBox168.Text = Wpqr101
            TextBox169.Text = Wpqr102
            TextBox170.Text = Wpqr103
            TextBox171.Text = Wpqr104
            TextBox172.Text = Wpqr105
            TextBox173.Text = Wpqr106
            ' Label80 receives its own text back, which closes the round trip begun when Wpqr107
            ' was read.
            Label80.Text = Wpqr107

            ' This form stays visible while values are copied to the calculation form and while
            ' the confirmation message is open. It is hidden only in the last step, after the
            ' calculation form has been shown.
            Me.Visible = True

            ' Values land by index, not by name. For example, Wpqr1 from TextBox4 goes to
            ' TextBox105A, Wpqr2 from TextBox8 goes to TextBox106A, and Wpqr3 from TextBox64
            ' starts the pass fields at TextBox1A.
            Beräkning_heatinput.TextBox105A.Text = Wpqr1
            ' Wpqr3 to Wpqr106 are 104 values. They fill TextBox1A to TextBox104A, minus the six
            ' skipped boxes (5A, 20A, 35A, 50A, 65A, 80A), which leaves 98 boxes, plus the six
            ' combo boxes. That makes 104 targets, so every value has exactly one place.
            Beräkning_heatinput.TextBox106A.Text = Wpqr2
            Beräkning_heatinput.TextBox1A.Text = Wpqr3
            Beräkning_heatinput.TextBox2A.Text = Wpqr4
            Beräkning_heatinput.TextBox3A.Text = Wpqr5
            Beräkning_heatinput.TextBox4A.Text = Wpqr6
            ' TextBox5A is skipped here: Wpqr6 goes to TextBox4A and Wpqr7 to TextBox6A. The next
            ' value, Wpqr8, then goes to the first combo box rather than to a text box.
            Beräkning_heatinput.TextBox6A.Text = Wpqr7
            ' A combo box takes every 15th value: Wpqr8, 23, 38, 53, 68 and 83 feed ComboBox1A to
            ' ComboBox6A. Adding or removing a field in one block moves the combo value of every
            ' later block.
            Beräkning_heatinput.ComboBox1A.Text = Wpqr8
            ' After each combo box the index offset settles back at two. Wpqr9 goes to TextBox7A,
            ' and the same holds on through Wpqr21 into TextBox19A.
            Beräkning_heatinput.TextBox7A.Text = Wpqr9
            Beräkning_heatinput.TextBox8A.Text = Wpqr10
            Beräkning_heatinput.TextBox9A.Text = Wpqr11
            Beräkning_heatinput.TextBox10A.Text = Wpqr12
            Beräkning_heatinput.TextBox11A.Text = Wpqr13
            Beräkning_heatinput.TextBox12A.Text = Wpqr14
            Beräkning_heatinput.TextBox13A.Text = Wpqr15
            Beräkning_heatinput.TextBox14A.Text = Wpqr16
            Beräkning_heatinput.TextBox15A.Text = Wpqr17
            Beräkning_heatinput.TextBox16A.Text = Wpqr18
            Beräkning_heatinput.TextBox17A.Text = Wpqr19
            Beräkning_heatinput.TextBox18A.Text = Wpqr20
            Beräkning_heatinput.TextBox19A.Text = Wpqr21
            ' This shows one block boundary traced through. Wpqr22 goes to TextBox21A (offset 1,
            ' just after the skipped TextBox20A), Wpqr23 to ComboBox2A, and Wpqr24 to TextBox22A
            ' (offset back to 2). Every later boundary follows the same pattern.
            Beräkning_heatinput.TextBox21A.Text = Wpqr22
            Beräkning_heatinput.ComboBox2A.Text = Wpqr23
            Beräkning_heatinput.TextBox22A.Text = Wpqr24
            Beräkning_heatinput.TextBox23A.Text = Wpqr25
            Beräkning_heatinput.TextBox24A.Text = Wpqr26
            Beräkning_heatinput.TextBox25A.Text = Wpqr27
            Beräkning_heatinput.TextBox26A.Text = Wpqr28
            Beräkning_heatinput.TextBox27A.Text = Wpqr29
            Beräkning_heatinput.TextBox28A.Text = Wpqr30
            Beräkning_heatinput.TextBox29A.Text = Wpqr31
            Beräkning_heatinput.TextBox30A.Text = Wpqr32
            Beräkning_heatinput.TextBox31A.Text = Wpqr33
            Beräkning_heatinput.TextBox32A.Text = Wpqr34
            Beräkning_heatinput.TextBox33A.Text = Wpqr35
            Beräkning_heatinput.TextBox34A.Text = Wpqr36
            Beräkning_heatinput.TextBox36A.Text = Wpqr37
            Beräkning_heatinput.ComboBox3A.Text = Wpqr38
            Beräkning_heatinput.TextBox37A.Text = Wpqr39
            Beräkning_heatinput.TextBox38A.Text = Wpqr40
            Beräkning_heatinput.TextBox39A.Text = Wpqr41
            Beräkning_heatinput.TextBox40A.Text = Wpqr42
            Beräkning_heatinput.TextBox41A.Text = Wpqr43
            Beräkning_heatinput.TextBox42A.Text = Wpqr44
            Beräkning_heatinput.TextBox43A.Text = Wpqr45
            Beräkning_heatinput.TextBox44A.Text = Wpqr46
            Beräkning_heatinput.TextBox45A.Text = Wpqr47
            Beräkning_heatinput.TextBox46A.Text = Wpqr48
            Beräkning_heatinput.TextBox47A.Text = Wpqr49
            Beräkning_heatinput.TextBox48A.Text = Wpqr50
            Beräkning_heatinput.TextBox49A.Text = Wpqr51
            Beräkning_heatinput.TextBox51A.Text = Wpqr52
            Beräkning_heatinput.ComboBox4A.Text = Wpqr53
            Beräkning_heatinput.TextBox52A.Text = Wpqr54
            Beräkning_heatinput.TextBox53A.Text = Wpqr55
            Beräkning_heatinput.TextBox54A.Text = Wpqr56
            Beräkning_heatinput.TextBox55A.Text = Wpqr57
            Beräkning_heatinput.TextBox56A.Text = Wpqr58
            Beräkning_heatinput.TextBox57A.Text = Wpqr59
            Beräkning_heatinput.TextBox58A.Text = Wpqr60
            Beräkning_heatinput.TextBox59A.Text = Wpqr61
            Beräkning_heatinput.TextBox60A.Text = Wpqr62
            Beräkning_heatinput.TextBox61A.Text = Wpqr63
            Beräkning_heatinput.TextBox62A.Text = Wpqr64
            Beräkning_heatinput.TextBox63A.Text = Wpqr65
            Beräkning_heatinput.TextBox64A.Text = Wpqr66
            Beräkning_heatinput.TextBox66A.Text = Wpqr67
            ' ComboBox5A takes Wpqr68, read from TextBox134. That box is two places after the
            ' unread TextBox132, which matches the stride of 16 on the source side.
            Beräkning_heatinput.ComboBox5A.Text = Wpqr68
            Beräkning_heatinput.TextBox67A.Text = Wpqr69
            Beräkning_heatinput.TextBox68A.Text = Wpqr70
            Beräkning_heatinput.TextBox69A.Text = Wpqr71
            Beräkning_heatinput.TextBox70A.Text = Wpqr72
            Beräkning_heatinput.TextBox71A.Text = Wpqr73
            Beräkning_heatinput.TextBox72A.Text = Wpqr74
            Beräkning_heatinput.TextBox73A.Text = Wpqr75
            Beräkning_heatinput.TextBox74A.Text = Wpqr76
            Beräkning_heatinput.TextBox75A.Text = Wpqr77
            Beräkning_heatinput.TextBox76A.Text = Wpqr78
            Beräkning_heatinput.TextBox77A.Text = Wpqr79
            Beräkning_heatinput.TextBox78A.Text = Wpqr80
            Beräkning_heatinput.TextBox79A.Text = Wpqr81
            Beräkning_heatinput.TextBox81A.Text = Wpqr82
            Beräkning_heatinput.ComboBox6A.Text = Wpqr83
            ' After ComboBox6A no box is skipped and no further combo box follows. Wpqr84 to
            ' Wpqr106 run straight into TextBox82A to TextBox104A, 23 values with a constant
            ' offset of two.
            Beräkning_heatinput.TextBox82A.Text = Wpqr84
            Beräkning_heatinput.TextBox83A.Text = Wpqr85
            Beräkning_heatinput.TextBox84A.Text = Wpqr86
            Beräkning_heatinput.TextBox85A.Text = Wpqr87
            Beräkning_heatinput.TextBox86A.Text = Wpqr88
            Beräkning_heatinput.TextBox87A.Text = Wpqr89
            Beräkning_heatinput.TextBox88A.Text = Wpqr90
            Beräkning_heatinput.TextBox89A.Text = Wpqr91
            Beräkning_heatinput.TextBox90A.Text = Wpqr92
            Beräkning_heatinput.TextBox91A.Text = Wpqr93
            Beräkning_heatinput.TextBox92A.Text = Wpqr94
            Beräkning_heatinput.TextBox93A.Text = Wpqr95
            Beräkning_heatinput.TextBox94A.Text = Wpqr96
            Beräkning_heatinput.TextBox95A.Text = Wpqr97
            Beräkning_heatinput.TextBox96A.Text = Wpqr98
            Beräkning_heatinput.TextBox97A.Text = Wpqr99
            Beräkning_heatinput.TextBox98A.Text = Wpqr100
            Beräkning_heatinput.TextBox99A.Text = Wpqr101
            Beräkning_heatinput.TextBox100A.Text = Wpqr102
            Beräkning_heatinput.TextBox101A.Text = Wpqr103
            Beräkning_heatinput.TextBox102A.Text = Wpqr104
            Beräkning_heatinput.TextBox103A.Text = Wpqr105
            ' Wpqr106 from TextBox173 is the last value of the pass sequence. It fills
            ' TextBox104A, the highest-numbered pass field filled here.
            Beräkning_heatinput.TextBox104A.Text = Wpqr106
            ' The last value comes from Label80, not from a text box, and ends up in TextBox107A.
            Beräkning_heatinput.TextBox107A.Text = Wpqr107

            ' MsgBox is modal. The calculation form appears only after the user dismisses this
            ' message.
            MsgBox("Skickat för beräkningar")

            Dim hyp9 As New Beräkning_heatinput()
            ' Referring to the form by its class name uses the default instance. That is the same
            ' object whose fields were reset and filled above, so it shows the copied data.
            Beräkning_heatinput.Show()
            ' Hide, unlike Close, keeps this form and its entered values alive, so it can be shown
            ' again with the same data.
            Me.Hide()

        Catch ex As Exception
        End Try
    End Sub

End Class
