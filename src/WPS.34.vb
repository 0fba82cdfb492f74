' Windows Forms event handlers for the WPS form: they copy label text into fields, highlight
' linked input boxes, swap buttons and text boxes forward and back, clear tab pages, and forward
' checkbox changes to calculation buttons. Handlers are wired with Handles clauses, so they run
' only in response to the designer controls' events, never by name. Several chains depend on each
' other. Double-clicking a field label fills a text box and brings a save button forward. That
' text change then fires the box's TextChanged handler, which sends the box behind its siblings.
' Checkbox toggles act by calling PerformClick on other buttons.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class WPS
    Inherits System.Windows.Forms.Form


    'Refomatering av klick i programmet
    Private Sub TabPage7_Laben18_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben18.DoubleClick
        ' Double-clicking any of these TabPage7 labels copies that label's text into
        ' Sök_material_nr. The second assignment replaces whatever the first one stored, so the
        ' box ends up holding exactly the label's text, for example a label showing 1.4301 leaves
        ' 1.4301 in the box. Every handler down to TabPage7_Laben36 follows this same two-step
        ' pattern for its own label.
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben18.Text
    End Sub
    Private Sub TabPage7_Laben19_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben19.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben19.Text
    End Sub
    Private Sub TabPage7_Laben20_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben20.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben20.Text
    End Sub
    Private Sub TabPage7_Laben21_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben21.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben21.Text
    End Sub
    Private Sub TabPage7_Laben22_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben22.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben22.Text
    End Sub
    Private Sub TabPage7_Laben23_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben23.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben23.Text
    End Sub
    Private Sub TabPage7_Laben24_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben24.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben24.Text
    End Sub
    Private Sub TabPage7_Laben25_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben25.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben25.Text
    End Sub
    Private Sub TabPage7_Laben26_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben26.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben26.Text
    End Sub
    Private Sub TabPage7_Laben27_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben27.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben27.Text
    End Sub
    Private Sub TabPage7_Laben28_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben28.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben28.Text
    End Sub
    Private Sub TabPage7_Laben29_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben29.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben29.Text
    End Sub
    Private Sub TabPage7_Laben30_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben30.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben30.Text
    End Sub
    Private Sub TabPage7_Laben31_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben31.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben31.Text
    End Sub
    Private Sub TabPage7_Laben32_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben32.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben32.Text
    End Sub
    Private Sub TabPage7_Laben33_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben33.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben33.Text
    End Sub
    Private Sub TabPage7_Laben34_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben34.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben34.Text
    End Sub
    Private Sub TabPage7_Laben35_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben35.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben35.Text
    End Sub
    Private Sub TabPage7_Laben36_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7_Laben36.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage7_Laben36.Text
    End Sub


    ''' <summary>
    ''' The TabPage8 labels feed the same Sök_material_nr box as the TabPage7 ones, so the most
    ''' recent double-click on any tab decides its content.
    ''' </summary>
    Private Sub TabPage8_Laben98_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben98.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben98.Text
    End Sub
    Private Sub TabPage8_Laben99_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben99.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben99.Text
    End Sub
    Private Sub TabPage8_Laben100_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben100.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben100.Text
    End Sub
    Private Sub TabPage8_Laben101_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben101.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben101.Text
    End Sub
    ''' <summary>
    ''' The method name leaves out the 8, but the Handles clause binds it to TabPage8_Laben102 and
    ''' the body reads that label. The binding comes from Handles, not from the method name.
    ''' </summary>
    Private Sub TabPage_Laben102_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben102.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben102.Text
    End Sub
    Private Sub TabPage8_Laben103_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben103.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben103.Text
    End Sub
    Private Sub TabPage8_Laben104_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8_Laben104.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage8_Laben104.Text
    End Sub

    ''' <summary>
    ''' The TabPage9 labels are grouped in threes (351–353, 341–343, 331–333), and each one writes
    ''' its own text into the shared search box.
    ''' </summary>
    Private Sub TabPage9_Label353_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label353.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label353.Text
    End Sub
    Private Sub TabPage9_Label352_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label352.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label352.Text
    End Sub
    Private Sub TabPage9_Label351_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label351.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label351.Text
    End Sub
    Private Sub TabPage9_Label343_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label343.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label343.Text
    End Sub
    Private Sub TabPage9_Label342_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label342.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label342.Text
    End Sub
    ''' <summary>
    ''' Again the handler name does not match the label; Handles TabPage9_Label341 is what connects
    ''' it.
    ''' </summary>
    Private Sub TabPage9Label341_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label341.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label341.Text
    End Sub
    Private Sub TabPage9_Label333_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label333.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label333.Text
    End Sub
    Private Sub TabPage9_Label332_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label332.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label332.Text
    End Sub
    Private Sub TabPage9_Label331_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9_Label331.DoubleClick
        Sök_material_nr.Text = Clear
        Sök_material_nr.Text = TabPage9_Label331.Text
    End Sub

    'Marker inmatningsrutor ifall information saknas i excel filen
    Private Sub Label15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        ' Hovering a field label shades the label and the combo box or boxes it describes in
        ' Silver, so the user can see which inputs belong to it. Label15 is the only label here
        ' linked to two combos, ComboBox19 and ComboBox20.
        CType(sender, Label).BackColor = Color.Silver
        ComboBox19.BackColor = Color.Silver
        ComboBox20.BackColor = Color.Silver
    End Sub
    Private Sub Label15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        ' &HE0 is 224 in decimal, so this restores the label to RGB(224,224,224), a light gray,
        ' and returns the combos to White. The restore colour has to match the label's designer
        ' colour, or the label will change shade after the first hover.
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox19.BackColor = Color.White
        ComboBox20.BackColor = Color.White
    End Sub 'Labels on the WPS (Part 1)
    ''' <summary>
    ''' Label16 through Label24 each pair with a single combo: 16 with 21, 17 with 5, 18 with 6, 19
    ''' with 7, 20 with 8, 21 with 9, 22 with 10, 23 with 11, and 24 with 12. Enter and leave must
    ''' name the same combo, or the Silver highlight will be left behind.
    ''' </summary>
    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox21.BackColor = Color.Silver
    End Sub
    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox21.BackColor = Color.White
    End Sub 'Labels on the WPS (Part 2)

    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox5.BackColor = Color.Silver
    End Sub
    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox5.BackColor = Color.White
    End Sub

    Private Sub Label18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox6.BackColor = Color.Silver
    End Sub
    Private Sub Label18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox6.BackColor = Color.White
    End Sub

    Private Sub Label19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox7.BackColor = Color.Silver
    End Sub
    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox7.BackColor = Color.White
    End Sub

    Private Sub Label20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox8.BackColor = Color.Silver
    End Sub
    Private Sub Label20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox8.BackColor = Color.White
    End Sub

    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox9.BackColor = Color.Silver
    End Sub
    Private Sub Label21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox9.BackColor = Color.White
    End Sub

    Private Sub Label22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox10.BackColor = Color.Silver
    End Sub
    Private Sub Label22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox10.BackColor = Color.White
    End Sub

    Private Sub Label23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox11.BackColor = Color.Silver
    End Sub
    Private Sub Label23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox11.BackColor = Color.White
    End Sub
    Private Sub Label24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label24.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox12.BackColor = Color.Silver
    End Sub
    Private Sub Label24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label24.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox12.BackColor = Color.White
    End Sub
    Private Sub Label25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox13.BackColor = Color.Silver
    End Sub
    Private Sub Label25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseLeave
        ' Label25 goes back to NavajoWhite rather than gray, so its resting colour differs from
        ' the gray labels. If its designer colour changes, this line must change with it.
        CType(sender, Label).BackColor = Color.NavajoWhite
        ComboBox13.BackColor = Color.White
    End Sub
    Private Sub Label26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label26.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox14.BackColor = Color.Silver
    End Sub
    Private Sub Label26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label26.MouseLeave
        ' Label26 also rests at NavajoWhite, and ComboBox14 goes back to White.
        CType(sender, Label).BackColor = Color.NavajoWhite
        ComboBox14.BackColor = Color.White
    End Sub
    Private Sub Label27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label27.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox15.BackColor = Color.Silver
    End Sub
    Private Sub Label27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label27.MouseLeave
        ' Decimal 224 is the same value as &HE0 used elsewhere, so Label27 returns to the same
        ' light gray as Label15–Label24.
        CType(sender, Label).BackColor = Color.FromArgb(224,   _
      224, 224)
        ComboBox15.BackColor = Color.White
    End Sub
    Private Sub Label28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label28.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox18.BackColor = Color.Silver
    End Sub
    Private Sub Label28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label28.MouseLeave
        ' Label28 rests at NavajoWhite. Its linked combo is ComboBox18, because the numbering
        ' skips 16 and 17 here.
        CType(sender, Label).BackColor = Color.NavajoWhite
        ComboBox18.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Label31 pairs with ComboBox4, and Label99 below pairs with ComboBox22. Both restore to the
    ''' &amp;HE0 gray.
    ''' </summary>
    Private Sub Label31_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label31.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox4.BackColor = Color.Silver
    End Sub
    Private Sub Label31_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label31.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
        &HE0, &HE0)
        ComboBox4.BackColor = Color.White
    End Sub
    Private Sub Label99_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label99.MouseEnter
        CType(sender, Label).BackColor = Color.Silver
        ComboBox22.BackColor = Color.Silver
    End Sub
    Private Sub Label99_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label99.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(&HE0,   _
       &HE0, &HE0)
        ComboBox22.BackColor = Color.White
    End Sub


    ''' <summary>
    ''' The edit steps run only while Label15 is enabled. They raise the Gas1 and Gas2 buttons in
    ''' z-order and copy the two combo texts into TextBox13 and TextBox14. Setting those texts fires
    ''' TextBox13_TextChanged and TextBox14_TextChanged, which send the boxes to the back. If a
    ''' combo's text already equals the box's text, no TextChanged fires and the box stays where it
    ''' was. DeactivateAllTurnButtons sits outside the If, so it runs whether or not the label is
    ''' enabled.
    ''' </summary>
    Private Sub Label15_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.DoubleClick
        If Label15.Enabled = True Then
            Button14.BringToFront()
            Button16.BringToFront()
            Button14.Text = "Gas1"
            Button16.Text = "Gas2"
            TextBox13.Text = ComboBox19.Text
            TextBox14.Text = ComboBox20.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' Label16 follows the single-field pattern. It raises one button, captions it "Spara ny info
    ''' här", and copies ComboBox21 into TextBox1, whose TextChanged handler then pushes it back.
    ''' </summary>
    Private Sub Label16_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.DoubleClick
        If Label16.Enabled = True Then
            Button15.BringToFront()
            Button15.Text = "Spara ny info här"
            TextBox1.Text = ComboBox21.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' Label17 to Label28 repeat the Label16 pattern with their own triples. For example, Label17
    ''' uses Button1, ComboBox5 and TextBox17, and Label18 uses Button2, ComboBox6 and TextBox176.
    ''' The button, combo and text box must stay consistent with the hover handlers above.
    ''' </summary>
    Private Sub Label17_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.DoubleClick
        If Label17.Enabled = True Then
            Button1.BringToFront()
            Button1.Text = "Spara ny info här"
            TextBox17.Text = ComboBox5.Text
        End If
        DeactivateAllTurnButtons()
    End Sub

    Private Sub Label18_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.DoubleClick
        If Label18.Enabled = True Then
            Button2.BringToFront()
            Button2.Text = "Spara ny info här"
            TextBox176.Text = ComboBox6.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label19_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.DoubleClick
        If Label19.Enabled = True Then
            Button3.BringToFront()
            Button3.Text = "Spara ny info här"
            TextBox177.Text = ComboBox7.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label20_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.DoubleClick
        If Label20.Enabled = True Then
            Button4.BringToFront()
            Button4.Text = "Spara ny info här"
            TextBox178.Text = ComboBox8.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label21_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.DoubleClick
        If Label21.Enabled = True Then
            Button5.BringToFront()
            Button5.Text = "Spara ny info här"
            TextBox179.Text = ComboBox9.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label22_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.DoubleClick
        If Label22.Enabled = True Then
            Button6.BringToFront()
            Button6.Text = "Spara ny info här"
            TextBox180.Text = ComboBox10.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label23_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.DoubleClick
        If Label23.Enabled = True Then
            Button7.BringToFront()
            Button7.Text = "Spara ny info här"
            TextBox181.Text = ComboBox11.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' The text box numbers jump here: TextBox183, 186, 190, 191 and 192 follow TextBox181. Each
    ''' one has its own TextChanged handler further down, and that handler is what sends it back.
    ''' </summary>
    Private Sub Label24_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.DoubleClick
        If Label24.Enabled = True Then
            Button8.BringToFront()
            Button8.Text = "Spara ny info här"
            TextBox183.Text = ComboBox12.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label25_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.DoubleClick
        If Label25.Enabled = True Then
            Button9.BringToFront()
            Button9.Text = "Spara ny info här"
            TextBox186.Text = ComboBox13.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label26_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.DoubleClick
        If Label26.Enabled = True Then
            Button10.BringToFront()
            Button10.Text = "Spara ny info här"
            TextBox190.Text = ComboBox14.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label27_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.DoubleClick
        If Label27.Enabled = True Then
            Button11.BringToFront()
            Button11.Text = "Spara ny info här"
            TextBox191.Text = ComboBox15.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label28_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.DoubleClick
        If Label28.Enabled = True Then
            Button12.BringToFront()
            Button12.Text = "Spara ny info här"
            TextBox192.Text = ComboBox18.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' Label31 and Label99 caption their buttons with the shorter "Spara" instead of "Spara ny info
    ''' här". Otherwise they behave like the other labels, copying ComboBox4 into TextBox193 and
    ''' ComboBox22 into TextBox15.
    ''' </summary>
    Private Sub Label31_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.DoubleClick
        If Label31.Enabled = True Then
            Button13.BringToFront()
            Button13.Text = "Spara"
            TextBox193.Text = ComboBox4.Text
        End If
        DeactivateAllTurnButtons()
    End Sub
    Private Sub Label99_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label99.DoubleClick
        If Label99.Enabled = True Then
            Button17.BringToFront()
            Button17.Text = "Spara"
            TextBox15.Text = ComboBox22.Text
        End If
        DeactivateAllTurnButtons()
    End Sub

    ''' <summary>
    ''' The button only delegates, so the clearing logic for TabPage1 lives in cleanUpForBBhile.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        cleanUpForBBhile() 'cleaning up for Esab

    End Sub


    ''' <summary>
    ''' Makes three passes over the direct children of TabPage1, blanking TextBox, ComboBox and
    ''' Label text in turn. The check compares exact types with Is GetType, so a control whose type
    ''' derives from TextBox, ComboBox or Label is not matched. Controls nested inside a panel or
    ''' group box on the tab are not visited either.
    ''' </summary>
    Private Sub cleanUpForBBhile()
        For Each ctrl As Control In TabPage1.Controls
            If ctrl.GetType Is GetType(System.Windows.Forms.TextBox) Then
                ctrl.Text = String.Empty
            End If
        Next
        For Each ctrl As Control In TabPage1.Controls
            If ctrl.GetType Is GetType(System.Windows.Forms.ComboBox) Then
                ctrl.Text = String.Empty
            End If
        Next
        For Each ctrl As Control In TabPage1.Controls
            If ctrl.GetType Is GetType(System.Windows.Forms.Label) Then
                ctrl.Text = String.Empty
            End If
            ' These two assignments sit inside the label loop, so they run on every iteration. If
            ' Label157 is a child of TabPage1, the iteration that blanks it restores the caption
            ' straight away, and the final state always has the caption. Chr(34) is a double
            ' quote, so ESAB appears in quotes. If TabPage1 has no controls, the loop body never
            ' runs and neither text is set.
            Me.Label157.Text = "Förslag på tillsatsmaterial för olika grundmaterial" & Chr(34) & "ESAB" & Chr(34)
            Me.cmb_Combo_grundmat1.Text = "Välj först grundmaterial här"

        Next
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        cleanUpForBChile() 'cleaning up for Elga
    End Sub
    ''' <summary>
    ''' This mirrors cleanUpForBBhile for TabPage2, with the same exact-type matching and the same
    ''' limit to direct children.
    ''' </summary>
    Private Sub cleanUpForBChile()
        For Each ctrl As Control In TabPage2.Controls
            If ctrl.GetType Is GetType(System.Windows.Forms.TextBox) Then
                ctrl.Text = String.Empty
            End If
        Next
        For Each ctrl As Control In TabPage2.Controls
            If ctrl.GetType Is GetType(System.Windows.Forms.ComboBox) Then
                ctrl.Text = String.Empty
            End If
        Next
        For Each ctrl As Control In TabPage2.Controls
            If ctrl.GetType Is GetType(System.Windows.Forms.Label) Then
                ctrl.Text = String.Empty
            End If
            ' Inside the loop for the same reason as on TabPage1, this resets Label159 and
            ' cmb_Combob_grundmat2 after each pass, with ELGA quoted by Chr(34).
            Me.Label159.Text = "Förslag på tillsatsmaterial för olika grundmaterial" & Chr(34) & "ELGA" & Chr(34)
            Me.cmb_Combob_grundmat2.Text = "Välj först grundmaterial här"

        Next
    End Sub
    ''' <summary>
    ''' The button itself stays White on both enter and leave. Only the linked text box toggles
    ''' between Silver and White, which marks the field that Gas1 will act on.
    ''' </summary>
    Private Sub Button14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        CType(sender, Button).BackColor = Color.White
        TextBox13.BackColor = Color.Silver
    End Sub
    Private Sub Button14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.MouseLeave
        CType(sender, Button).BackColor = Color.White
        TextBox13.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Button16 does the same for TextBox14, the field behind Gas2.
    ''' </summary>
    Private Sub Button16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.MouseEnter
        CType(sender, Button).BackColor = Color.White
        TextBox14.BackColor = Color.Silver
    End Sub
    Private Sub Button16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.MouseLeave
        CType(sender, Button).BackColor = Color.White
        TextBox14.BackColor = Color.White
    End Sub


    ''' <summary>
    ''' Any change to the text, whether from a label double-click or from the user typing, pushes
    ''' the box to the back of its parent's z-order. Where the box overlaps the button raised by the
    ''' matching label double-click, the button then shows on top. This fires on every keystroke, so
    ''' typing repeats the call each time.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.SendToBack()
    End Sub
    ''' <summary>
    ''' The TextChanged handlers for 13, 14, 15, 17 and 176 through 193 all do the same thing, one
    ''' handler per box filled by a label double-click.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        TextBox13.SendToBack()
    End Sub
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        TextBox14.SendToBack()
    End Sub
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        TextBox15.SendToBack()
    End Sub
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        TextBox17.SendToBack()
    End Sub
    Private Sub TextBox176_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox176.TextChanged
        TextBox176.SendToBack()
    End Sub
    Private Sub TextBox177_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox177.TextChanged
        TextBox177.SendToBack()
    End Sub
    Private Sub TextBox178_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox178.TextChanged
        TextBox178.SendToBack()
    End Sub
    Private Sub TextBox179_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox179.TextChanged
        TextBox179.SendToBack()
    End Sub
    Private Sub TextBox180_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox180.TextChanged
        TextBox180.SendToBack()
    End Sub
    Private Sub TextBox181_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox181.TextChanged
        TextBox181.SendToBack()
    End Sub
    Private Sub TextBox183_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox183.TextChanged
        TextBox183.SendToBack()
    End Sub
    Private Sub TextBox186_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox186.TextChanged
        TextBox186.SendToBack()
    End Sub
    Private Sub TextBox190_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox190.TextChanged
        TextBox190.SendToBack()
    End Sub
    Private Sub TextBox191_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox191.TextChanged
        TextBox191.SendToBack()
    End Sub
    Private Sub TextBox192_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox192.TextChanged
        TextBox192.SendToBack()
    End Sub
    Private Sub TextBox193_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox193.TextChanged
        TextBox193.SendToBack()

        'Kontroller för Kälfogar räffar för att skriva data i båda WPS och Kälfogar beräkning
    End Sub
    ''' <summary>
    ''' Both branches call Kälfogar.PerformClick, and Checked is always either True or False. So
    ''' every toggle, on or off, raises exactly one Click on Kälfogar, as if the user pressed it.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            Kälfogar.PerformClick()
        End If
        If CheckBox5.Checked = False Then
            Kälfogar.PerformClick()
        End If

    End Sub
    ''' <summary>
    ''' CheckBox1 and CheckBox2 behave like CheckBox5. With the three together, each change to any
    ''' of them re-runs Kälfogar once.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Kälfogar.PerformClick()
        End If
        If CheckBox1.Checked = False Then
            Kälfogar.PerformClick()
        End If


    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Kälfogar.PerformClick()
        End If
        If CheckBox2.Checked = False Then
            Kälfogar.PerformClick()
        End If

    End Sub

    'Kontroller för Gaspressningsfogar räffar för att skriva data i båda WPS och gaspressningsfogar beräkning
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' The same pattern applied to Xfog_Kfog1. Checking or unchecking CheckBox4 clicks it once.
        If CheckBox4.Checked = True Then
            Xfog_Kfog1.PerformClick()
        End If
        If CheckBox4.Checked = False Then
            Xfog_Kfog1.PerformClick()
        End If
    End Sub
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged

        ' CheckBox6 also clicks Xfog_Kfog1 once per toggle. That means a change to either
        ' CheckBox4 or CheckBox6 triggers it.
        If CheckBox6.Checked = True Then
            Xfog_Kfog1.PerformClick()
        End If
        If CheckBox6.Checked = False Then
            Xfog_Kfog1.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires for both the radio button being checked and the one being unchecked.
    ''' Moving from RadioButton3 to RadioButton4 runs both handlers. Handler 3 turns 4 and 5 Silver,
    ''' and handler 4 turns 3 and 5 Silver, so all three end up Silver. Nothing shown here sets them
    ''' back to another colour.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        RadioButton4.BackColor = Color.Silver
        RadioButton5.BackColor = Color.Silver
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        RadioButton3.BackColor = Color.Silver
        RadioButton5.BackColor = Color.Silver
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        RadioButton3.BackColor = Color.Silver
        RadioButton4.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Each toggle clicks Vfog3, then Vfog2, then Vfog1, once each. The order is fixed by the code,
    ''' so any work those buttons do in sequence happens in that order.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Vfog3.PerformClick()
        End If
        If CheckBox3.Checked = False Then
            Vfog3.PerformClick()
        End If

        If CheckBox3.Checked = True Then
            Vfog2.PerformClick()
        End If
        If CheckBox3.Checked = False Then
            Vfog2.PerformClick()
        End If

        If CheckBox3.Checked = True Then
            Vfog1.PerformClick()
        End If
        If CheckBox3.Checked = False Then
            Vfog1.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' CheckBox7 repeats CheckBox3 exactly. Either box clicks the three Vfog buttons in the same
    ''' order, Vfog3, Vfog2, Vfog1.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

        If CheckBox7.Checked = True Then
            Vfog3.PerformClick()
        End If
        If CheckBox7.Checked = False Then
            Vfog3.PerformClick()
        End If

        If CheckBox7.Checked = True Then
            Vfog2.PerformClick()
        End If
        If CheckBox7.Checked = False Then
            Vfog2.PerformClick()
        End If

        If CheckBox7.Checked = True Then
            Vfog1.PerformClick()
        End If
        If CheckBox7.Checked = False Then
            Vfog1.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' TextBox200R mirrors TextBox199R on every change, including a change to empty.
    ''' </summary>
    Private Sub TextBox199R_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox199R.TextChanged
        TextBox200R.Text = TextBox199R.Text
    End Sub



End Class
