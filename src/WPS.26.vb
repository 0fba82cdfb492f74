Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged fires on every edit, including each keystroke. Typing 12 raises the event first
    ''' with "1", which fills row 1, and then with "12", which fills row 12. Deleting back to "1"
    ''' fills row 1 again. Pasting "12" in one step fills only row 12.
    ''' </summary>
    Private Sub TextBox199_TextChanged(sender As Object, e As EventArgs) Handles TextBox199.TextChanged
        ' The numeric comparisons below cannot convert an empty or non-numeric text, so such a
        ' text leaves the handler here. The left tests compare the string with Nothing, which
        ' Visual Basic treats as an empty string.
        If Not IsNumeric(TextBox199.Text) Then Exit Sub
        ' Comparing the text with an Integer literal converts the text to a Double and compares
        ' numbers, which compiles only with Option Strict Off. So "01" also selects row 1. Numeric
        ' text that matches none of the eighteen literals, such as "0", "19" or "-3", passes the
        ' guard above. It runs every test and copies nothing, leaving all rows as they were.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 1 Then
            ' Rows 1 to 6 are on this form, 16 boxes per row in consecutive runs. Row n starts at
            ' TextBox(67 + 16 × (n − 1)). For example, row 1 is TextBox67 to TextBox82 and row 3
            ' is TextBox99 to TextBox114. Row 6 ends at TextBox162.
            TextBox67.Text = WPS_sid2.TextBox1Q.Text
            ' Column k of the source, TextBoxkQ on WPS_sid2, goes to TextBox(66 + k) in row 1. For
            ' example, TextBox5Q lands in TextBox71 and TextBox16Q in TextBox82.
            TextBox68.Text = WPS_sid2.TextBox2Q.Text
            TextBox69.Text = WPS_sid2.TextBox3Q.Text
            TextBox70.Text = WPS_sid2.TextBox4Q.Text
            TextBox71.Text = WPS_sid2.TextBox5Q.Text
            TextBox72.Text = WPS_sid2.TextBox6Q.Text
            ' Columns are copied in order from 1 to 16. A target whose text changes raises its own
            ' TextChanged, so any handler on, say, TextBox71 runs while TextBox72 to TextBox82
            ' still hold their earlier text. A handler that reads the whole row should not rely on
            ' it being complete at that point.
            TextBox73.Text = WPS_sid2.TextBox7Q.Text
            TextBox74.Text = WPS_sid2.TextBox8Q.Text
            TextBox75.Text = WPS_sid2.TextBox9Q.Text
            TextBox76.Text = WPS_sid2.TextBox10Q.Text
            TextBox77.Text = WPS_sid2.TextBox11Q.Text
            TextBox78.Text = WPS_sid2.TextBox12Q.Text
            TextBox79.Text = WPS_sid2.TextBox13Q.Text
            TextBox80.Text = WPS_sid2.TextBox14Q.Text
            TextBox81.Text = WPS_sid2.TextBox15Q.Text
            ' The sixteen source boxes are read but never cleared. The same values can therefore
            ' be copied into several rows by entering one row number after another in TextBox199.
            TextBox82.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Each block is a separate If rather than an ElseIf. Only one can match, because the
        ' numbers differ, but all eighteen tests run on every change.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 2 Then
            ' Row 2 is TextBox83 to TextBox98, and column k goes to TextBox(82 + k). Whatever the
            ' row held before is overwritten with no check, including with empty text if a source
            ' box is empty.
            TextBox83.Text = WPS_sid2.TextBox1Q.Text
            TextBox84.Text = WPS_sid2.TextBox2Q.Text
            TextBox85.Text = WPS_sid2.TextBox3Q.Text
            TextBox86.Text = WPS_sid2.TextBox4Q.Text
            TextBox87.Text = WPS_sid2.TextBox5Q.Text
            TextBox88.Text = WPS_sid2.TextBox6Q.Text
            TextBox89.Text = WPS_sid2.TextBox7Q.Text
            TextBox90.Text = WPS_sid2.TextBox8Q.Text
            TextBox91.Text = WPS_sid2.TextBox9Q.Text
            TextBox92.Text = WPS_sid2.TextBox10Q.Text
            TextBox93.Text = WPS_sid2.TextBox11Q.Text
            TextBox94.Text = WPS_sid2.TextBox12Q.Text
            TextBox95.Text = WPS_sid2.TextBox13Q.Text
            TextBox96.Text = WPS_sid2.TextBox14Q.Text
            TextBox97.Text = WPS_sid2.TextBox15Q.Text
            TextBox98.Text = WPS_sid2.TextBox16Q.Text
        End If

        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 3 Then
            TextBox99.Text = WPS_sid2.TextBox1Q.Text
            TextBox100.Text = WPS_sid2.TextBox2Q.Text
            TextBox101.Text = WPS_sid2.TextBox3Q.Text
            TextBox102.Text = WPS_sid2.TextBox4Q.Text
            TextBox103.Text = WPS_sid2.TextBox5Q.Text
            TextBox104.Text = WPS_sid2.TextBox6Q.Text
            TextBox105.Text = WPS_sid2.TextBox7Q.Text
            ' Column 8 of row 3 works out as 67 + 16 × 2 + (8 − 1) = 106. Each column adds k − 1
            ' to the row's start.
            TextBox106.Text = WPS_sid2.TextBox8Q.Text
            TextBox107.Text = WPS_sid2.TextBox9Q.Text
            TextBox108.Text = WPS_sid2.TextBox10Q.Text
            TextBox109.Text = WPS_sid2.TextBox11Q.Text
            TextBox110.Text = WPS_sid2.TextBox12Q.Text
            TextBox111.Text = WPS_sid2.TextBox13Q.Text
            TextBox112.Text = WPS_sid2.TextBox14Q.Text
            TextBox113.Text = WPS_sid2.TextBox15Q.Text
            TextBox114.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 4 starts at 67 + 16 × 3 = 115, so the run is TextBox115 to TextBox130, and column 16
        ' lands on 115 + 15 = 130.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 4 Then
            TextBox115.Text = WPS_sid2.TextBox1Q.Text
            TextBox116.Text = WPS_sid2.TextBox2Q.Text
            TextBox117.Text = WPS_sid2.TextBox3Q.Text
            TextBox118.Text = WPS_sid2.TextBox4Q.Text
            TextBox119.Text = WPS_sid2.TextBox5Q.Text
            TextBox120.Text = WPS_sid2.TextBox6Q.Text
            TextBox121.Text = WPS_sid2.TextBox7Q.Text
            TextBox122.Text = WPS_sid2.TextBox8Q.Text
            TextBox123.Text = WPS_sid2.TextBox9Q.Text
            TextBox124.Text = WPS_sid2.TextBox10Q.Text
            TextBox125.Text = WPS_sid2.TextBox11Q.Text
            TextBox126.Text = WPS_sid2.TextBox12Q.Text
            TextBox127.Text = WPS_sid2.TextBox13Q.Text
            TextBox128.Text = WPS_sid2.TextBox14Q.Text
            TextBox129.Text = WPS_sid2.TextBox15Q.Text
            TextBox130.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 5 starts at 67 + 16 × 4 = 131 and ends at TextBox146, directly before row 6 begins
        ' at 147.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 5 Then
            TextBox131.Text = WPS_sid2.TextBox1Q.Text
            TextBox132.Text = WPS_sid2.TextBox2Q.Text
            TextBox133.Text = WPS_sid2.TextBox3Q.Text
            TextBox134.Text = WPS_sid2.TextBox4Q.Text
            TextBox135.Text = WPS_sid2.TextBox5Q.Text
            TextBox136.Text = WPS_sid2.TextBox6Q.Text
            TextBox137.Text = WPS_sid2.TextBox7Q.Text
            TextBox138.Text = WPS_sid2.TextBox8Q.Text
            TextBox139.Text = WPS_sid2.TextBox9Q.Text
            TextBox140.Text = WPS_sid2.TextBox10Q.Text
            TextBox141.Text = WPS_sid2.TextBox11Q.Text
            TextBox142.Text = WPS_sid2.TextBox12Q.Text
            TextBox143.Text = WPS_sid2.TextBox13Q.Text
            TextBox144.Text = WPS_sid2.TextBox14Q.Text
            TextBox145.Text = WPS_sid2.TextBox15Q.Text
            TextBox146.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 6 is the last row held on this form, and TextBox162 is the highest target on it.
        ' Entering 6 changes nothing on WPS_sid2, while any value from 7 to 18 changes nothing on
        ' this form apart from TextBox199 itself.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 6 Then
            ' Column k of row 6 goes to TextBox(146 + k). So TextBox1Q fills TextBox147 and
            ' TextBox9Q fills TextBox155.
            TextBox147.Text = WPS_sid2.TextBox1Q.Text
            TextBox148.Text = WPS_sid2.TextBox2Q.Text
            TextBox149.Text = WPS_sid2.TextBox3Q.Text
            TextBox150.Text = WPS_sid2.TextBox4Q.Text
            TextBox151.Text = WPS_sid2.TextBox5Q.Text
            TextBox152.Text = WPS_sid2.TextBox6Q.Text
            TextBox153.Text = WPS_sid2.TextBox7Q.Text
            TextBox154.Text = WPS_sid2.TextBox8Q.Text
            TextBox155.Text = WPS_sid2.TextBox9Q.Text
            TextBox156.Text = WPS_sid2.TextBox10Q.Text
            TextBox157.Text = WPS_sid2.TextBox11Q.Text
            TextBox158.Text = WPS_sid2.TextBox12Q.Text
            TextBox159.Text = WPS_sid2.TextBox13Q.Text
            TextBox160.Text = WPS_sid2.TextBox14Q.Text
            TextBox161.Text = WPS_sid2.TextBox15Q.Text
            TextBox162.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' From row 7 on, both the source and the targets are on WPS_sid2. The targets are the
        ' boxes whose names end in z.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 7 Then
            ' Row 7 is TextBox1z to TextBox16z. Assigning Text to a box raises that box's own
            ' TextChanged, so any handler on these target boxes runs during the copy.
            WPS_sid2.TextBox1z.Text = WPS_sid2.TextBox1Q.Text
            ' In row 7 both sides use the same number, TextBoxkQ into TextBoxkz, so column 2
            ' copies TextBox2Q into TextBox2z.
            WPS_sid2.TextBox2z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox3z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox4z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox5z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox6z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox7z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox8z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox9z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox10z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox11z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox12z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox13z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox14z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox15z.Text = WPS_sid2.TextBox15Q.Text
            ' The last box of row 7 is TextBox16z, and row 8 carries on at TextBox17z with no gap
            ' in the z numbering.
            WPS_sid2.TextBox16z.Text = WPS_sid2.TextBox16Q.Text

        End If

        ' Row 8 is TextBox17z to TextBox32z, one run of 16 after row 7.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 8 Then
            ' In rows 7 to 12 a z target is numbered 16 × (n − 7) + k. For row 8, column 1 gives
            ' 16 + 1 = 17 and column 16 gives 16 + 16 = 32.
            WPS_sid2.TextBox17z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox18z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox19z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox20z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox21z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox22z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox23z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox24z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox25z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox26z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox27z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox28z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox29z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox30z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox31z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox32z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 9 is TextBox33z to TextBox48z: 16 × 2 + 1 = 33 for column 1 and 32 + 16 = 48 for
        ' column 16.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 9 Then
            WPS_sid2.TextBox33z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox34z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox35z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox36z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox37z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox38z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox39z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox40z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox41z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox42z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox43z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox44z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox45z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox46z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox47z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox48z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 10 is TextBox49z to TextBox64z, from 16 × 3 + 1 = 49 for column 1.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 10 Then
            WPS_sid2.TextBox49z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox50z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox51z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox52z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox53z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox54z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox55z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox56z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox57z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox58z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox59z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox60z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox61z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox62z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox63z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox64z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 11 is TextBox65z to TextBox80z. Column 3, TextBox3Q, goes to 64 + 3 = TextBox67z.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 11 Then
            WPS_sid2.TextBox65z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox66z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox67z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox68z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox69z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox70z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox71z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox72z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox73z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox74z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox75z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox76z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox77z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox78z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox79z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox80z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 12 is TextBox81z to TextBox96z, and it closes the unbroken numbering that starts at
        ' TextBox1z. Row 13 does not start at TextBox97z, so the rows 7 to 12 formula, 16 × (n −
        ' 7) + k, does not give the names used from row 13 on. Use the formula given inside the
        ' row 13 block instead.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 12 Then
            WPS_sid2.TextBox81z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox82z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox83z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox84z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox85z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox86z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox87z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox88z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox89z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox90z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox91z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox92z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox93z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox94z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox95z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox96z.Text = WPS_sid2.TextBox16Q.Text
        End If

        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 13 Then
            ' Row 13 starts at TextBox103z. From here each row is again a run of 16: row n starts
            ' at TextBox(103 + 16 × (n − 13))z. For example, row 15 is TextBox135z to TextBox150z.
            WPS_sid2.TextBox103z.Text = WPS_sid2.TextBox1Q.Text
            ' Column k of row 13 goes to TextBox(102 + k)z. So TextBox2Q lands in TextBox104z and
            ' TextBox16Q in TextBox118z.
            WPS_sid2.TextBox104z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox105z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox106z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox107z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox108z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox109z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox110z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox111z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox112z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox113z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox114z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox115z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox116z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox117z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox118z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 14 starts at 103 + 16 = 119 and ends at 119 + 15 = TextBox134z.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 14 Then
            WPS_sid2.TextBox119z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox120z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox121z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox122z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox123z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox124z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox125z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox126z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox127z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox128z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox129z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox130z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox131z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox132z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox133z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox134z.Text = WPS_sid2.TextBox16Q.Text
        End If

        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 15 Then
            WPS_sid2.TextBox135z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox136z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox137z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox138z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox139z.Text = WPS_sid2.TextBox5Q.Text
            ' Column 6 of row 15 works out as 103 + 16 × 2 + (6 − 1) = 140, so TextBox6Q goes to
            ' TextBox140z.
            WPS_sid2.TextBox140z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox141z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox142z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox143z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox144z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox145z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox146z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox147z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox148z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox149z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox150z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 16 starts at 103 + 16 × 3 = 151 and ends at TextBox166z.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 16 Then
            WPS_sid2.TextBox151z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox152z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox153z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox154z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox155z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox156z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox157z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox158z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox159z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox160z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox161z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox162z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox163z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox164z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox165z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox166z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 17 starts at 103 + 16 × 4 = 167 and ends at TextBox182z. Row 18 follows directly at
        ' TextBox183z.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 17 Then
            WPS_sid2.TextBox167z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox168z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox169z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox170z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox171z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox172z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox173z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox174z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox175z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox176z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox177z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox178z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox179z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox180z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox181z.Text = WPS_sid2.TextBox15Q.Text
            WPS_sid2.TextBox182z.Text = WPS_sid2.TextBox16Q.Text
        End If

        ' Row 18 is the last row, TextBox183z to TextBox198z. Adding a row means adding another
        ' block with its own target run. The number typed in TextBox199 is matched against these
        ' literals, not computed from box names.
        If TextBox199.Text > Nothing AndAlso TextBox199.Text = 18 Then
            ' Row 18's column k is TextBox(182 + k)z. So TextBox1Q lands in TextBox183z and
            ' TextBox16Q in TextBox198z, the highest z name written by this handler.
            WPS_sid2.TextBox183z.Text = WPS_sid2.TextBox1Q.Text
            WPS_sid2.TextBox184z.Text = WPS_sid2.TextBox2Q.Text
            WPS_sid2.TextBox185z.Text = WPS_sid2.TextBox3Q.Text
            WPS_sid2.TextBox186z.Text = WPS_sid2.TextBox4Q.Text
            WPS_sid2.TextBox187z.Text = WPS_sid2.TextBox5Q.Text
            WPS_sid2.TextBox188z.Text = WPS_sid2.TextBox6Q.Text
            WPS_sid2.TextBox189z.Text = WPS_sid2.TextBox7Q.Text
            WPS_sid2.TextBox190z.Text = WPS_sid2.TextBox8Q.Text
            WPS_sid2.TextBox191z.Text = WPS_sid2.TextBox9Q.Text
            WPS_sid2.TextBox192z.Text = WPS_sid2.TextBox10Q.Text
            WPS_sid2.TextBox193z.Text = WPS_sid2.TextBox11Q.Text
            WPS_sid2.TextBox194z.Text = WPS_sid2.TextBox12Q.Text
            WPS_sid2.TextBox195z.Text = WPS_sid2.TextBox13Q.Text
            WPS_sid2.TextBox196z.Text = WPS_sid2.TextBox14Q.Text
            WPS_sid2.TextBox197z.Text = WPS_sid2.TextBox15Q.Text
            ' This is the last assignment of the handler. Nothing after it resets TextBox199 or
            ' the source boxes, so entering the same number again copies the current source values
            ' over that row once more.
            WPS_sid2.TextBox198z.Text = WPS_sid2.TextBox16Q.Text
        End If

    End Sub

End Class
