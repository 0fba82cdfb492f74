' Maps the welding process chosen in ComboBox2 to a fixed numeric factor, shows it in TextBox189
' and copies it into TextBox99z on WPS_sid2, so both forms show the same figure. The selection
' handler is a flat run of independent If blocks keyed on the exact display text of the combo
' item. Four values occur: 0 for the dashed separator, 1 for the 12 and 121 entries and their
' variants, 0.6 for the 14x and 15 entries, and 0.8 for 111, 114 and every 13x entry. A text that
' matches no block leaves both boxes holding their previous contents. The file also declares a
' handler with the PrintPage signature whose body is empty.
Imports System.Drawing.Printing
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches the PrintPageEventHandler signature but has no Handles clause, so it runs only if
    ''' attached to a PrintDocument with AddHandler. Its body draws nothing and leaves
    ''' args.HasMorePages at its default of False, so a print job routed here ends after one blank
    ''' page.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As Object, _
     ByVal args As PrintPageEventArgs)



    End Sub


    ''' <summary>
    ''' Reads ComboBox2.Text each time the selected index changes, including changes made from code.
    ''' No block uses ElseIf or exits early, so every comparison is evaluated on every call. Each
    ''' comparison is an exact string match, so a new combo item needs its own block spelled exactly
    ''' like the item, spaces and hyphens included.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        If ComboBox2.Text = "------------------------" Then
            ' Assigning a numeric literal to Text depends on implicit conversion to String. That
            ' conversion uses the current culture, so 0 shows as "0" here. Non-integer values such
            ' as 0.8 show as "0,8" under a culture whose decimal separator is a comma.
            TextBox189.Text = 0

            ' Copies from TextBox189 rather than repeating the literal, so TextBox99z receives
            ' exactly the string just shown on this form. Anything that parses TextBox99z must use
            ' the same culture.
            WPS_sid2.TextBox99z.Text = TextBox189.Text

        End If
        ' Worked example: choosing "111 Metallbågsvetsning" sets TextBox189 to the string form of
        ' 0.8. The next line passes that same string on to TextBox99z.
        If ComboBox2.Text = "111 Metallbågsvetsning" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "114 Rörelektrod utan gasskydd" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        ' The submerged-arc group of process 12 and 121, including the 121-2, 121-C and 121-H
        ' entries further down, is the only group mapped to 1. Choosing it shows "1" in both
        ' boxes.
        If ComboBox2.Text = "121 Pulverbågsvetsning" Then
            TextBox189.Text = 1
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        If ComboBox2.Text = "131 MIG Svetsning" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "135 Mag-homogentråd" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "135 Mag-Short Arc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "135 Mag-Spray Arc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text

        End If
        If ComboBox2.Text = "136 Mag-rörelektrod" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "136 Mag-Short Arc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "136 Mag-Spray Arc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "137 Mig-rörelektrod" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' Process 141 starts the 0.6 group. The same value is used for 14, both 15 entries, and
        ' every 141 to 147 entry near the end of the handler.
        If ComboBox2.Text = "141 Tig-svets" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "15 Plasmabågsvets" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' "138 TandemArc" shares the 0.8 value with the other 13x processes, even though "121-2
        ' TwinArc" just below falls in the 1 group.
        If ComboBox2.Text = "138 TandemArc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "121-2 TwinArc" Then
            TextBox189.Text = 1
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "12 Pulverbågsvetsning" Then
            TextBox189.Text = 1
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "14 Gaswolframbågsvetsning" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "15 Plasmasvetsning" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' This text is also tested in an earlier block with the same value of 1. A match therefore
        ' assigns 1 twice, and the result is the same as with a single block.
        If ComboBox2.Text = "121 Pulverbågsvetsning" Then
            TextBox189.Text = 1
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If


        ' Each "ISO 4063-…" entry takes the value of the process number it extends. The 121
        ' variants get 1 here, the 131 to 138 variants get 0.8 below, and the 141 to 145 variants
        ' get 0.6.
        If ComboBox2.Text = "ISO 4063-121-C (Kall tråd)" Then
            TextBox189.Text = 1
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-121-H (Varm tråd)" Then
            TextBox189.Text = 1
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' "131 MIG-svetsning" differs from the earlier "131 MIG Svetsning" only in hyphen and
        ' capitalisation. Because the match is exact, each spelling needs its own block, and both
        ' yield 0.8.
        If ComboBox2.Text = "131 MIG-svetsning" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-131-D (Kortbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-131-G (Blandbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-131-S (Spraybåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        If ComboBox2.Text = "ISO 4063-131-P (Pulsbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-131-2 (2 Elektroder)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "132 MIG-slaggande rörtråd" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-132-D (Kortbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-132-G (Blandbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-132-S (Spraybåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-132-P (Pulsbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-132-2 (2 Elektroder)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "133 MIG-metallpulver rörtråd" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-133-D (Kortbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-133-G (Blandbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-133-S (Spraybåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-133-P (Pulsbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-133-2 (2 Elektroder)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' "135 Magsvetsning" and its D, G, S, P and 2-electrode variants all map to 0.8. So do the
        ' earlier "135 Mag-…" entries.
        If ComboBox2.Text = "135 Magsvetsning" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-135-D (Kortbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-135-G (Blandbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-135-S (Spraybåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-135-P (Pulsbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-135-2 (2 Elektroder)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "136 MAG-slaggande rörtråd" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-136-D (Kortbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-136-G (Blandbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-136-S (Spraybåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-136-P (Pulsbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-136-2 (2 Elektroder)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        ' Both the "138 MAG-…" names and the ISO 4063-138 variants stay at 0.8. Every 13x entry in
        ' this handler has the same value.
        If ComboBox2.Text = "138 MAG-metallpulver rörtråd" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "138 MAG-Short Arc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "138 MAG-Spray Arc" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        If ComboBox2.Text = "ISO 4063-138-D (Kortbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-138-G (Blandbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-138-S (Spraybåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        If ComboBox2.Text = "ISO 4063-138-P (Pulsbåge)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-138-2 (2 Elektroder)" Then
            TextBox189.Text = 0.8
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' From here to the end, every TIG entry maps to 0.6. This covers the base numbers 141 to
        ' 147 and their pulse variants.
        If ComboBox2.Text = "141 Tigsvets homogen stav" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-141-P (Pulsbåge)" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "142 TIG-utan tillsatsmaterial" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-142-P (Pulsbåge)" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "143 TIG-pulverfylld stav/tråd" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-143-P (Pulsbåge)" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "145 TIG-R-gas homogen stav" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "ISO 4063-145-P (Pulsbåge)" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        If ComboBox2.Text = "146 TIG-R-gas pulverfylld stav" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If

        ' "ISO 146-P" and "ISO 147-P" lack the "4063-" that the other pulse entries carry. The
        ' comparison is literal, so these strings must stay spelled as the combo items are.
        If ComboBox2.Text = "ISO 146-P (Pulsbåge)" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        If ComboBox2.Text = "147 Tig-svets med aktiv gas" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
        ' This is the last mapped text. Any selection not listed above, such as a typed value in
        ' an editable combo, leaves TextBox189 and TextBox99z unchanged.
        If ComboBox2.Text = "ISO 147-P (Pulsbåge)" Then
            TextBox189.Text = 0.6
            WPS_sid2.TextBox99z.Text = TextBox189.Text
        End If
    End Sub
End Class
