' Partial form that fills its own fields from the WPS form and sets up a measurement panel for the
' chosen weld defect. The toolbar handlers each copy one value, or a joined group of values, from
' the shared My.Forms.WPS instance. Load copies the logo from that same instance. Selecting in
' ComboBox1 (fillet welds) or ComboBox2 (butt welds) clears earlier results, puts the other combo
' back to its heading, and relabels the prompts for the chosen defect.
Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        'Läser av ritnings nummer och skriver in i ritning i Lista

        TextBox4.Text = My.Forms.WPS.TextBox3.Text
        If My.Forms.WPS.TextBox3.Text.Length = 0 Then MsgBox("Ritnings Nr:saknas i WPS")

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        'Läser av uppgifterna om material och skriver in i Lista

        TextBox7.Text = My.Forms.WPS.TextBox23.Text + "+" + My.Forms.WPS.TextBox31.Text + "+" + My.Forms.WPS.TextBox39.Text
        If My.Forms.WPS.TextBox23.Text.Length = 0 Then MsgBox("Uppgifter om material saknas i WPS")

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        'Läser av WPS nummer och skriver in i WPS:Nr i Lista

        TextBox6.Text = My.Forms.WPS.TextBox2.Text
        If My.Forms.WPS.TextBox2.Text.Length = 0 Then MsgBox("WPS:Nr saknas i WPS")

    End Sub

    Private Sub Lista1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Skriver in logotype
        Try
            ' If this line throws, the Catch skips the next line, so Hjälp stays open. Any
            ' exception in either line shows the logo message.
            Me.PictureBox1A.Image = My.Forms.WPS.PictureBox2.Image
            My.Forms.Hjälp.Close()
        Catch ex As Exception
            MsgBox("Kan inte hitta logotypen till checklista")
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        'Val av svetsar och svetspositioner

        Panel2.Show()
        ListBox1.Hide()
        ListBox2.Hide()
        ListBox3.Hide()
        ListBox4.Hide()

        ' These labels are cleared so results from the previous defect type don't stay on screen
        ' next to the new one.
        Label26.ResetText()
        Label72.ResetText()
        Label27.ResetText()
        Label73.ResetText()
        Label63.ResetText()
        Label75.ResetText()
        Label85.ResetText()
        Label87.ResetText()
        Label91.ResetText()
        Label92.ResetText()
        Label93.ResetText()
        Label94.ResetText()
        Label107.ResetText()
        Label109.ResetText()
        Label110.ResetText()
        Label111.ResetText()
        Label112.ResetText()

        ' The other combo's text is set back to its category heading, so only one weld type looks
        ' selected at a time.
        ComboBox2.Text = "Stumsvetsar-BW"

        TextBox204.Clear()


        ' Each matching branch sets the panel heading (Label69), the input prompt (Label74) and
        ' the value caption (Label108), and hides Button2. An item that matches no branch leaves
        ' all of these as they were.
        If ComboBox1.SelectedItem = "a-mått" Then
            Label69.Text = "Nominelt" + vbCrLf + "A-mått är valt"
            Label74.Text = "Ange" + vbCrLf + "nominellt a mått"
            Label108.Text = "Nominellt a mått"
            Button2.Hide()
        End If

        If ComboBox1.SelectedItem = "Svetsråge kälfog" Then
            Label69.Text = "Svetsråge" + vbCrLf + "kälfog är valt"
            Label74.Text = "Ange" + vbCrLf + "svetsens bredd"
            Label108.Text = "Svetsens bredd"
            Button2.Hide()
        End If

        If ComboBox1.SelectedItem = "Katetavvikelse" Then
            Label69.Text = "Katetavvikelse" + vbCrLf + "kälfog är valt"
            Label74.Text = "Ange" + vbCrLf + "svetsens a mått"
            Label108.Text = "Fogens a-mått"
            Button2.Hide()
        End If

        If ComboBox1.SelectedItem = "Smältdike kälfog" Then
            Label69.Text = "Smältdike" + vbCrLf + "kälfog är valt"
            Label74.Text = "Ange" + vbCrLf + "plåtens tjocklek"
            Label108.Text = "Plåtens tjocklek"
            Button2.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Works the same way as the ComboBox1 handler, but for butt-weld defects.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        'Val av svetsar

        Panel2.Show()
        ListBox1.Hide()
        ListBox2.Hide()
        ListBox3.Hide()
        ListBox4.Hide()


        Label26.ResetText()
        Label72.ResetText()
        Label27.ResetText()
        Label63.ResetText()
        Label73.ResetText()
        Label75.ResetText()
        Label85.ResetText()
        Label87.ResetText()
        Label91.ResetText()
        Label92.ResetText()
        Label93.ResetText()
        Label94.ResetText()
        Label107.ResetText()
        Label109.ResetText()
        Label110.ResetText()
        Label111.ResetText()
        Label112.ResetText()

        ' This mirrors the reset in the other handler and puts ComboBox1 back to its fillet-weld
        ' heading.
        ComboBox1.Text = "Kälsvetsar-FW"

        TextBox204.Clear()


        ' In three of these branches the prompt asks for plate thickness, while "Svetsråge BW"
        ' asks for the weld width and "Rotvulst BW" asks for the root bead width.
        If ComboBox2.SelectedItem = "Ej utfylld svets BW" Then
            Label69.Text = "Ej utfylld svets" + vbCrLf + "är valt"
            Label74.Text = "Ange plåt" + vbCrLf + "tjocklek"
            Label108.Text = "Plåt tjocklek"
            Button2.Hide()
        End If

        If ComboBox2.SelectedItem = "Svetsråge BW" Then
            Label69.Text = "Svetsråge BW" + vbCrLf + "är valt"
            Label74.Text = "Ange" + vbCrLf + "svetsens" + vbCrLf + "bredd"
            Label108.Text = "Svetsens bredd"
            Button2.Hide()
        End If

        If ComboBox2.SelectedItem = "Valv i rot BW" Then
            Label69.Text = "Valv i rot är valt"
            Label74.Text = "Ange plåt" + vbCrLf + "tjocklek"
            Label108.Text = "Plåt tjocklek"
            Button2.Hide()
        End If

        If ComboBox2.SelectedItem = "Rotdike BW" Then
            Label69.Text = "Rotdike är valt"
            Label74.Text = "Ange plåt" + vbCrLf + "tjocklek"
            Label108.Text = "Plåt tjocklek"
            Button2.Hide()
        End If

        If ComboBox2.SelectedItem = "Rotvulst BW" Then
            Label69.Text = "Rotvulst BW" + vbCrLf + "är valt"
            Label74.Text = "Ange" + vbCrLf + "rotvulstens" + vbCrLf + "bredd"
            Label108.Text = "Rotvulstens bredd"
            Button2.Hide()
        End If

    End Sub

End Class
