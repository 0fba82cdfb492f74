Partial Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles clicks on ToolStripButton4 by moving 107 values, Svetsdata1 to Svetsdata107, from
    ''' this form into the default WPS form. The work runs in fixed passes. Every slot is read from
    ''' its control here, every control is then written back from its slot, and every slot is copied
    ''' to its WPS control. Only after that is a message shown, WPS displayed and this form hidden.
    ''' The slots are not locals, so they keep their values after the handler returns, and the next
    ''' click overwrites them in the same order.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The button turns silver before anything is copied, so it stays silver even when the
        ' transfer below fails.
        ToolStripButton4.BackColor = System.Drawing.Color.Silver
        ' Slot 1 and WPS TextBox64 are set here, outside the Try, so an exception from these lines
        ' is not handled by the Catch below.
        Svetsdata1 = TextBox1A.Text
        ' TextBox1A is written from slot 1 at once, so it shows the slot's value even if the later
        ' passes stop early; slot 1 is read and written again inside the Try.
        TextBox1A.Text = Svetsdata1

        ' Visible is set to True here and again before the WPS pass; neither changes anything
        ' while the form is already on screen, and only the Hide call at the end takes it off
        ' screen.
        Visible = True
        ' Referencing My.Forms.WPS creates the default WPS instance on first use. Every WPS write
        ' below and the Show call act on that same instance.
        My.Forms.WPS.TextBox64.Text = Svetsdata1
        ' Any exception in here ends the transfer at that point. Slots and WPS fields already
        ' assigned keep their new values and later ones keep their old ones. No message is shown,
        ' WPS is not opened and this form stays visible.
        Try
            ' Slot 1 is read a second time so that the read pass covers the whole run from 1 to
            ' 107 in ascending order; for example, a failure at ComboBox3A leaves slots 1 to 34
            ' updated, slots 35 to 107 untouched, and no control written back.
            Svetsdata1 = TextBox1A.Text
            Svetsdata2 = TextBox2A.Text
            Svetsdata3 = TextBox3A.Text
            Svetsdata4 = TextBox4A.Text
            ' Combo boxes sit at every 15th slot (5, 20, 35, 50, 65 and 80), so ComboBoxkA feeds
            ' slot 15k-10. The text box numbering skips those slots, and every other slot N reads
            ' TextBoxNA.
            Svetsdata5 = ComboBox1A.Text
            Svetsdata6 = TextBox6A.Text
            Svetsdata7 = TextBox7A.Text
            Svetsdata8 = TextBox8A.Text
            Svetsdata9 = TextBox9A.Text
            Svetsdata10 = TextBox10A.Text
            Svetsdata11 = TextBox11A.Text
            Svetsdata12 = TextBox12A.Text
            Svetsdata13 = TextBox13A.Text
            Svetsdata14 = TextBox14A.Text
            Svetsdata15 = TextBox15A.Text
            Svetsdata16 = TextBox16A.Text
            Svetsdata17 = TextBox17A.Text
            Svetsdata18 = TextBox18A.Text
            Svetsdata19 = TextBox19A.Text
            ' Worked example of the combo rule: k = 2 gives 15 × 2 - 10 = 20, so ComboBox2A feeds
            ' slot 20 and the text boxes jump from TextBox19A to TextBox21A.
            Svetsdata20 = ComboBox2A.Text
            Svetsdata21 = TextBox21A.Text
            Svetsdata22 = TextBox22A.Text
            Svetsdata23 = TextBox23A.Text
            Svetsdata24 = TextBox24A.Text
            Svetsdata25 = TextBox25A.Text
            Svetsdata26 = TextBox26A.Text
            Svetsdata27 = TextBox27A.Text
            Svetsdata28 = TextBox28A.Text
            Svetsdata29 = TextBox29A.Text

            Svetsdata30 = TextBox30A.Text
            Svetsdata31 = TextBox31A.Text
            Svetsdata32 = TextBox32A.Text
            Svetsdata33 = TextBox33A.Text
            Svetsdata34 = TextBox34A.Text
            Svetsdata35 = ComboBox3A.Text
            Svetsdata36 = TextBox36A.Text
            Svetsdata37 = TextBox37A.Text
            Svetsdata38 = TextBox38A.Text
            Svetsdata39 = TextBox39A.Text
            Svetsdata40 = TextBox40A.Text
            Svetsdata41 = TextBox41A.Text
            Svetsdata42 = TextBox42A.Text
            Svetsdata43 = TextBox43A.Text
            Svetsdata44 = TextBox44A.Text
            Svetsdata45 = TextBox45A.Text
            Svetsdata46 = TextBox46A.Text
            Svetsdata47 = TextBox47A.Text
            Svetsdata48 = TextBox48A.Text

            Svetsdata49 = TextBox49A.Text
            Svetsdata50 = ComboBox4A.Text
            Svetsdata51 = TextBox51A.Text
            Svetsdata52 = TextBox52A.Text
            Svetsdata53 = TextBox53A.Text
            Svetsdata54 = TextBox54A.Text
            Svetsdata55 = TextBox55A.Text
            Svetsdata56 = TextBox56A.Text
            Svetsdata57 = TextBox57A.Text
            Svetsdata58 = TextBox58A.Text
            Svetsdata59 = TextBox59A.Text
            Svetsdata60 = TextBox60A.Text
            Svetsdata61 = TextBox61A.Text
            Svetsdata62 = TextBox62A.Text
            Svetsdata63 = TextBox63A.Text
            Svetsdata64 = TextBox64A.Text
            ' ComboBox5A follows the same rule: k = 5 gives 15 × 5 - 10 = 65.
            Svetsdata65 = ComboBox5A.Text
            Svetsdata66 = TextBox66A.Text
            Svetsdata67 = TextBox67A.Text
            Svetsdata68 = TextBox68A.Text

            Svetsdata69 = TextBox69A.Text
            Svetsdata70 = TextBox70A.Text
            Svetsdata71 = TextBox71A.Text
            Svetsdata72 = TextBox72A.Text
            Svetsdata73 = TextBox73A.Text
            Svetsdata74 = TextBox74A.Text
            Svetsdata75 = TextBox75A.Text
            Svetsdata76 = TextBox76A.Text
            Svetsdata77 = TextBox77A.Text
            Svetsdata78 = TextBox78A.Text
            Svetsdata79 = TextBox79A.Text
            ' ComboBox6A at k = 6 gives slot 80, the last combo slot; from slot 81 to 107 every
            ' slot comes from the text box with its own number.
            Svetsdata80 = ComboBox6A.Text
            Svetsdata81 = TextBox81A.Text
            Svetsdata82 = TextBox82A.Text
            Svetsdata83 = TextBox83A.Text
            Svetsdata84 = TextBox84A.Text

            Svetsdata85 = TextBox85A.Text
            Svetsdata86 = TextBox86A.Text
            Svetsdata87 = TextBox87A.Text
            Svetsdata88 = TextBox88A.Text
            Svetsdata89 = TextBox89A.Text
            Svetsdata90 = TextBox90A.Text
            Svetsdata91 = TextBox91A.Text
            Svetsdata92 = TextBox92A.Text
            Svetsdata93 = TextBox93A.Text
            Svetsdata94 = TextBox94A.Text
            Svetsdata95 = TextBox95A.Text
            Svetsdata96 = TextBox96A.Text
            Svetsdata97 = TextBox97A.Text
            Svetsdata98 = TextBox98A.Text
            Svetsdata99 = TextBox99A.Text
            Svetsdata100 = TextBox100A.Text

            Svetsdata101 = TextBox101A.Text
            Svetsdata102 = TextBox102A.Text
            Svetsdata103 = TextBox103A.Text
            Svetsdata104 = TextBox104A.Text
            Svetsdata105 = TextBox105A.Text
            Svetsdata106 = TextBox106A.Text
            ' Slot 107 is the last one read, and the write-back and WPS passes below also stop at
            ' 107, so adding a slot means extending all three passes and choosing a WPS target by
            ' hand.
            Svetsdata107 = TextBox107A.Text


            ' After this block each control shows its own slot's value, with slot N paired to the
            ' same control it was read from above.
            TextBox1A.Text = Svetsdata1
            ' The write-back pass relies on the read pass having finished: with the order swapped,
            ' each control would be overwritten with whatever its slot held from an earlier click,
            ' or with the slot's initial value on the first click.
            TextBox2A.Text = Svetsdata2
            TextBox3A.Text = Svetsdata3
            TextBox4A.Text = Svetsdata4
            ComboBox1A.Text = Svetsdata5
            TextBox6A.Text = Svetsdata6
            TextBox7A.Text = Svetsdata7
            TextBox8A.Text = Svetsdata8
            TextBox9A.Text = Svetsdata9
            TextBox10A.Text = Svetsdata10
            TextBox11A.Text = Svetsdata11
            TextBox12A.Text = Svetsdata12
            TextBox13A.Text = Svetsdata13
            TextBox14A.Text = Svetsdata14
            TextBox15A.Text = Svetsdata15
            TextBox16A.Text = Svetsdata16
            TextBox17A.Text = Svetsdata17
            TextBox18A.Text = Svetsdata18
            TextBox19A.Text = Svetsdata19
            ComboBox2A.Text = Svetsdata20
            TextBox21A.Text = Svetsdata21
            TextBox22A.Text = Svetsdata22
            TextBox23A.Text = Svetsdata23
            TextBox24A.Text = Svetsdata24
            TextBox25A.Text = Svetsdata25
            TextBox26A.Text = Svetsdata26
            TextBox27A.Text = Svetsdata27
            TextBox28A.Text = Svetsdata28
            TextBox29A.Text = Svetsdata29

            TextBox30A.Text = Svetsdata30
            TextBox31A.Text = Svetsdata31
            TextBox32A.Text = Svetsdata32
            TextBox33A.Text = Svetsdata33
            TextBox34A.Text = Svetsdata34
            ComboBox3A.Text = Svetsdata35
            TextBox36A.Text = Svetsdata36
            TextBox37A.Text = Svetsdata37
            TextBox38A.Text = Svetsdata38
            TextBox39A.Text = Svetsdata39
            TextBox40A.Text = Svetsdata40
            TextBox41A.Text = Svetsdata41
            TextBox42A.Text = Svetsdata42
            TextBox43A.Text = Svetsdata43
            TextBox44A.Text = Svetsdata44
            TextBox45A.Text = Svetsdata45
            TextBox46A.Text = Svetsdata46
            TextBox47A.Text = Svetsdata47
            TextBox48A.Text = Svetsdata48

            TextBox49A.Text = Svetsdata49
            ComboBox4A.Text = Svetsdata50
            TextBox51A.Text = Svetsdata51
            TextBox52A.Text = Svetsdata52
            TextBox53A.Text = Svetsdata53
            TextBox54A.Text = Svetsdata54
            TextBox55A.Text = Svetsdata55
            TextBox56A.Text = Svetsdata56
            TextBox57A.Text = Svetsdata57
            TextBox58A.Text = Svetsdata58
            TextBox59A.Text = Svetsdata59
            TextBox60A.Text = Svetsdata60
            TextBox61A.Text = Svetsdata61
            TextBox62A.Text = Svetsdata62
            TextBox63A.Text = Svetsdata63
            TextBox64A.Text = Svetsdata64
            ComboBox5A.Text = Svetsdata65
            TextBox66A.Text = Svetsdata66
            TextBox67A.Text = Svetsdata67
            TextBox68A.Text = Svetsdata68

            TextBox69A.Text = Svetsdata69
            TextBox70A.Text = Svetsdata70
            TextBox71A.Text = Svetsdata71
            TextBox72A.Text = Svetsdata72
            TextBox73A.Text = Svetsdata73
            TextBox74A.Text = Svetsdata74
            TextBox75A.Text = Svetsdata75
            TextBox76A.Text = Svetsdata76
            TextBox77A.Text = Svetsdata77
            TextBox78A.Text = Svetsdata78
            TextBox79A.Text = Svetsdata79
            ComboBox6A.Text = Svetsdata80
            TextBox81A.Text = Svetsdata81
            TextBox82A.Text = Svetsdata82
            TextBox83A.Text = Svetsdata83
            TextBox84A.Text = Svetsdata84

            TextBox85A.Text = Svetsdata85
            TextBox86A.Text = Svetsdata86
            TextBox87A.Text = Svetsdata87
            TextBox88A.Text = Svetsdata88
            TextBox89A.Text = Svetsdata89
            TextBox90A.Text = Svetsdata90
            TextBox91A.Text = Svetsdata91
            TextBox92A.Text = Svetsdata92
            TextBox93A.Text = Svetsdata93
            TextBox94A.Text = Svetsdata94
            TextBox95A.Text = Svetsdata95
            TextBox96A.Text = Svetsdata96
            TextBox97A.Text = Svetsdata97
            TextBox98A.Text = Svetsdata98
            TextBox99A.Text = Svetsdata99
            TextBox100A.Text = Svetsdata100

            TextBox101A.Text = Svetsdata101
            TextBox102A.Text = Svetsdata102
            TextBox103A.Text = Svetsdata103
            TextBox104A.Text = Svetsdata104
            TextBox105A.Text = Svetsdata105
            TextBox106A.Text = Svetsdata106
            TextBox107A.Text = Svetsdata107
            ' Visible is set again between the write-back and the WPS pass; as at the top, it only
            ' has an effect if the form is not already shown.
            Visible = True
            ' WPS targets are not a fixed offset from the slot number. Slots 1 to 4 go to
            ' TextBox64 to 67. After that, each combo slot and the slot after it land swapped: 5
            ' goes to TextBox70 and 6 to TextBox69, 20 to 86 and 21 to 85, and so on up to 80 to
            ' 150 and 81 to 149. WPS TextBox68, 84, 100, 116, 132 and 148 are never written here,
            ' so the target for a slot cannot be worked out from its index alone.
            My.Forms.WPS.TextBox64.Text = Svetsdata1
            ' Slots 1 to 4 keep a fixed offset of 63, so slot 2 lands in TextBox65 and slot 4 in
            ' TextBox67.
            My.Forms.WPS.TextBox65.Text = Svetsdata2
            My.Forms.WPS.TextBox66.Text = Svetsdata3
            My.Forms.WPS.TextBox67.Text = Svetsdata4
            ' Slot 5 lands in TextBox70 instead of TextBox68, and slot 6 fills TextBox69, which is
            ' why the next run starts one further along.
            My.Forms.WPS.TextBox70.Text = Svetsdata5
            My.Forms.WPS.TextBox69.Text = Svetsdata6
            ' Within each run between combo pairs the offset is fixed: slots 7 to 19 add 64, so
            ' slot 7 goes to TextBox71 and slot 19 to TextBox83.
            My.Forms.WPS.TextBox71.Text = Svetsdata7
            My.Forms.WPS.TextBox72.Text = Svetsdata8
            My.Forms.WPS.TextBox73.Text = Svetsdata9
            My.Forms.WPS.TextBox74.Text = Svetsdata10
            My.Forms.WPS.TextBox75.Text = Svetsdata11
            My.Forms.WPS.TextBox76.Text = Svetsdata12
            My.Forms.WPS.TextBox77.Text = Svetsdata13
            My.Forms.WPS.TextBox78.Text = Svetsdata14
            My.Forms.WPS.TextBox79.Text = Svetsdata15
            My.Forms.WPS.TextBox80.Text = Svetsdata16
            My.Forms.WPS.TextBox81.Text = Svetsdata17
            My.Forms.WPS.TextBox82.Text = Svetsdata18
            My.Forms.WPS.TextBox83.Text = Svetsdata19
            My.Forms.WPS.TextBox86.Text = Svetsdata20
            My.Forms.WPS.TextBox85.Text = Svetsdata21
            ' Slots 22 to 34 add 65 (22 to TextBox87, 34 to TextBox99), one more than the run
            ' before, because TextBox84 is skipped ahead of the swapped pair in TextBox86 and 85.
            My.Forms.WPS.TextBox87.Text = Svetsdata22
            My.Forms.WPS.TextBox88.Text = Svetsdata23
            My.Forms.WPS.TextBox89.Text = Svetsdata24
            My.Forms.WPS.TextBox90.Text = Svetsdata25
            My.Forms.WPS.TextBox91.Text = Svetsdata26
            My.Forms.WPS.TextBox92.Text = Svetsdata27
            My.Forms.WPS.TextBox93.Text = Svetsdata28
            My.Forms.WPS.TextBox94.Text = Svetsdata29

            My.Forms.WPS.TextBox95.Text = Svetsdata30
            My.Forms.WPS.TextBox96.Text = Svetsdata31
            My.Forms.WPS.TextBox97.Text = Svetsdata32
            My.Forms.WPS.TextBox98.Text = Svetsdata33
            My.Forms.WPS.TextBox99.Text = Svetsdata34
            My.Forms.WPS.TextBox102.Text = Svetsdata35
            My.Forms.WPS.TextBox101.Text = Svetsdata36
            ' Slots 37 to 49 add 66, ending with slot 49 in TextBox115 just before the pair 50 and
            ' 51 in TextBox118 and 117.
            My.Forms.WPS.TextBox103.Text = Svetsdata37
            My.Forms.WPS.TextBox104.Text = Svetsdata38
            My.Forms.WPS.TextBox105.Text = Svetsdata39
            My.Forms.WPS.TextBox106.Text = Svetsdata40
            My.Forms.WPS.TextBox107.Text = Svetsdata41
            My.Forms.WPS.TextBox108.Text = Svetsdata42
            My.Forms.WPS.TextBox109.Text = Svetsdata43
            My.Forms.WPS.TextBox110.Text = Svetsdata44
            My.Forms.WPS.TextBox111.Text = Svetsdata45
            My.Forms.WPS.TextBox112.Text = Svetsdata46
            My.Forms.WPS.TextBox113.Text = Svetsdata47
            My.Forms.WPS.TextBox114.Text = Svetsdata48

            My.Forms.WPS.TextBox115.Text = Svetsdata49
            My.Forms.WPS.TextBox118.Text = Svetsdata50
            My.Forms.WPS.TextBox117.Text = Svetsdata51
            ' Slots 52 to 64 add 67, so 52 goes to TextBox119 and 64 to TextBox131.
            My.Forms.WPS.TextBox119.Text = Svetsdata52
            My.Forms.WPS.TextBox120.Text = Svetsdata53
            My.Forms.WPS.TextBox121.Text = Svetsdata54
            My.Forms.WPS.TextBox122.Text = Svetsdata55
            My.Forms.WPS.TextBox123.Text = Svetsdata56
            My.Forms.WPS.TextBox124.Text = Svetsdata57
            My.Forms.WPS.TextBox125.Text = Svetsdata58
            My.Forms.WPS.TextBox126.Text = Svetsdata59
            My.Forms.WPS.TextBox127.Text = Svetsdata60
            My.Forms.WPS.TextBox128.Text = Svetsdata61
            My.Forms.WPS.TextBox129.Text = Svetsdata62
            My.Forms.WPS.TextBox130.Text = Svetsdata63
            My.Forms.WPS.TextBox131.Text = Svetsdata64
            My.Forms.WPS.TextBox134.Text = Svetsdata65
            My.Forms.WPS.TextBox133.Text = Svetsdata66
            ' Slots 67 to 79 add 68, so 67 goes to TextBox135 and 79 to TextBox147.
            My.Forms.WPS.TextBox135.Text = Svetsdata67
            My.Forms.WPS.TextBox136.Text = Svetsdata68

            My.Forms.WPS.TextBox137.Text = Svetsdata69
            My.Forms.WPS.TextBox138.Text = Svetsdata70
            My.Forms.WPS.TextBox139.Text = Svetsdata71
            My.Forms.WPS.TextBox140.Text = Svetsdata72
            My.Forms.WPS.TextBox141.Text = Svetsdata73
            My.Forms.WPS.TextBox142.Text = Svetsdata74
            My.Forms.WPS.TextBox143.Text = Svetsdata75
            My.Forms.WPS.TextBox144.Text = Svetsdata76
            My.Forms.WPS.TextBox145.Text = Svetsdata77
            My.Forms.WPS.TextBox146.Text = Svetsdata78
            My.Forms.WPS.TextBox147.Text = Svetsdata79
            My.Forms.WPS.TextBox150.Text = Svetsdata80
            My.Forms.WPS.TextBox149.Text = Svetsdata81
            ' After slot 81 there are no more combo pairs, so offset 69 holds unchanged from slot
            ' 82 in TextBox151 through slot 104 in TextBox173.
            My.Forms.WPS.TextBox151.Text = Svetsdata82
            My.Forms.WPS.TextBox152.Text = Svetsdata83
            My.Forms.WPS.TextBox153.Text = Svetsdata84

            My.Forms.WPS.TextBox154.Text = Svetsdata85
            My.Forms.WPS.TextBox155.Text = Svetsdata86
            My.Forms.WPS.TextBox156.Text = Svetsdata87
            My.Forms.WPS.TextBox157.Text = Svetsdata88
            My.Forms.WPS.TextBox158.Text = Svetsdata89
            My.Forms.WPS.TextBox159.Text = Svetsdata90
            My.Forms.WPS.TextBox160.Text = Svetsdata91
            My.Forms.WPS.TextBox161.Text = Svetsdata92
            My.Forms.WPS.TextBox162.Text = Svetsdata93
            My.Forms.WPS.TextBox163.Text = Svetsdata94
            My.Forms.WPS.TextBox164.Text = Svetsdata95
            My.Forms.WPS.TextBox165.Text = Svetsdata96
            My.Forms.WPS.TextBox166.Text = Svetsdata97
            My.Forms.WPS.TextBox167.Text = Svetsdata98
            My.Forms.WPS.TextBox168.Text = Svetsdata99
            My.Forms.WPS.TextBox169.Text = Svetsdata100

            My.Forms.WPS.TextBox170.Text = Svetsdata101
            My.Forms.WPS.TextBox171.Text = Svetsdata102
            My.Forms.WPS.TextBox172.Text = Svetsdata103
            ' Slot 104 in TextBox173 closes the numbered run; the remaining three slots use the
            ' separate targets below.
            My.Forms.WPS.TextBox173.Text = Svetsdata104
            ' The last three slots fall outside the numbered run: 105 goes to TextBox4, 106 to
            ' TextBox8, and 107 to Label80, which shows the value but cannot be edited.
            My.Forms.WPS.TextBox4.Text = Svetsdata105
            ' TextBox4 and TextBox8 lie below TextBox64, where the numbered run starts, so the
            ' offsets above say nothing about them.
            My.Forms.WPS.TextBox8.Text = Svetsdata106
            My.Forms.WPS.Label80.Text = Svetsdata107
            ' MsgBox is modal, so WPS opens only after the user dismisses this message.
            MsgBox("Skickat till WPS sid 1")
            Dim WPS2 As WPS = New WPS
            ' Hide keeps this form instance and its entered values, and only the default WPS
            ' instance filled above is shown.
            My.Forms.WPS.Show()
            ' Hide runs after Show, so WPS is already on screen when this form disappears; if Show
            ' throws, the Catch is reached with this form still visible.
            Hide()
        Catch ex As Exception
            ' The caught exception is only stored in a local and the handler then returns, so
            ' nothing outside it learns where the transfer stopped.
            Dim exe As Exception = ex
        End Try
    End Sub

End Class
