' Copies the weld data entered in six rows of this form into the variables Svetsdata108 to
' Svetsdata197, and from there into the text boxes of the WPS_sid2 form, then switches the user
' over to that form. All the work happens in one menu click handler, in a fixed order. It reads
' every control into its variable, writes the variables back into this form, writes them into
' WPS_sid2, confirms with a message box, shows WPS_sid2, hides this form and closes
' Värmebehandling. The page-2 fields are filled from the Svetsdata variables, not from this form's
' controls, so the reads must come before those writes.
Partial Public Class Beräkning_heatinput
    Inherits Form

    ''' <summary>
    ''' Every value is copied as plain text with no parsing, so empty or non-numeric entries pass
    ''' through unchanged to page 2.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Both the drop-down button and the item are shaded silver when the transfer is triggered,
        ' and nothing in this handler resets the colour.
        ToolStripDropDownButton1.BackColor = Color.Silver
        ToolStripMenuItem1.BackColor = Color.Silver

        ' The first field is read, echoed back into its own box and pushed to WPS_sid2.TextBox1z
        ' before the Try block, so it reaches page 2 ahead of the rest; an exception in these
        ' lines is not handled by the Catch below.
        Svetsdata108 = TextBox4A.Text
        TextBox4A.Text = Svetsdata108
        Me.Visible = True
        WPS_sid2.TextBox1z.Text = Svetsdata108
        Try
            ' Stage one reads each row into its own run of consecutive Svetsdata variables. Row
            ' one takes Svetsdata108 to Svetsdata123, with two text boxes ahead of its combo box;
            ' each later row starts with one text box, then its combo box, then further text
            ' boxes.
            Svetsdata108 = TextBox4A.Text
            Svetsdata109 = TextBox6A.Text
            Svetsdata110 = ComboBox1A.Text
            Svetsdata111 = TextBox7A.Text
            Svetsdata112 = TextBox8A.Text
            Svetsdata113 = TextBox9A.Text
            Svetsdata114 = TextBox10A.Text
            Svetsdata115 = TextBox11A.Text
            Svetsdata116 = TextBox12A.Text
            Svetsdata117 = TextBox13A.Text
            Svetsdata118 = TextBox14A.Text
            Svetsdata119 = TextBox15A.Text
            Svetsdata120 = TextBox16A.Text
            Svetsdata121 = TextBox17A.Text
            Svetsdata122 = TextBox18A.Text
            Svetsdata123 = TextBox19A.Text

            ' Row two fills Svetsdata124 to Svetsdata138 from TextBox21A, ComboBox2A and
            ' TextBox22A to TextBox34A, and TextBox20A between the rows is not transferred.
            Svetsdata124 = TextBox21A.Text
            Svetsdata125 = ComboBox2A.Text
            Svetsdata126 = TextBox22A.Text
            Svetsdata127 = TextBox23A.Text
            Svetsdata128 = TextBox24A.Text
            Svetsdata129 = TextBox25A.Text
            Svetsdata130 = TextBox26A.Text
            Svetsdata131 = TextBox27A.Text
            Svetsdata132 = TextBox28A.Text
            Svetsdata133 = TextBox29A.Text
            Svetsdata134 = TextBox30A.Text
            Svetsdata135 = TextBox31A.Text
            Svetsdata136 = TextBox32A.Text
            Svetsdata137 = TextBox33A.Text
            Svetsdata138 = TextBox34A.Text

            ' Row three fills Svetsdata139 to Svetsdata153, and TextBox35A is skipped like the
            ' other gap boxes between rows.
            Svetsdata139 = TextBox36A.Text
            Svetsdata140 = ComboBox3A.Text
            Svetsdata141 = TextBox37A.Text
            Svetsdata142 = TextBox38A.Text
            Svetsdata143 = TextBox39A.Text
            Svetsdata144 = TextBox40A.Text
            Svetsdata145 = TextBox41A.Text
            Svetsdata146 = TextBox42A.Text
            Svetsdata147 = TextBox43A.Text
            Svetsdata148 = TextBox44A.Text
            Svetsdata149 = TextBox45A.Text
            Svetsdata150 = TextBox46A.Text
            Svetsdata151 = TextBox47A.Text
            Svetsdata152 = TextBox48A.Text
            Svetsdata153 = TextBox49A.Text

            ' Row four fills Svetsdata154 to Svetsdata168 from TextBox51A, ComboBox4A and
            ' TextBox52A to TextBox64A.
            Svetsdata154 = TextBox51A.Text
            Svetsdata155 = ComboBox4A.Text
            Svetsdata156 = TextBox52A.Text
            Svetsdata157 = TextBox53A.Text
            Svetsdata158 = TextBox54A.Text
            Svetsdata159 = TextBox55A.Text
            Svetsdata160 = TextBox56A.Text
            Svetsdata161 = TextBox57A.Text
            Svetsdata162 = TextBox58A.Text
            Svetsdata163 = TextBox59A.Text
            Svetsdata164 = TextBox60A.Text
            Svetsdata165 = TextBox61A.Text
            Svetsdata166 = TextBox62A.Text
            Svetsdata167 = TextBox63A.Text
            Svetsdata168 = TextBox64A.Text

            ' Row five fills Svetsdata169 to Svetsdata183 from TextBox66A, ComboBox5A and
            ' TextBox67A to TextBox79A.
            Svetsdata169 = TextBox66A.Text
            Svetsdata170 = ComboBox5A.Text
            Svetsdata171 = TextBox67A.Text
            Svetsdata172 = TextBox68A.Text
            Svetsdata173 = TextBox69A.Text
            Svetsdata174 = TextBox70A.Text
            Svetsdata175 = TextBox71A.Text
            Svetsdata176 = TextBox72A.Text
            Svetsdata177 = TextBox73A.Text
            Svetsdata178 = TextBox74A.Text
            Svetsdata179 = TextBox75A.Text
            Svetsdata180 = TextBox76A.Text
            Svetsdata181 = TextBox77A.Text
            Svetsdata182 = TextBox78A.Text
            Svetsdata183 = TextBox79A.Text

            ' Row six fills Svetsdata184 to Svetsdata197 and ends at TextBox93A, one text box
            ' fewer than rows two to five.
            Svetsdata184 = TextBox81A.Text
            Svetsdata185 = ComboBox6A.Text
            Svetsdata186 = TextBox82A.Text
            Svetsdata187 = TextBox83A.Text
            Svetsdata188 = TextBox84A.Text
            Svetsdata189 = TextBox85A.Text
            Svetsdata190 = TextBox86A.Text
            Svetsdata191 = TextBox87A.Text
            Svetsdata192 = TextBox88A.Text
            Svetsdata193 = TextBox89A.Text
            Svetsdata194 = TextBox90A.Text
            Svetsdata195 = TextBox91A.Text
            Svetsdata196 = TextBox92A.Text
            Svetsdata197 = TextBox93A.Text

            ' Stage two writes every variable back into the control it was read from, in the same
            ' order. For the text boxes this restores the same string, and for the combo boxes the
            ' Text assignment sets the displayed text to the stored value.
            TextBox4A.Text = Svetsdata108
            TextBox6A.Text = Svetsdata109
            ComboBox1A.Text = Svetsdata110
            TextBox7A.Text = Svetsdata111
            TextBox8A.Text = Svetsdata112
            TextBox9A.Text = Svetsdata113
            TextBox10A.Text = Svetsdata114
            TextBox11A.Text = Svetsdata115
            TextBox12A.Text = Svetsdata116
            TextBox13A.Text = Svetsdata117
            TextBox14A.Text = Svetsdata118
            TextBox15A.Text = Svetsdata119
            TextBox16A.Text = Svetsdata120
            TextBox17A.Text = Svetsdata121
            TextBox18A.Text = Svetsdata122
            TextBox19A.Text = Svetsdata123

            TextBox21A.Text = Svetsdata124
            ComboBox2A.Text = Svetsdata125
            TextBox22A.Text = Svetsdata126
            TextBox23A.Text = Svetsdata127
            TextBox24A.Text = Svetsdata128
            TextBox25A.Text = Svetsdata129
            TextBox26A.Text = Svetsdata130
            TextBox27A.Text = Svetsdata131
            TextBox28A.Text = Svetsdata132
            TextBox29A.Text = Svetsdata133
            TextBox30A.Text = Svetsdata134
            TextBox31A.Text = Svetsdata135
            TextBox32A.Text = Svetsdata136
            TextBox33A.Text = Svetsdata137
            TextBox34A.Text = Svetsdata138

            TextBox36A.Text = Svetsdata139
            ComboBox3A.Text = Svetsdata140
            TextBox37A.Text = Svetsdata141
            TextBox38A.Text = Svetsdata142
            TextBox39A.Text = Svetsdata143
            TextBox40A.Text = Svetsdata144
            TextBox41A.Text = Svetsdata145
            TextBox42A.Text = Svetsdata146
            TextBox43A.Text = Svetsdata147
            TextBox44A.Text = Svetsdata148
            TextBox45A.Text = Svetsdata149
            TextBox46A.Text = Svetsdata150
            TextBox47A.Text = Svetsdata151
            TextBox48A.Text = Svetsdata152
            TextBox49A.Text = Svetsdata153

            TextBox51A.Text = Svetsdata154
            ComboBox4A.Text = Svetsdata155
            TextBox52A.Text = Svetsdata156
            TextBox53A.Text = Svetsdata157
            TextBox54A.Text = Svetsdata158
            TextBox55A.Text = Svetsdata159
            TextBox56A.Text = Svetsdata160
            TextBox57A.Text = Svetsdata161
            TextBox58A.Text = Svetsdata162
            TextBox59A.Text = Svetsdata163
            TextBox60A.Text = Svetsdata164
            TextBox61A.Text = Svetsdata165
            TextBox62A.Text = Svetsdata166
            TextBox63A.Text = Svetsdata167
            TextBox64A.Text = Svetsdata168

            TextBox66A.Text = Svetsdata169
            ComboBox5A.Text = Svetsdata170
            TextBox67A.Text = Svetsdata171
            TextBox68A.Text = Svetsdata172
            TextBox69A.Text = Svetsdata173
            TextBox70A.Text = Svetsdata174
            TextBox71A.Text = Svetsdata175
            TextBox72A.Text = Svetsdata176
            TextBox73A.Text = Svetsdata177
            TextBox74A.Text = Svetsdata178
            TextBox75A.Text = Svetsdata179
            TextBox76A.Text = Svetsdata180
            TextBox77A.Text = Svetsdata181
            TextBox78A.Text = Svetsdata182
            TextBox79A.Text = Svetsdata183

            TextBox81A.Text = Svetsdata184
            ComboBox6A.Text = Svetsdata185
            TextBox82A.Text = Svetsdata186
            TextBox83A.Text = Svetsdata187
            TextBox84A.Text = Svetsdata188
            TextBox85A.Text = Svetsdata189
            TextBox86A.Text = Svetsdata190
            TextBox87A.Text = Svetsdata191
            TextBox88A.Text = Svetsdata192
            TextBox89A.Text = Svetsdata193
            TextBox90A.Text = Svetsdata194
            TextBox91A.Text = Svetsdata195
            TextBox92A.Text = Svetsdata196
            TextBox93A.Text = Svetsdata197

            ' Stage three fills WPS_sid2 from the variables. The control numbering there shifts by
            ' one per row against this form's numbering, so edits must follow the Svetsdata
            ' number, not the control name.
            Me.Visible = True
            ' In row one, TextBox4A goes to TextBox1z, TextBox6A to TextBox3z, ComboBox1A to
            ' TextBox4z, then TextBoxNA to TextBox(N−2)z. For example, TextBox19A goes through
            ' Svetsdata123 to TextBox17z, and TextBox2z is not written.
            WPS_sid2.TextBox1z.Text = Svetsdata108
            WPS_sid2.TextBox3z.Text = Svetsdata109
            WPS_sid2.TextBox4z.Text = Svetsdata110
            WPS_sid2.TextBox5z.Text = Svetsdata111
            WPS_sid2.TextBox6z.Text = Svetsdata112
            WPS_sid2.TextBox7z.Text = Svetsdata113
            WPS_sid2.TextBox8z.Text = Svetsdata114
            WPS_sid2.TextBox9z.Text = Svetsdata115
            WPS_sid2.TextBox10z.Text = Svetsdata116
            WPS_sid2.TextBox11z.Text = Svetsdata117
            WPS_sid2.TextBox12z.Text = Svetsdata118
            WPS_sid2.TextBox13z.Text = Svetsdata119
            WPS_sid2.TextBox14z.Text = Svetsdata120
            WPS_sid2.TextBox15z.Text = Svetsdata121
            WPS_sid2.TextBox16z.Text = Svetsdata122
            WPS_sid2.TextBox17z.Text = Svetsdata123

            ' Row two shifts by one. TextBox21A goes to TextBox19z, ComboBox2A to TextBox20z, and
            ' TextBoxNA to TextBox(N−1)z, so TextBox34A ends in TextBox33z; TextBox18z is left
            ' untouched.
            WPS_sid2.TextBox19z.Text = Svetsdata124
            WPS_sid2.TextBox20z.Text = Svetsdata125
            WPS_sid2.TextBox21z.Text = Svetsdata126
            WPS_sid2.TextBox22z.Text = Svetsdata127
            WPS_sid2.TextBox23z.Text = Svetsdata128
            WPS_sid2.TextBox24z.Text = Svetsdata129
            WPS_sid2.TextBox25z.Text = Svetsdata130
            WPS_sid2.TextBox26z.Text = Svetsdata131
            WPS_sid2.TextBox27z.Text = Svetsdata132
            WPS_sid2.TextBox28z.Text = Svetsdata133
            WPS_sid2.TextBox29z.Text = Svetsdata134
            WPS_sid2.TextBox30z.Text = Svetsdata135
            WPS_sid2.TextBox31z.Text = Svetsdata136
            WPS_sid2.TextBox32z.Text = Svetsdata137
            WPS_sid2.TextBox33z.Text = Svetsdata138

            ' Row three lines up exactly. TextBox36A goes to TextBox35z, ComboBox3A to TextBox36z,
            ' and TextBox37A to TextBox49A go to TextBox37z to TextBox49z, while TextBox34z is
            ' left untouched.
            WPS_sid2.TextBox35z.Text = Svetsdata139
            WPS_sid2.TextBox36z.Text = Svetsdata140
            WPS_sid2.TextBox37z.Text = Svetsdata141
            WPS_sid2.TextBox38z.Text = Svetsdata142
            WPS_sid2.TextBox39z.Text = Svetsdata143
            WPS_sid2.TextBox40z.Text = Svetsdata144
            WPS_sid2.TextBox41z.Text = Svetsdata145
            WPS_sid2.TextBox42z.Text = Svetsdata146
            WPS_sid2.TextBox43z.Text = Svetsdata147
            WPS_sid2.TextBox44z.Text = Svetsdata148
            WPS_sid2.TextBox45z.Text = Svetsdata149
            WPS_sid2.TextBox46z.Text = Svetsdata150
            WPS_sid2.TextBox47z.Text = Svetsdata151
            WPS_sid2.TextBox48z.Text = Svetsdata152
            WPS_sid2.TextBox49z.Text = Svetsdata153

            ' In row four, TextBox51A goes to TextBox51z, ComboBox4A to TextBox52z, and TextBoxNA
            ' to TextBox(N+1)z. For example, TextBox64A goes through Svetsdata168 to TextBox65z,
            ' and TextBox50z is skipped.
            WPS_sid2.TextBox51z.Text = Svetsdata154
            WPS_sid2.TextBox52z.Text = Svetsdata155
            WPS_sid2.TextBox53z.Text = Svetsdata156
            WPS_sid2.TextBox54z.Text = Svetsdata157
            WPS_sid2.TextBox55z.Text = Svetsdata158
            WPS_sid2.TextBox56z.Text = Svetsdata159
            WPS_sid2.TextBox57z.Text = Svetsdata160
            WPS_sid2.TextBox58z.Text = Svetsdata161
            WPS_sid2.TextBox59z.Text = Svetsdata162
            WPS_sid2.TextBox60z.Text = Svetsdata163
            WPS_sid2.TextBox61z.Text = Svetsdata164
            WPS_sid2.TextBox62z.Text = Svetsdata165
            WPS_sid2.TextBox63z.Text = Svetsdata166
            WPS_sid2.TextBox64z.Text = Svetsdata167
            WPS_sid2.TextBox65z.Text = Svetsdata168

            ' In row five, TextBox66A goes to TextBox67z, ComboBox5A to TextBox68z, and TextBoxNA
            ' to TextBox(N+2)z, ending with TextBox79A in TextBox81z; TextBox66z is skipped.
            WPS_sid2.TextBox67z.Text = Svetsdata169
            WPS_sid2.TextBox68z.Text = Svetsdata170
            WPS_sid2.TextBox69z.Text = Svetsdata171
            WPS_sid2.TextBox70z.Text = Svetsdata172
            WPS_sid2.TextBox71z.Text = Svetsdata173
            WPS_sid2.TextBox72z.Text = Svetsdata174
            WPS_sid2.TextBox73z.Text = Svetsdata175
            WPS_sid2.TextBox74z.Text = Svetsdata176
            WPS_sid2.TextBox75z.Text = Svetsdata177
            WPS_sid2.TextBox76z.Text = Svetsdata178
            WPS_sid2.TextBox77z.Text = Svetsdata179
            WPS_sid2.TextBox78z.Text = Svetsdata180
            WPS_sid2.TextBox79z.Text = Svetsdata181
            WPS_sid2.TextBox80z.Text = Svetsdata182
            WPS_sid2.TextBox81z.Text = Svetsdata183

            ' In row six, TextBox81A goes to TextBox83z, ComboBox6A to TextBox84z, and TextBoxNA
            ' to TextBox(N+3)z, ending with TextBox93A in TextBox96z; TextBox82z is skipped. Combo
            ' box text lands in plain text boxes on page 2, so only the displayed string is
            ' carried over.
            WPS_sid2.TextBox83z.Text = Svetsdata184
            WPS_sid2.TextBox84z.Text = Svetsdata185
            WPS_sid2.TextBox85z.Text = Svetsdata186
            WPS_sid2.TextBox86z.Text = Svetsdata187
            WPS_sid2.TextBox87z.Text = Svetsdata188
            WPS_sid2.TextBox88z.Text = Svetsdata189
            WPS_sid2.TextBox89z.Text = Svetsdata190
            WPS_sid2.TextBox90z.Text = Svetsdata191
            WPS_sid2.TextBox91z.Text = Svetsdata192
            WPS_sid2.TextBox92z.Text = Svetsdata193
            WPS_sid2.TextBox93z.Text = Svetsdata194
            WPS_sid2.TextBox94z.Text = Svetsdata195
            WPS_sid2.TextBox95z.Text = Svetsdata196
            WPS_sid2.TextBox96z.Text = Svetsdata197


            ' The modal message box blocks until it is dismissed, so page 2 is shown only
            ' afterwards. Its text names rows 7 to 12 of WPS page 2, which the six rows above fill
            ' in order.
            MsgBox("Skickat till WPS sid 2 rad 7-12")
            Dim WPS2 As New WPS_sid2
            ' WPS_sid2.Show shows the default form instance, the same one whose text boxes were
            ' filled above, so the copied values appear on the form the user sees.
            WPS_sid2.Show()
            ' Hiding rather than closing keeps this form instance and the contents of its controls
            ' in memory.
            Me.Hide()
            ' The default instance of Värmebehandling is closed only after page 2 has been shown
            ' and this form hidden.
            Värmebehandling.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
