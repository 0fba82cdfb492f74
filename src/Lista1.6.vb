Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Dim Ventana As New WPS
        ' WPS is the default form instance, the same one PictureBox1A_Click reads its image from.
        WPS.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox1A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1A.Click
        ' Reaching WPS through the default instance creates a WPS form if none exists yet.
        PictureBox1A.Image = WPS.PictureBox2.Image
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Temp_Title1, Temp_Title2, Temp_Title3, Temp_Title4, Temp_Title5 As String

        ' The roll order texts are saved first because the next lines overwrite them.
        Temp_Title1 = Label107.Text
        Temp_Title2 = Label109.Text
        Temp_Title3 = Label110.Text
        Temp_Title4 = Label111.Text
        Temp_Title5 = Label112.Text

        ' Each pair exchanges its texts, so two clicks restore them. For example, 107 "A" and 26
        ' "B" become "B" and "A", then "A" and "B" again.
        Label107.Text = Label26.Text
        Label26.Text = Temp_Title1

        Label109.Text = Label72.Text
        Label72.Text = Temp_Title2

        Label110.Text = Label27.Text
        Label27.Text = Temp_Title3

        Label111.Text = Label73.Text
        Label73.Text = Temp_Title4

        Label112.Text = Label63.Text
        Label63.Text = Temp_Title5

        ' Colours follow the click count, not the texts. Label112 and Label63 swap text but keep
        ' their colour.
        Button2_Count += 1

        ' Odd clicks mark the roll order column red, and even clicks mark it orange.
        If Button2_Count = 1 Then
            Label26.BackColor = Color.Orange
            Label107.BackColor = Color.Red

            Label72.BackColor = Color.Orange
            Label109.BackColor = Color.Red

            Label27.BackColor = Color.Orange
            Label110.BackColor = Color.Red

            Label73.BackColor = Color.Orange
            Label111.BackColor = Color.Red

        ElseIf Button2_Count = 2 Then
            Label107.BackColor = Color.Orange
            Label26.BackColor = Color.Red

            Label109.BackColor = Color.Orange
            Label72.BackColor = Color.Red

            Label110.BackColor = Color.Orange
            Label27.BackColor = Color.Red

            Label111.BackColor = Color.Orange
            Label73.BackColor = Color.Red
            Button2_Count = 0
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change to TextBox204, so any edit clears all three groups. Button2_Count is
    ''' not reset, so the next swap continues the orange and red alternation.
    ''' </summary>
    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        ''''' reset welding process
        Label26.ResetText()
        Label27.ResetText()
        Label63.ResetText()
        Label72.ResetText()
        Label73.ResetText()
        Label75.ResetText()
        Label91.ResetText()
        Label92.ResetText()
        Label93.ResetText()
        Label94.ResetText()

        ''''' reset sample preparation
        Label65.ResetText()
        Label78.ResetText()
        Label79.ResetText()
        Label80.ResetText()
        Label81.ResetText()
        Label83.ResetText()
        Label87.ResetText()

        ''''' reset roll order
        Label107.ResetText()
        Label109.ResetText()
        Label110.ResetText()
        Label111.ResetText()
        Label112.ResetText()

        ''''' reset backcolor welding process
        Label26.BackColor = Color.Silver
        Label27.BackColor = Color.Silver
        Label72.BackColor = Color.Silver
        Label73.BackColor = Color.Silver

        ''''' reset backcolor  roll order
        Label107.BackColor = Color.Silver
        Label109.BackColor = Color.Silver
        Label110.BackColor = Color.Silver
        Label111.BackColor = Color.Silver
    End Sub

End Class
