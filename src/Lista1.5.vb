Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot N fills TextBox(2+18(N-1))c through TextBox(8+18(N-1))c and TextBox(24+N) from the
    ''' prepared labels. Slots outside 1 to 10 change nothing. The texts are copied once, so later
    ''' label changes do not reach a row that is already filled.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SelectedItem is an Object, so this comparison is late-bound and only compiles with
        ' Option Strict Off. An item 3 and an item "3" both match 3. Nothing counts as 0 and
        ' matches no slot. An item whose text is not a number throws InvalidCastException here.
        If ListBox1.SelectedItem = 1 Then
            ' For slot 1 the formula gives 2 + 18 × 0 = 2, so the row is TextBox2c to TextBox8c.
            ' Every slot in every list keeps the same field order: Label80 first, Label81 second,
            ' then three list-specific labels, then Label83 and Label79, except in ListBox4, where
            ' the last two come the other way round.
            TextBox2c.Text = Label80.Text
            TextBox3c.Text = Label81.Text
            ' Fields three to five are the only ones whose sources depend on the list. After
            ' Button4, Label72 and Label27 both read "2", so slot 1 here writes "2" into TextBox5c
            ' and TextBox6c. Label70 is not touched by Button4, so TextBox4c keeps getting
            ' Label70's earlier text.
            TextBox4c.Text = Label70.Text
            TextBox5c.Text = Label72.Text
            TextBox6c.Text = Label27.Text
            TextBox7c.Text = Label83.Text
            TextBox8c.Text = Label79.Text
            ' ClearSelected raises SelectedIndexChanged on the other lists. Their handlers then
            ' find no selected item and write nothing, so only the list picked here fills the row,
            ' and the other lists end with no selection.
            ListBox2.ClearSelected()
            ' The cleared list's handler matches no slot, so it calls no ClearSelected of its own.
            ' ListBox1 therefore keeps its selection, and the chain stops after one level instead
            ' of bouncing back and forth between the lists.
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            ' TextBox25 to TextBox34 take Label108 for slots 1 to 10. This numbering is separate
            ' from the TextBoxNc fields.
            TextBox25.Text = Label108.Text
        End If
        ' 2 + 18 × 1 = 20, so slot 2 fills TextBox20c to TextBox26c. TextBox26 below is the
        ' Label108 box, a different control from TextBox26c.
        If ListBox1.SelectedItem = 2 Then
            TextBox20c.Text = Label80.Text
            TextBox21c.Text = Label81.Text
            TextBox22c.Text = Label70.Text
            TextBox23c.Text = Label72.Text
            TextBox24c.Text = Label27.Text
            TextBox25c.Text = Label83.Text
            TextBox26c.Text = Label79.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            TextBox26.Text = Label108.Text
        End If
        ' Each slot test is its own If, not ElseIf, so every event evaluates all ten late-bound
        ' comparisons even after a match. Only one can be true, because the slot numbers differ. A
        ' matching body never changes ListBox1's own selection, so a later test never sees a
        ' different item.
        If ListBox1.SelectedItem = 3 Then
            ' Slot 3: 2 + 18 × 2 = 38, so this row is TextBox38c to TextBox44c, and 24 + 3 = 27
            ' gives TextBox27 for Label108.
            TextBox38c.Text = Label80.Text
            TextBox39c.Text = Label81.Text
            TextBox40c.Text = Label70.Text
            TextBox41c.Text = Label72.Text
            TextBox42c.Text = Label27.Text
            TextBox43c.Text = Label83.Text
            TextBox44c.Text = Label79.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            TextBox27.Text = Label108.Text
        End If
        If ListBox1.SelectedItem = 4 Then
            ' Slot 4: 2 + 18 × 3 = 56, ending at 62, with 24 + 4 = 28 for the Label108 box. Rows
            ' start 18 apart but use only seven boxes, so numbers in the gaps, such as TextBox9c
            ' to TextBox19c, are written by none of these handlers.
            TextBox56c.Text = Label80.Text
            TextBox57c.Text = Label81.Text
            TextBox58c.Text = Label70.Text
            TextBox59c.Text = Label72.Text
            TextBox60c.Text = Label27.Text
            TextBox61c.Text = Label83.Text
            TextBox62c.Text = Label79.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            TextBox28.Text = Label108.Text
        End If
        If ListBox1.SelectedItem = 5 Then
            ' Slot 5: 2 + 18 × 4 = 74, so the row runs from TextBox74c to TextBox80c, and 24 + 5 =
            ' 29.
            TextBox74c.Text = Label80.Text
            TextBox75c.Text = Label81.Text
            TextBox76c.Text = Label70.Text
            TextBox77c.Text = Label72.Text
            TextBox78c.Text = Label27.Text
            TextBox79c.Text = Label83.Text
            TextBox80c.Text = Label79.Text
            ' Writing this before or after the ClearSelected calls gives the same result, since
            ' the cleared lists' handlers write nothing.
            TextBox29.Text = Label108.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox1.SelectedItem = 6 Then
            ' Slot 6: 2 + 18 × 5 = 92, so the row is TextBox92c to TextBox98c, and 24 + 6 = 30
            ' gives TextBox30.
            TextBox92c.Text = Label80.Text
            TextBox93c.Text = Label81.Text
            TextBox94c.Text = Label70.Text
            TextBox95c.Text = Label72.Text
            TextBox96c.Text = Label27.Text
            TextBox97c.Text = Label83.Text
            TextBox98c.Text = Label79.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            TextBox30.Text = Label108.Text
        End If
        If ListBox1.SelectedItem = 7 Then
            ' Slot 7: 2 + 18 × 6 = 110, so the row is TextBox110c to TextBox116c, with TextBox31
            ' for Label108.
            TextBox110c.Text = Label80.Text
            TextBox111c.Text = Label81.Text
            TextBox112c.Text = Label70.Text
            TextBox113c.Text = Label72.Text
            TextBox114c.Text = Label27.Text
            TextBox115c.Text = Label83.Text
            TextBox116c.Text = Label79.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            TextBox31.Text = Label108.Text
        End If
        If ListBox1.SelectedItem = 8 Then
            ' Slot 8: 2 + 18 × 7 = 128, so the row is TextBox128c to TextBox134c, with TextBox32
            ' for Label108.
            TextBox128c.Text = Label80.Text
            TextBox129c.Text = Label81.Text
            TextBox130c.Text = Label70.Text
            TextBox131c.Text = Label72.Text
            TextBox132c.Text = Label27.Text
            TextBox133c.Text = Label83.Text
            TextBox134c.Text = Label79.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
            TextBox32.Text = Label108.Text
        End If
        If ListBox1.SelectedItem = 9 Then
            ' Slot 9: 2 + 18 × 8 = 146, so the row is TextBox146c to TextBox152c, and 24 + 9 = 33.
            TextBox146c.Text = Label80.Text
            TextBox147c.Text = Label81.Text
            TextBox148c.Text = Label70.Text
            TextBox149c.Text = Label72.Text
            TextBox150c.Text = Label27.Text
            TextBox151c.Text = Label83.Text
            TextBox152c.Text = Label79.Text
            ' As in slot 5, the Label108 box is written before the other lists are cleared. The
            ' order has no effect on the result.
            TextBox33.Text = Label108.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' 2 + 18 × 9 = 164, so slot 10 fills TextBox164c to TextBox170c and TextBox34.
        If ListBox1.SelectedItem = 10 Then
            TextBox164c.Text = Label80.Text
            TextBox165c.Text = Label81.Text
            TextBox166c.Text = Label70.Text
            TextBox167c.Text = Label72.Text
            TextBox168c.Text = Label27.Text
            TextBox169c.Text = Label83.Text
            TextBox170c.Text = Label79.Text
            ' An item of 0, a negative number or 11 or more reaches no If. The handler then ends
            ' without writing anything and without clearing ListBox2 to ListBox4, so those lists
            ' keep any selection they had.
            TextBox34.Text = Label108.Text
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
    End Sub

    ''' <summary>
    ''' Fills the same rows as ListBox1. Only the third to fifth fields differ, taking Label71,
    ''' Label73 and Label63 instead of Label70, Label72 and Label27. Label80, Label81, Label83,
    ''' Label79 and Label108 feed every list.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' All four lists write the same row for a given slot, so the list picked last decides that
        ' row. Rows filled earlier from other slots keep their values.
        If ListBox2.SelectedItem = 1 Then
            ' Fields one, two, six and seven and the Label108 box get the same texts as from
            ' ListBox1. Picking slot 1 here after picking it in ListBox1 therefore changes only
            ' TextBox4c to TextBox6c, unless the labels changed in between.
            TextBox2c.Text = Label80.Text
            TextBox3c.Text = Label81.Text
            ' Button4 sets Label73 and Label63 to "2" but leaves Label71 alone. After a reset,
            ' slot 1 here writes "2" into TextBox5c and TextBox6c, and TextBox4c gets Label71's
            ' earlier text.
            TextBox4c.Text = Label71.Text
            TextBox5c.Text = Label73.Text
            TextBox6c.Text = Label63.Text
            TextBox7c.Text = Label83.Text
            TextBox8c.Text = Label79.Text
            TextBox25.Text = Label108.Text
            ' This list's clears always come after its Label108 box is written. ListBox2 itself
            ' keeps its selection, while the other three end empty.
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox2.SelectedItem = 2 Then
            TextBox20c.Text = Label80.Text
            TextBox21c.Text = Label81.Text
            TextBox22c.Text = Label71.Text
            TextBox23c.Text = Label73.Text
            TextBox24c.Text = Label63.Text
            TextBox25c.Text = Label83.Text
            TextBox26c.Text = Label79.Text
            TextBox26.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' Slot 3 writes the same boxes as ListBox1's slot 3, TextBox38c to TextBox44c plus
        ' TextBox27. Only TextBox40c to TextBox42c receive different sources.
        If ListBox2.SelectedItem = 3 Then
            TextBox38c.Text = Label80.Text
            TextBox39c.Text = Label81.Text
            TextBox40c.Text = Label71.Text
            TextBox41c.Text = Label73.Text
            TextBox42c.Text = Label63.Text
            TextBox43c.Text = Label83.Text
            TextBox44c.Text = Label79.Text
            TextBox27.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' Worked case: ListBox1 slot 4 writes Label70 into TextBox58c, and ListBox2 slot 4 writes
        ' Label71 there. Whichever list was picked last decides the box.
        If ListBox2.SelectedItem = 4 Then
            TextBox56c.Text = Label80.Text
            TextBox57c.Text = Label81.Text
            TextBox58c.Text = Label71.Text
            TextBox59c.Text = Label73.Text
            TextBox60c.Text = Label63.Text
            TextBox61c.Text = Label83.Text
            TextBox62c.Text = Label79.Text
            TextBox28.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox2.SelectedItem = 5 Then
            TextBox74c.Text = Label80.Text
            TextBox75c.Text = Label81.Text
            TextBox76c.Text = Label71.Text
            TextBox77c.Text = Label73.Text
            TextBox78c.Text = Label63.Text
            TextBox79c.Text = Label83.Text
            TextBox80c.Text = Label79.Text
            TextBox29.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' Slot 6 here fills TextBox94c to TextBox96c from Label71, Label73 and Label63, in that
        ' order.
        If ListBox2.SelectedItem = 6 Then
            TextBox92c.Text = Label80.Text
            TextBox93c.Text = Label81.Text
            TextBox94c.Text = Label71.Text
            TextBox95c.Text = Label73.Text
            TextBox96c.Text = Label63.Text
            TextBox97c.Text = Label83.Text
            TextBox98c.Text = Label79.Text
            TextBox30.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox2.SelectedItem = 7 Then
            TextBox110c.Text = Label80.Text
            TextBox111c.Text = Label81.Text
            TextBox112c.Text = Label71.Text
            TextBox113c.Text = Label73.Text
            TextBox114c.Text = Label63.Text
            TextBox115c.Text = Label83.Text
            TextBox116c.Text = Label79.Text
            TextBox31.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox2.SelectedItem = 8 Then
            TextBox128c.Text = Label80.Text
            TextBox129c.Text = Label81.Text
            TextBox130c.Text = Label71.Text
            TextBox131c.Text = Label73.Text
            TextBox132c.Text = Label63.Text
            TextBox133c.Text = Label83.Text
            TextBox134c.Text = Label79.Text
            TextBox32.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' Slot 9 puts Label63 into TextBox150c, where ListBox1 puts Label27. After a reset both
        ' labels read "2", so the box shows "2" whichever list wrote it.
        If ListBox2.SelectedItem = 9 Then
            TextBox146c.Text = Label80.Text
            TextBox147c.Text = Label81.Text
            TextBox148c.Text = Label71.Text
            TextBox149c.Text = Label73.Text
            TextBox150c.Text = Label63.Text
            TextBox151c.Text = Label83.Text
            TextBox152c.Text = Label79.Text
            TextBox33.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox2.SelectedItem = 10 Then
            TextBox164c.Text = Label80.Text
            TextBox165c.Text = Label81.Text
            TextBox166c.Text = Label71.Text
            TextBox167c.Text = Label73.Text
            TextBox168c.Text = Label63.Text
            TextBox169c.Text = Label83.Text
            TextBox170c.Text = Label79.Text
            TextBox34.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
            ListBox4.ClearSelected()
        End If
    End Sub

    ''' <summary>
    ''' Fields three to five take Label82, Label65 and Label26. Comparison and clearing work as in
    ''' ListBox1.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' Button4 never touches Label82, and it empties Label65 without refilling it. After a
        ' reset, this list writes Label82's earlier text to field three, empty text to field four
        ' and "2" from Label26 to field five.
        If ListBox3.SelectedItem = 1 Then
            TextBox2c.Text = Label80.Text
            TextBox3c.Text = Label81.Text
            TextBox4c.Text = Label82.Text
            TextBox5c.Text = Label65.Text
            TextBox6c.Text = Label26.Text
            TextBox7c.Text = Label83.Text
            TextBox8c.Text = Label79.Text
            TextBox25.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox3.SelectedItem = 2 Then
            TextBox20c.Text = Label80.Text
            TextBox21c.Text = Label81.Text
            TextBox22c.Text = Label82.Text
            TextBox23c.Text = Label65.Text
            TextBox24c.Text = Label26.Text
            TextBox25c.Text = Label83.Text
            TextBox26c.Text = Label79.Text
            TextBox26.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' For slot 3 those list-specific fields are TextBox40c from Label82, TextBox41c from
        ' Label65 and TextBox42c from Label26.
        If ListBox3.SelectedItem = 3 Then
            TextBox38c.Text = Label80.Text
            TextBox39c.Text = Label81.Text
            TextBox40c.Text = Label82.Text
            TextBox41c.Text = Label65.Text
            TextBox42c.Text = Label26.Text
            TextBox43c.Text = Label83.Text
            TextBox44c.Text = Label79.Text
            TextBox27.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox3.SelectedItem = 4 Then
            TextBox56c.Text = Label80.Text
            TextBox57c.Text = Label81.Text
            TextBox58c.Text = Label82.Text
            TextBox59c.Text = Label65.Text
            TextBox60c.Text = Label26.Text
            TextBox61c.Text = Label83.Text
            TextBox62c.Text = Label79.Text
            TextBox28.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' Slot 5 writes Label82, Label65 and Label26 into TextBox76c, TextBox77c and TextBox78c.
        ' TextBox79c gets Label83 and TextBox80c gets Label79, as in ListBox1 and ListBox2.
        If ListBox3.SelectedItem = 5 Then
            TextBox74c.Text = Label80.Text
            TextBox75c.Text = Label81.Text
            TextBox76c.Text = Label82.Text
            TextBox77c.Text = Label65.Text
            TextBox78c.Text = Label26.Text
            TextBox79c.Text = Label83.Text
            TextBox80c.Text = Label79.Text
            TextBox29.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox3.SelectedItem = 6 Then
            TextBox92c.Text = Label80.Text
            TextBox93c.Text = Label81.Text
            TextBox94c.Text = Label82.Text
            TextBox95c.Text = Label65.Text
            TextBox96c.Text = Label26.Text
            TextBox97c.Text = Label83.Text
            TextBox98c.Text = Label79.Text
            TextBox30.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox3.SelectedItem = 7 Then
            TextBox110c.Text = Label80.Text
            TextBox111c.Text = Label81.Text
            TextBox112c.Text = Label82.Text
            TextBox113c.Text = Label65.Text
            TextBox114c.Text = Label26.Text
            TextBox115c.Text = Label83.Text
            TextBox116c.Text = Label79.Text
            TextBox31.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox3.SelectedItem = 8 Then
            TextBox128c.Text = Label80.Text
            TextBox129c.Text = Label81.Text
            TextBox130c.Text = Label82.Text
            TextBox131c.Text = Label65.Text
            TextBox132c.Text = Label26.Text
            TextBox133c.Text = Label83.Text
            TextBox134c.Text = Label79.Text
            TextBox32.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        ' Slot 9 places Label26 in TextBox150c. With ListBox1 that box gets Label27, and with
        ' ListBox2 it gets Label63.
        If ListBox3.SelectedItem = 9 Then
            TextBox146c.Text = Label80.Text
            TextBox147c.Text = Label81.Text
            TextBox148c.Text = Label82.Text
            TextBox149c.Text = Label65.Text
            TextBox150c.Text = Label26.Text
            TextBox151c.Text = Label83.Text
            TextBox152c.Text = Label79.Text
            TextBox33.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
        If ListBox3.SelectedItem = 10 Then
            TextBox164c.Text = Label80.Text
            TextBox165c.Text = Label81.Text
            TextBox166c.Text = Label82.Text
            TextBox167c.Text = Label65.Text
            TextBox168c.Text = Label26.Text
            TextBox169c.Text = Label83.Text
            TextBox170c.Text = Label79.Text
            TextBox34.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox4.ClearSelected()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same sources as ListBox3, except that the sixth field takes Label79 and the seventh
    ''' takes Label83. This is the other way round from the other three lists.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' Fields three to five match ListBox3, so for slot 1 the two lists differ only in
        ' TextBox7c and TextBox8c. Picking slot 1 in ListBox3 and then in ListBox4 swaps those two
        ' boxes, as long as Label79 and Label83 hold different texts.
        If ListBox4.SelectedItem = 1 Then
            TextBox2c.Text = Label80.Text
            TextBox3c.Text = Label81.Text
            TextBox4c.Text = Label82.Text
            TextBox5c.Text = Label65.Text
            TextBox6c.Text = Label26.Text
            ' Button4 empties both Label79 and Label83 and refills neither. Right after a reset,
            ' the swap between ListBox3 and ListBox4 shows no difference.
            TextBox7c.Text = Label79.Text
            TextBox8c.Text = Label83.Text
            TextBox25.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 2 Then
            TextBox20c.Text = Label80.Text
            TextBox21c.Text = Label81.Text
            TextBox22c.Text = Label82.Text
            TextBox23c.Text = Label65.Text
            TextBox24c.Text = Label26.Text
            TextBox25c.Text = Label79.Text
            TextBox26c.Text = Label83.Text
            TextBox26.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 3 Then
            TextBox38c.Text = Label80.Text
            TextBox39c.Text = Label81.Text
            TextBox40c.Text = Label82.Text
            TextBox41c.Text = Label65.Text
            TextBox42c.Text = Label26.Text
            TextBox43c.Text = Label79.Text
            TextBox44c.Text = Label83.Text
            TextBox27.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 4 Then
            TextBox56c.Text = Label80.Text
            TextBox57c.Text = Label81.Text
            TextBox58c.Text = Label82.Text
            TextBox59c.Text = Label65.Text
            TextBox60c.Text = Label26.Text
            TextBox61c.Text = Label79.Text
            TextBox62c.Text = Label83.Text
            TextBox28.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 5 Then
            TextBox74c.Text = Label80.Text
            TextBox75c.Text = Label81.Text
            TextBox76c.Text = Label82.Text
            TextBox77c.Text = Label65.Text
            TextBox78c.Text = Label26.Text
            ' Slot 5 here puts Label79 into TextBox79c and Label83 into TextBox80c. ListBox1 to
            ' ListBox3 put Label83 into TextBox79c.
            TextBox79c.Text = Label79.Text
            TextBox80c.Text = Label83.Text
            TextBox29.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 6 Then
            TextBox92c.Text = Label80.Text
            TextBox93c.Text = Label81.Text
            TextBox94c.Text = Label82.Text
            TextBox95c.Text = Label65.Text
            TextBox96c.Text = Label26.Text
            TextBox97c.Text = Label79.Text
            TextBox98c.Text = Label83.Text
            TextBox30.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 7 Then
            TextBox110c.Text = Label80.Text
            TextBox111c.Text = Label81.Text
            TextBox112c.Text = Label82.Text
            TextBox113c.Text = Label65.Text
            TextBox114c.Text = Label26.Text
            TextBox115c.Text = Label79.Text
            TextBox116c.Text = Label83.Text
            TextBox31.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 8 Then
            TextBox128c.Text = Label80.Text
            TextBox129c.Text = Label81.Text
            TextBox130c.Text = Label82.Text
            TextBox131c.Text = Label65.Text
            TextBox132c.Text = Label26.Text
            TextBox133c.Text = Label79.Text
            TextBox134c.Text = Label83.Text
            TextBox32.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 9 Then
            TextBox146c.Text = Label80.Text
            TextBox147c.Text = Label81.Text
            TextBox148c.Text = Label82.Text
            TextBox149c.Text = Label65.Text
            TextBox150c.Text = Label26.Text
            TextBox151c.Text = Label79.Text
            TextBox152c.Text = Label83.Text
            TextBox33.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        If ListBox4.SelectedItem = 10 Then
            TextBox164c.Text = Label80.Text
            TextBox165c.Text = Label81.Text
            TextBox166c.Text = Label82.Text
            TextBox167c.Text = Label65.Text
            TextBox168c.Text = Label26.Text
            ' For slot 10 the swapped pair is TextBox169c from Label79 and TextBox170c from
            ' Label83.
            TextBox169c.Text = Label79.Text
            TextBox170c.Text = Label83.Text
            TextBox34.Text = Label108.Text
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
    End Sub

    ''' <summary>
    ''' Restores the labels only. Filled rows, list selections and boxes marked X keep their
    ''' contents, so a slot picked after a reset copies the reset label texts.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' ResetText empties each label first. Labels not given a number below, such as Label80 and
        ' Label81, stay empty, so a slot picked after this writes empty text into those row
        ' fields.
        Label26.ResetText()
        ' ResetText sets each label's Text back to its default. For the ten labels given numbers
        ' below, that text is overwritten straight away, so, for example, Label26 ends the reset
        ' as "2", not empty.
        Label27.ResetText()
        Label63.ResetText()
        Label72.ResetText()
        Label73.ResetText()
        Label75.ResetText()
        Label91.ResetText()
        Label92.ResetText()
        Label93.ResetText()
        Label94.ResetText()
        ' Label65 is emptied here and given no number below. From now on, ListBox3 and ListBox4
        ' copy empty text into the fourth field of any row they fill.
        Label65.ResetText()
        Label75.ResetText()
        Label78.ResetText()
        Label79.ResetText()
        ' Label70, Label71, Label82 and Label108 are not reset. ListBox1's, ListBox2's and
        ' ListBox3/ListBox4's third fields and TextBox25 to TextBox34 go on receiving their
        ' earlier texts.
        Label80.ResetText()
        Label81.ResetText()
        Label83.ResetText()
        Label85.ResetText()
        Label87.ResetText()
        Label107.ResetText()
        Label109.ResetText()
        Label110.ResetText()
        Label111.ResetText()
        Label112.ResetText()
        ' TextBox204 is the only text box this reset empties.
        TextBox204.Clear()
        ' Hide sets Visible to False, and Button2 stays hidden until something sets it visible
        ' again.
        Button2.Hide()
        ' These assignments only compile with Option Strict Off, and the numbers become the texts
        ' "1" and "2". The pairs are Label107/Label26, Label109/Label72, Label110/Label27,
        ' Label111/Label73 and Label112/Label63.
        Label107.Text = 1
        Label26.Text = 2
        Label109.Text = 1
        Label72.Text = 2
        Label110.Text = 1
        ' Label27 is ListBox1's fifth source, and Label72, set just above, is its fourth. A
        ' ListBox1 pick after a reset writes "2" into both of those row fields.
        Label27.Text = 2
        Label111.Text = 1
        Label73.Text = 2
        Label112.Text = 1
        ' Label63 is ListBox2's fifth source, so ListBox2 rows also get "2" in that field after a
        ' reset.
        Label63.Text = 2
        ' Colours are set after the texts. A label not named in this list keeps whatever BackColor
        ' it already had.
        Label26.BackColor = Color.Silver
        Label27.BackColor = Color.Silver
        Label72.BackColor = Color.Silver
        Label73.BackColor = Color.Silver
        Label107.BackColor = Color.Silver
        Label109.BackColor = Color.Silver
        Label110.BackColor = Color.Silver
        ' Label63 and Label112 receive texts above but are not coloured here, so they keep the
        ' BackColor they had before the reset.
        Label111.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Click replaces the whole text with X, so any typed text is lost on the next click, including
    ''' a click meant only to place the caret.
    ''' </summary>
    Private Sub TextBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Click
        TextBox9.Text = "X"
    End Sub
    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click
        ' Each handler writes to its own box by name and ignores sender. Attaching one of these
        ' handlers to another control would still mark only the box it names.
        TextBox10.Text = "X"
    End Sub
    Private Sub TextBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.Click
        TextBox11.Text = "X"
    End Sub
    Private Sub TextBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.Click
        TextBox12.Text = "X"
    End Sub
    Private Sub TextBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.Click
        TextBox13.Text = "X"
    End Sub
    Private Sub TextBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Click
        TextBox14.Text = "X"
    End Sub
    Private Sub TextBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.Click
        ' Clicking a box that already holds X assigns the same text again, so the box looks
        ' unchanged.
        TextBox15.Text = "X"
    End Sub
    Private Sub TextBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.Click
        TextBox16.Text = "X"
    End Sub
    Private Sub TextBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.Click
        TextBox17.Text = "X"
    End Sub
    Private Sub TextBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.Click
        TextBox18.Text = "X"
    End Sub
    Private Sub TextBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.Click
        TextBox19.Text = "X"
    End Sub
    Private Sub TextBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.Click
        ' TextBox20 is a separate control from TextBox20c, the first field of slot 2's row.
        ' Clicking it leaves that row alone.
        TextBox20.Text = "X"
    End Sub

    'use these comands to clear the assigned textbox
    Private Sub TextBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick
        ' TextBox1 to TextBox8 and TextBox21 have no Click handler here. They are only cleared on
        ' double-click and are never marked X.
        TextBox1.Clear()
    End Sub
    Private Sub TextBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.DoubleClick
        ' Clear empties the whole text, not only the word a double-click selects in a text box.
        TextBox2.Clear()
    End Sub
    Private Sub TextBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.DoubleClick
        TextBox3.Clear()
    End Sub
    Private Sub TextBox4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.DoubleClick
        TextBox4.Clear()
    End Sub
    Private Sub TextBox5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.DoubleClick
        TextBox5.Clear()
    End Sub
    Private Sub TextBox6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.DoubleClick
        TextBox6.Clear()
    End Sub
    Private Sub TextBox7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.DoubleClick
        TextBox7.Clear()
    End Sub
    Private Sub TextBox8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.DoubleClick
        ' TextBox8 is separate from TextBox8c, the last field of slot 1's row, so clearing it does
        ' not touch that row.
        TextBox8.Clear()
    End Sub

    ''' <summary>
    ''' A double-click raises Click before DoubleClick, so TextBox9 to TextBox20 end up empty rather
    ''' than marked X.
    ''' </summary>
    Private Sub TextBox9_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.DoubleClick
        TextBox9.Clear()
    End Sub
    Private Sub TextBox10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.DoubleClick
        ' A single click after a double-click marks the box X again. A box in this range stays
        ' empty only when a double-click was the last thing done to it.
        TextBox10.Clear()
    End Sub
    Private Sub TextBox11_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.DoubleClick
        TextBox11.Clear()
    End Sub
    Private Sub TextBox12_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.DoubleClick
        TextBox12.Clear()
    End Sub
    Private Sub TextBox13_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.DoubleClick
        TextBox13.Clear()
    End Sub
    Private Sub TextBox14_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.DoubleClick
        TextBox14.Clear()
    End Sub
    Private Sub TextBox15_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.DoubleClick
        TextBox15.Clear()
    End Sub
    Private Sub TextBox16_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.DoubleClick
        TextBox16.Clear()
    End Sub
    Private Sub TextBox17_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.DoubleClick
        ' Emptying a box here does not change any label or list selection, and it is not undone by
        ' Button4.
        TextBox17.Clear()
    End Sub
    Private Sub TextBox18_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.DoubleClick
        TextBox18.Clear()
    End Sub
    Private Sub TextBox19_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.DoubleClick
        TextBox19.Clear()
    End Sub
    Private Sub TextBox20_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.DoubleClick
        TextBox20.Clear()
    End Sub
    Private Sub TextBox21_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.DoubleClick
        ' TextBox21 is separate from TextBox21c, the second field of slot 2's row.
        TextBox21.Clear()
    End Sub
    Private Sub TextBox22_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.DoubleClick
        ' TextBox22, like TextBox1 to TextBox8 and TextBox21, has only this double-click handler
        ' here. It can be emptied but never marked X.
        TextBox22.Clear()
    End Sub

End Class
