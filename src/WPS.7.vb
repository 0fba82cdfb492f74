' Reacts to a new choice in ComboBox3 by looking up a fixed number for the chosen process text,
' writing it to TextBox187 and then copying that same text into TextBox100z on WPS_sid2, so both
' places show one value. Every comparison is a separate If rather than an ElseIf chain, so all of
' them are checked on each change. The values follow the leading process code: codes starting with
' 12 give 1, codes starting with 14 or 15 give 0.6, codes starting with 11 or 13 give 0.8, and the
' divider line gives 0. Data flows one way only, from ComboBox3 to TextBox187 to TextBox100z;
' nothing here reads the second form back.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler matches on the displayed text of the new selection. Text that equals none of the
    ''' strings below triggers no block, so TextBox187 and TextBox100z keep whatever they held from
    ''' an earlier choice.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

        ' Choosing the divider entry resets the value to 0 instead of leaving the previous
        ' process's number in place.
        If ComboBox3.Text = "------------------------" Then
            ' A numeric literal assigned to Text is implicitly converted to String using the
            ' current culture, so 0.8 in later blocks shows as "0.8" or "0,8" depending on the
            ' system decimal separator.
            TextBox187.Text = 0
            ' This copies from TextBox187 instead of the literal, so the other form gets exactly
            ' the same formatted string. It must come after the assignment above, or it would copy
            ' the old value.
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Process 111 gets 0.8, the same as every entry in this handler whose code starts with 11
        ' or 13.
        If ComboBox3.Text = "111 Metallbågsvetsning" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text


        End If



        If ComboBox3.Text = "114 Rörelektrod utan gasskydd" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Entries whose code starts with 12 get 1, for example 121 here and the 12, 121-2 and ISO
        ' 4063-121 variants below.
        If ComboBox3.Text = "121 Pulverbågsvetsning" Then
            TextBox187.Text = 1
            WPS_sid2.TextBox100z.Text = TextBox187.Text


        End If

        ' This string has a space before "Svetsning". The hyphenated "131 MIG-svetsning" is
        ' matched by its own block further down, and both give 0.8.
        If ComboBox3.Text = "131 MIG Svetsning" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "135 Mag-homogentråd" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "135 Mag-Short Arc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "135 Mag-Spray Arc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If


        If ComboBox3.Text = "136 Mag-rörelektrod" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If
        If ComboBox3.Text = "136 Mag-Short Arc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "136 Mag-Spray Arc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "137 Mig-rörelektrod" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Process 141 gets 0.6, the same as the other 14x entries and both 15 entries.
        If ComboBox3.Text = "141 Tig-svets" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "15 Plasmabågsvets" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Comparison is on the whole string, so "121-2 TwinArc" matches only this block and not
        ' the plain 121 one, although both give 1.
        If ComboBox3.Text = "121-2 TwinArc" Then
            TextBox187.Text = 1
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "138 TandemArc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' The two-digit group code 12 gives the same 1 as its 121 entries.
        If ComboBox3.Text = "12 Pulverbågsvetsning" Then
            TextBox187.Text = 1
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If


        ' The two-digit group code 14 gives 0.6, in line with the 141 to 147 entries.
        If ComboBox3.Text = "14 Gaswolframbågsvetsning" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "15 Plasmasvetsning" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' This text is also matched by an earlier block with the same value, so the second
        ' assignment leaves both boxes at 1, whichever block runs last.
        If ComboBox3.Text = "121 Pulverbågsvetsning" Then
            TextBox187.Text = 1
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' The ISO 4063 entries take the value of the base code inside them. Both 121 variants here
        ' give 1, matching plain 121.
        If ComboBox3.Text = "ISO 4063-121-C (Kall tråd)" Then
            TextBox187.Text = 1
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-121-H (Varm tråd)" Then
            TextBox187.Text = 1
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "131 MIG-svetsning" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' The five ISO 4063-131 variants (D, G, S, P, 2) all give 0.8, the same as base 131 in the
        ' block above.
        If ComboBox3.Text = "ISO 4063-131-D (Kortbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-131-G (Blandbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-131-S (Spraybåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-131-P (Pulsbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-131-2 (2 Elektroder)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If


        ' The 132 group, its base entry and five ISO variants, all gives 0.8.
        If ComboBox3.Text = "132 MIG-slaggande rörtråd" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-132-D (Kortbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-132-G (Blandbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-132-S (Spraybåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-132-P (Pulsbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-132-2 (2 Elektroder)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If


        ' The 133 group follows the same pattern: the base entry and five ISO variants, each 0.8.
        If ComboBox3.Text = "133 MIG-metallpulver rörtråd" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-133-D (Kortbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-133-G (Blandbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-133-S (Spraybåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-133-P (Pulsbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-133-2 (2 Elektroder)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If


        ' The 135 base entry, like the earlier "135 Mag-…" entries, gives 0.8. Its ISO variants
        ' below do the same.
        If ComboBox3.Text = "135 Magsvetsning" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-135-D (Kortbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-135-G (Blandbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-135-S (Spraybåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-135-P (Pulsbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-135-2 (2 Elektroder)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' The 136 base entry and its ISO 4063-136 variants give 0.8, the same as the earlier "136
        ' Mag-…" entries.
        If ComboBox3.Text = "136 MAG-slaggande rörtråd" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-136-D (Kortbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-136-G (Blandbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-136-S (Spraybåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-136-P (Pulsbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-136-2 (2 Elektroder)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' The 138 entries, including the Short Arc and Spray Arc forms and the ISO variants after
        ' them, give 0.8, the same as "138 TandemArc" above.
        If ComboBox3.Text = "138 MAG-metallpulver rörtråd" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If
        If ComboBox3.Text = "138 MAG-Short Arc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If
        If ComboBox3.Text = "138 MAG-Spray Arc" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If


        If ComboBox3.Text = "ISO 4063-138-D (Kortbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-138-G (Blandbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-138-S (Spraybåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-138-P (Pulsbåge)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-138-2 (2 Elektroder)" Then
            TextBox187.Text = 0.8
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' From here to the end every entry belongs to the 14x family and gives 0.6, each base code
        ' followed by its pulsed ISO variant.
        If ComboBox3.Text = "141 Tigsvets homogen stav" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-141-P (Pulsbåge)" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' The 142 entries give 0.6, the same as 141, so choosing between them does not change the
        ' copied value.
        If ComboBox3.Text = "142 TIG-utan tillsatsmaterial" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-142-P (Pulsbåge)" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Entry 143 and its pulsed variant give 0.6.
        If ComboBox3.Text = "143 TIG-pulverfylld stav/tråd" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-143-P (Pulsbåge)" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Entry 145 and its pulsed variant give 0.6.
        If ComboBox3.Text = "145 TIG-R-gas homogen stav" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "ISO 4063-145-P (Pulsbåge)" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        If ComboBox3.Text = "146 TIG-R-gas pulverfylld stav" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' This string has no "4063-" part, unlike the other pulsed variants. Only this exact text
        ' matches, and "ISO 4063-146-P (Pulsbåge)" would match no block and leave both boxes
        ' unchanged.
        If ComboBox3.Text = "ISO 146-P (Pulsbåge)" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' Entry 147 gives 0.6, in line with the rest of the 14x group.
        If ComboBox3.Text = "147 Tig-svets med aktiv gas" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

        ' This is the last comparison, and there is no fallback after it. A selection that reaches
        ' here without matching anything leaves TextBox187 and TextBox100z exactly as they were.
        If ComboBox3.Text = "ISO 147-P (Pulsbåge)" Then
            TextBox187.Text = 0.6
            WPS_sid2.TextBox100z.Text = TextBox187.Text

        End If

    End Sub
End Class
