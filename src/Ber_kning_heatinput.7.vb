' Supports a form laid out in rows of numbered text boxes, each row fed by a process code combo
' and a calculate button. Picking a code runs Verkningsgrad, writes the resulting n into the row's
' second box and shows the row's calculate button again. Each row clear button empties the row,
' turns its boxes white, blanks the shared B boxes and the combo, and brings back the start
' layout. Checking RadioButton4 seeds and colors the shared B boxes, shows all six calculate
' buttons and marks one box per row green for certain codes. Clicking a B box empties it, and
' TextBox4B warns once its value reaches 26.
Imports System.Data
Imports System.Math
Imports System.Linq

Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

#Region "Rensa fält"

    ''' <summary>
    ''' Empties the row TextBox19A to TextBox33A, the row whose n box ComboBox2A's handler fills, so
    ''' that row can be entered again from scratch.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox19A.Clear()
        TextBox20A.Clear()
        TextBox21A.Clear()
        TextBox22A.Clear()
        TextBox23A.Clear()
        TextBox24A.Clear()
        TextBox25A.Clear()
        TextBox26A.Clear()
        TextBox27A.Clear()
        TextBox28A.Clear()
        TextBox29A.Clear()
        TextBox30A.Clear()
        TextBox31A.Clear()
        TextBox32A.Clear()
        TextBox33A.Clear()

        ' TextBox20A is the only box in the row that is not set back to white. It holds the n
        ' value that ComboBox2A's handler writes.
        TextBox19A.BackColor = Color.White
        TextBox21A.BackColor = Color.White
        TextBox22A.BackColor = Color.White
        TextBox23A.BackColor = Color.White
        TextBox24A.BackColor = Color.White
        TextBox25A.BackColor = Color.White
        TextBox26A.BackColor = Color.White
        TextBox27A.BackColor = Color.White
        TextBox28A.BackColor = Color.White
        TextBox29A.BackColor = Color.White
        TextBox30A.BackColor = Color.White
        TextBox31A.BackColor = Color.White
        TextBox32A.BackColor = Color.White
        TextBox33A.BackColor = Color.White

        ' Every one of the five row clear buttons blanks the shared B boxes and RadioButton4's
        ' caption, so clearing any one row also wipes the variation inputs used by all rows.
        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox4B.ResetText()
        TextBox11B.ResetText()
        TextBox12B.ResetText()
        ' ResetText leaves the caption empty, so the text "Gör om till WPS" set by RadioButton4's
        ' handler is gone until that handler runs again with the button checked.
        RadioButton4.ResetText()

        ' Blanking the combo text means the next pick of a code is needed before ComboBox2A's
        ' handler writes n again.
        ComboBox2A.ResetText()

        ' Restores the prompt text that RadioButton4's handler empties when the variation setup
        ' runs.
        Label10B.Text = "Markera svetsmetod"
        ' Button2 is the same button that ComboBox2A's handler shows, so after this the row's
        ' calculate button is visible whether or not a code is picked.
        Button2.Show()
        Button22.Hide()

        ' Focus moves to RadioButton2 only while RadioButton4 is checked. Otherwise the radio
        ' buttons are left as they are.
        If RadioButton4.Checked Then
            RadioButton2.Select()
        End If

    End Sub
    ''' <summary>
    ''' Same steps as Button8_Click, applied to the row TextBox34A to TextBox48A, its combo
    ''' ComboBox3A and the button pair Button3 and Button23.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox34A.Clear()
        TextBox35A.Clear()
        TextBox36A.Clear()
        TextBox37A.Clear()
        TextBox38A.Clear()
        TextBox39A.Clear()
        TextBox40A.Clear()
        TextBox41A.Clear()
        TextBox42A.Clear()
        TextBox43A.Clear()
        TextBox44A.Clear()
        TextBox45A.Clear()
        TextBox46A.Clear()
        TextBox47A.Clear()
        TextBox48A.Clear()

        ' TextBox35A, the n box filled from ComboBox3A, keeps its color; the other fourteen boxes
        ' go white.
        TextBox34A.BackColor = Color.White
        TextBox36A.BackColor = Color.White
        TextBox37A.BackColor = Color.White
        TextBox38A.BackColor = Color.White
        TextBox39A.BackColor = Color.White
        TextBox40A.BackColor = Color.White
        TextBox41A.BackColor = Color.White
        TextBox42A.BackColor = Color.White
        TextBox43A.BackColor = Color.White
        TextBox44A.BackColor = Color.White
        TextBox45A.BackColor = Color.White
        TextBox46A.BackColor = Color.White
        TextBox47A.BackColor = Color.White
        TextBox48A.BackColor = Color.White


        ' As in every row clear button, the shared B boxes and RadioButton4's caption are blanked,
        ' not only this row's boxes.
        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox4B.ResetText()
        TextBox11B.ResetText()
        TextBox12B.ResetText()
        RadioButton4.ResetText()

        ComboBox3A.ResetText()

        Label10B.Text = "Markera svetsmetod"
        ' Shows this row's calculate button and hides Button23, the same way Button8_Click treats
        ' Button2 and Button22.
        Button3.Show()
        Button23.Hide()

        If RadioButton4.Checked Then
            RadioButton2.Select()
        End If

    End Sub
    ''' <summary>
    ''' Same steps as Button8_Click, applied to the row TextBox49A to TextBox63A, ComboBox4A and the
    ''' button pair Button4 and Button24.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TextBox49A.Clear()
        TextBox50A.Clear()
        TextBox51A.Clear()
        TextBox52A.Clear()
        TextBox53A.Clear()
        TextBox54A.Clear()
        TextBox55A.Clear()
        TextBox56A.Clear()
        TextBox57A.Clear()
        TextBox58A.Clear()
        TextBox59A.Clear()
        TextBox60A.Clear()
        TextBox61A.Clear()
        TextBox62A.Clear()
        TextBox63A.Clear()

        ' TextBox50A, the n box filled from ComboBox4A, is skipped in the whitening.
        TextBox49A.BackColor = Color.White
        TextBox51A.BackColor = Color.White
        TextBox52A.BackColor = Color.White
        TextBox53A.BackColor = Color.White
        TextBox54A.BackColor = Color.White
        TextBox55A.BackColor = Color.White
        TextBox56A.BackColor = Color.White
        TextBox57A.BackColor = Color.White
        TextBox58A.BackColor = Color.White
        TextBox59A.BackColor = Color.White
        TextBox60A.BackColor = Color.White
        TextBox61A.BackColor = Color.White
        TextBox62A.BackColor = Color.White
        TextBox63A.BackColor = Color.White


        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox4B.ResetText()
        TextBox11B.ResetText()
        TextBox12B.ResetText()
        RadioButton4.ResetText()

        ' The combo is emptied here. Setting n again takes a new pick in ComboBox4A.
        ComboBox4A.ResetText()

        Label10B.Text = "Markera svetsmetod"
        Button4.Show()
        Button24.Hide()

        If RadioButton4.Checked Then
            RadioButton2.Select()
        End If

    End Sub
    ''' <summary>
    ''' Same steps as Button8_Click, applied to the row TextBox64A to TextBox78A, ComboBox5A and the
    ''' button pair Button5 and Button25.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TextBox64A.Clear()
        TextBox65A.Clear()
        TextBox66A.Clear()
        TextBox67A.Clear()
        TextBox68A.Clear()
        TextBox69A.Clear()
        TextBox70A.Clear()
        TextBox71A.Clear()
        TextBox72A.Clear()
        TextBox73A.Clear()
        TextBox74A.Clear()
        TextBox75A.Clear()
        TextBox76A.Clear()
        TextBox77A.Clear()
        TextBox78A.Clear()

        ' TextBox65A, the n box filled from ComboBox5A, is skipped in the whitening.
        TextBox64A.BackColor = Color.White
        TextBox66A.BackColor = Color.White
        TextBox67A.BackColor = Color.White
        TextBox68A.BackColor = Color.White
        TextBox69A.BackColor = Color.White
        TextBox70A.BackColor = Color.White
        TextBox71A.BackColor = Color.White
        TextBox72A.BackColor = Color.White
        TextBox73A.BackColor = Color.White
        TextBox74A.BackColor = Color.White
        TextBox75A.BackColor = Color.White
        TextBox76A.BackColor = Color.White
        TextBox77A.BackColor = Color.White
        TextBox78A.BackColor = Color.White


        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox4B.ResetText()
        TextBox11B.ResetText()
        TextBox12B.ResetText()
        RadioButton4.ResetText()

        ComboBox5A.ResetText()

        Label10B.Text = "Markera svetsmetod"
        Button5.Show()
        Button25.Hide()

        If RadioButton4.Checked Then
            RadioButton2.Select()
        End If


    End Sub
    ''' <summary>
    ''' Same steps as Button8_Click, applied to the row TextBox79A to TextBox93A, ComboBox6A and the
    ''' button pair Button6 and Button26.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBox79A.Clear()
        TextBox80A.Clear()
        TextBox81A.Clear()
        TextBox82A.Clear()
        TextBox83A.Clear()
        TextBox84A.Clear()
        TextBox85A.Clear()
        TextBox86A.Clear()
        TextBox87A.Clear()
        TextBox88A.Clear()
        TextBox89A.Clear()
        TextBox90A.Clear()
        TextBox91A.Clear()
        TextBox92A.Clear()
        TextBox93A.Clear()

        ' TextBox80A, the n box filled from ComboBox6A, is skipped in the whitening.
        TextBox79A.BackColor = Color.White
        TextBox81A.BackColor = Color.White
        TextBox82A.BackColor = Color.White
        TextBox83A.BackColor = Color.White
        TextBox84A.BackColor = Color.White
        TextBox85A.BackColor = Color.White
        TextBox86A.BackColor = Color.White
        TextBox87A.BackColor = Color.White
        TextBox88A.BackColor = Color.White
        TextBox89A.BackColor = Color.White
        TextBox90A.BackColor = Color.White
        TextBox91A.BackColor = Color.White
        TextBox92A.BackColor = Color.White
        TextBox93A.BackColor = Color.White


        TextBox1B.ResetText()
        TextBox2B.ResetText()
        TextBox3B.ResetText()
        TextBox4B.ResetText()
        TextBox11B.ResetText()
        TextBox12B.ResetText()
        RadioButton4.ResetText()

        ComboBox6A.ResetText()

        Label10B.Text = "Markera svetsmetod"
        Button6.Show()
        Button26.Hide()

        If RadioButton4.Checked Then
            RadioButton2.Select()
        End If

    End Sub
    ''' <summary>
    ''' Clears and whitens only its own two boxes. Unlike the row clear buttons, it leaves the
    ''' shared B boxes, combos, labels and buttons untouched.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox94A.Clear()
        TextBox95A.Clear()

        TextBox94A.BackColor = Color.White
        TextBox95A.BackColor = Color.White

    End Sub
    ''' <summary>
    ''' Clears and whitens its five boxes, all of them including the first, with no effect on shared
    ''' state.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TextBox96A.Clear()
        TextBox97A.Clear()
        TextBox98A.Clear()
        TextBox99A.Clear()
        TextBox100A.Clear()

        TextBox96A.BackColor = Color.White
        TextBox97A.BackColor = Color.White
        TextBox98A.BackColor = Color.White
        TextBox99A.BackColor = Color.White
        TextBox100A.BackColor = Color.White

    End Sub
    ''' <summary>
    ''' Clears and whitens its four boxes, with no effect on shared state.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TextBox101A.Clear()
        TextBox102A.Clear()
        TextBox103A.Clear()
        TextBox104A.Clear()

        TextBox101A.BackColor = Color.White
        TextBox102A.BackColor = Color.White
        TextBox103A.BackColor = Color.White
        TextBox104A.BackColor = Color.White

    End Sub
    ''' <summary>
    ''' Clears and whitens each of its two boxes in turn. No other control is touched.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button34.Click
        TextBox105A.Clear()
        TextBox105A.BackColor = Color.White

        TextBox106A.Clear()
        TextBox106A.BackColor = Color.White
    End Sub
#End Region

#Region "varieringar"

    ''' <summary>
    ''' Runs on every change of TextBox4B: each keystroke, each clear by click, and the "0" that
    ''' RadioButton4's handler writes.
    ''' </summary>
    Private Sub TextBox4B_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4B.TextChanged
        Try
            ' The text is converted to a number for the compare. "25" passes silently, while "26"
            ' or "30" shows the message. Typing "30" first passes "3", which raises nothing, and
            ' each further keystroke that keeps the value at 26 or more shows the message again.
            ' Empty or non-numeric text throws into the empty Catch, so no warning appears then.
            If TextBox4B.Text >= 26 Then
                MsgBox("Enligt SS-EN ISO 15614-1 får variationen vara max 25% om krav på slagseghet eller hårdhets fodringar ställs")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' One handler serves all six shared B boxes. The cast cannot fail because only TextBox events
    ''' are wired to it.
    ''' </summary>
    Private Sub TextBoxB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1B.Click, TextBox2B.Click, TextBox3B.Click, TextBox4B.Click, TextBox11B.Click, TextBox12B.Click
        Dim ruta As TextBox = CType(sender, TextBox)
        ' CanSelect is False while the box is hidden or disabled, so such a box keeps its text.
        ' Otherwise a click empties it, including the "0" seeded by RadioButton4's handler.
        If ruta.CanSelect Then
            ruta.Clear()
        End If
    End Sub


#End Region

#Region "Svetsmetod"

    ''' <summary>
    ''' The thermal efficiency n of a process, as the main form gives it (WPS.6.vb): 1 for submerged
    ''' arc (12, 121), 0.6 for TIG and plasma (14x, 15) and 0.8 for the others (111, 114, 13x).
    ''' </summary>
    Private Function Verkningsgrad(ByVal metod As String) As Double
        ' The match is on exact text. Any code not listed, such as "111" or "136", and any text
        ' with extra spaces, falls to Case Else and gets 0.8.
        Select Case metod
            Case "12", "121"
                Return 1
            Case "15", "141", "142", "143", "145", "146", "147"
                Return 0.6
            Case Else
                Return 0.8
        End Select
    End Function

    ''' <summary>
    ''' A chosen process fills the row's n and shows the row's calculate button again, so the
    ''' second arc of a twin or tandem row can be worked out.
    ''' </summary>
    Private Sub ComboBox1A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1A.SelectedIndexChanged
        ' The guard matters because an empty code would fall to Verkningsgrad's Case Else and
        ' write 0.8 into n.
        If ComboBox1A.Text <> "" Then
            ' The Double result is turned into text using the current culture, so 0.6 may show as
            ' "0,6".
            TextBox5A.Text = Verkningsgrad(ComboBox1A.Text)
            Button1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Row two: a picked code fills TextBox20A with n and shows Button2, which Button8_Click also
    ''' brings back.
    ''' </summary>
    Private Sub ComboBox2A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2A.SelectedIndexChanged
        If ComboBox2A.Text <> "" Then
            TextBox20A.Text = Verkningsgrad(ComboBox2A.Text)
            Button2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Row three: a picked code fills TextBox35A and shows Button3.
    ''' </summary>
    Private Sub ComboBox3A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3A.SelectedIndexChanged
        If ComboBox3A.Text <> "" Then
            TextBox35A.Text = Verkningsgrad(ComboBox3A.Text)
            Button3.Show()
        End If
    End Sub

    ''' <summary>
    ''' Row four: a picked code fills TextBox50A and shows Button4.
    ''' </summary>
    Private Sub ComboBox4A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4A.SelectedIndexChanged
        If ComboBox4A.Text <> "" Then
            TextBox50A.Text = Verkningsgrad(ComboBox4A.Text)
            Button4.Show()
        End If
    End Sub

    ''' <summary>
    ''' Row five: a picked code fills TextBox65A and shows Button5.
    ''' </summary>
    Private Sub ComboBox5A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5A.SelectedIndexChanged
        If ComboBox5A.Text <> "" Then
            TextBox65A.Text = Verkningsgrad(ComboBox5A.Text)
            Button5.Show()
        End If
    End Sub

    ''' <summary>
    ''' Row six: a picked code fills TextBox80A and shows Button6. Like the other rows, it does
    ''' nothing while the combo text is empty.
    ''' </summary>
    Private Sub ComboBox6A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6A.SelectedIndexChanged
        If ComboBox6A.Text <> "" Then
            TextBox80A.Text = Verkningsgrad(ComboBox6A.Text)
            Button6.Show()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Runs in two independent stages. The first switches the shared B area into variation mode;
    ''' the second marks one box per row green by process code.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Try
            ' Created is False while the designer code runs, so a Checked value set at startup
            ' does not trigger this setup. The block also tests Checked, so it does not run when
            ' RadioButton4 is unchecked.
            If RadioButton4.Created AndAlso RadioButton4.Checked Then
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = Color.GreenYellow
                RadioButton4.ForeColor = Color.Black

                ' All six calculate buttons are shown at once, whether or not each row's combo has
                ' a code yet.
                Button1.Show()
                Button2.Show()
                Button3.Show()
                Button4.Show()
                Button5.Show()
                Button6.Show()

                TextBox1B.BackColor = Color.GreenYellow
                TextBox1B.ForeColor = Color.Black
                TextBox2B.BackColor = Color.GreenYellow
                TextBox2B.ForeColor = Color.Black
                ' TextBox3B is treated apart from the others: it is grayed and left empty below,
                ' not seeded with zero.
                TextBox3B.BackColor = Color.Silver
                TextBox4B.BackColor = Color.GreenYellow
                TextBox4B.ForeColor = Color.Black
                TextBox11B.BackColor = Color.GreenYellow
                TextBox11B.ForeColor = Color.Black
                TextBox12B.BackColor = Color.GreenYellow
                TextBox12B.ForeColor = Color.Black

                ' The four A and V boxes start at zero. Clicking one of them empties it through
                ' TextBoxB_Click.
                TextBox1B.Text = "0"
                TextBox2B.Text = "0"

                TextBox11B.Text = "0"
                TextBox12B.Text = "0"
                ' This assignment raises TextBox4B_TextChanged. Because 0 is below 26, no warning
                ' is shown.
                TextBox4B.Text = "0"

                TextBox3B.Clear()
                ' Label3B is emptied, while the other labels get new texts below.
                Label3B.ResetText()

                Label1B.Text = "Variera amperen"
                Label2B.Text = "Variera volten"
                Label4B.Text = "Variera sträckenergin"

                Label5B.Text = "- Antal A"
                Label6B.Text = "+ Antal A"
                Label7B.Text = "- Antal V"
                Label8B.Text = "+ Antal V"
                Label9B.Text = "i %"
                Label9B.ForeColor = Color.Black

                ' The prompt is emptied here. Any row clear button sets it back to "Markera
                ' svetsmetod".
                Label10B.Text = ""
                ' Label14A is relabeled for speed in mm per minute while in this mode.
                Label14A.Text = "Svetshastighet mm min"
            End If
        Catch ex As Exception

        End Try

        '---------------------------------------


        Try
            ' Each combo's text is converted to a number for the compare. Empty or non-numeric
            ' text throws, and the Catch then skips the remaining checks for that combo only, as
            ' each group has its own Try. And does not short-circuit, so the conversion happens
            ' even when RadioButton4 is unchecked. This block only turns fields
            ' green and never turns them back; the group clear buttons reset them to white.
            If RadioButton4.Checked And ComboBox1A.Text = 12 Then
                ' Row one marks TextBox8A, three boxes after its n box TextBox5A. That is the same
                ' offset as TextBox23A after TextBox20A in row two. Only codes 12, 15, 114, 121,
                ' 131, 132, 135, 136, 137 and 138 mark it, so a row with 111 or any 14x code keeps
                ' its color.
                TextBox8A.BackColor = Color.GreenYellow
            End If

            ' The compare is numeric, so text that converts to 15 matches here.
            If RadioButton4.Checked And ComboBox1A.Text = 15 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox1A.Text = 114 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 121 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 131 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 132 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 135 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 136 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 137 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox1A.Text = 138 Then
                TextBox8A.BackColor = Color.GreenYellow
            End If
        Catch ex As Exception

        End Try

        Try

            ' Row two marks TextBox23A. Button8_Click is what turns it white again.
            If RadioButton4.Checked And ComboBox2A.Text = 12 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox2A.Text = 15 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox2A.Text = 114 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 121 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 131 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 132 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 135 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 136 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 137 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox2A.Text = 138 Then
                TextBox23A.BackColor = Color.GreenYellow
            End If
        Catch ex As Exception

        End Try

        Try

            ' Row three marks TextBox38A, which Button9_Click resets to white.
            If RadioButton4.Checked And ComboBox3A.Text = 12 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox3A.Text = 15 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox3A.Text = 114 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 121 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 131 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 132 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 135 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 136 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 137 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox3A.Text = 138 Then
                TextBox38A.BackColor = Color.GreenYellow
            End If
        Catch ex As Exception

        End Try

        Try

            ' Row four marks TextBox53A, which Button10_Click resets to white.
            If RadioButton4.Checked And ComboBox4A.Text = 12 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox4A.Text = 15 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox4A.Text = 114 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 121 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 131 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 132 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 135 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 136 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 137 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox4A.Text = 138 Then
                TextBox53A.BackColor = Color.GreenYellow
            End If
        Catch ex As Exception

        End Try

        Try

            ' Row five marks TextBox68A, which Button11_Click resets to white.
            If RadioButton4.Checked And ComboBox5A.Text = 12 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox5A.Text = 15 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox5A.Text = 114 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 121 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 131 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 132 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 135 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 136 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 137 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox5A.Text = 138 Then
                TextBox68A.BackColor = Color.GreenYellow
            End If
        Catch ex As Exception

        End Try

        Try


            ' Row six marks TextBox83A, which Button12_Click resets to white. An empty ComboBox6A
            ' throws on this first compare, so none of this block's checks run.
            If RadioButton4.Checked And ComboBox6A.Text = 12 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox6A.Text = 15 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If

            If RadioButton4.Checked And ComboBox6A.Text = 114 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 121 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 131 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 132 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 135 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 136 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 137 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If
            If RadioButton4.Checked And ComboBox6A.Text = 138 Then
                TextBox83A.BackColor = Color.GreenYellow
            End If

        Catch ex As Exception

        End Try
    End Sub


End Class
