Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Dim Ventana As New WPS
        ' WPS is the default form instance, the same one PictureBox1A_Click reads its image from.
        WPS.Show()
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub PictureBox1A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1A.Click
        ' Reaching WPS through the default instance creates a WPS form if none exists yet.
        PictureBox1A.Image = WPS.PictureBox2.Image
    End Sub

    ''' <summary>
    ''' Fills the result slots with the ISO 5817 limits in mm for the imperfection chosen in ComboBox1
    ''' or ComboBox2 and the dimension typed in TextBox204. Ruta 1 holds the limit for material
    ''' 0,5-3 mm thick and ruta 2 the one for thicker material; where the standard has one range
    ''' they agree. For "a-mått" the limits are the smallest and largest allowed a-mått (5213,
    ''' 5214); for the others they bound the height or depth h of the imperfection, from 0. The
    ''' hidden labels get what the lists copy into a row: class letters, the lower limit of class B
    ''' (Label65), the ISO 6520-1 numbers (Label83, Label79) and the a-mått (Label80) or other
    ''' dimension (Label81).
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The list not chosen last shows its heading, so the other one names the imperfection.
        Dim fel As String = If(ComboBox1.Items.Contains(ComboBox1.Text), ComboBox1.Text, ComboBox2.Text)
        ' Tillägg, faktor and max (0: none) of h = tillägg + faktor * mått for class B, C and D:
        ' tunn for material 0,5-3 mm, tjock for thicker, undre for a too small a-mått. All three 0
        ' means not permitted.
        Dim tunn(), tjock() As Double
        Dim undre() As Double = {0, 0, 0, 0, 0, 0, 0, 0, 0}
        Dim bas As Double = 0
        Dim bokstav As String = "t"
        Dim nr1 As String
        Dim nr2 As String = ""
        Dim m As Double
        Dim övre1() As Label = {Label107, Label110, Label112}
        Dim övre2() As Label = {Label26, Label27, Label63}
        Dim övreText() As Label = {Label75, Label92, Label94}
        Dim undre1() As Label = {Nothing, Label109, Label111}
        Dim undre2() As Label = {Label65, Label72, Label73}
        Dim undreText() As Label = {Nothing, Label91, Label93}

        Select Case fel
            Case "a-mått"
                nr1 = "5213"
                nr2 = "5214"
                bokstav = "a"
                tunn = {1, 0.15, 3, 1, 0.2, 4, 0, 0, 0}
                tjock = tunn
                undre = {0, 0, 0, 0.3, 0.1, 1, 0.3, 0.1, 2}
            Case "Svetsråge kälfog"
                nr1 = "503"
                bokstav = "b"
                tunn = {1, 0.1, 3, 1, 0.15, 4, 1, 0.25, 5}
                tjock = tunn
            Case "Katetavvikelse"
                nr1 = "512"
                bokstav = "a"
                tunn = {1.5, 0.15, 0, 2, 0.15, 0, 2, 0.2, 0}
                tjock = tunn
            Case "Smältdike kälfog"
                nr1 = "5011"
                nr2 = "5012"
                tunn = {0, 0, 0, 0, 0.1, 0, 0, 0.2, 0}
                tjock = {0, 0.05, 0.5, 0, 0.1, 0.5, 0, 0.2, 1}
            Case "Ej utfylld svets BW"
                nr1 = "511"
                tunn = {0, 0, 0, 0, 0.1, 0, 0, 0.25, 0}
                tjock = {0, 0.05, 0.5, 0, 0.1, 1, 0, 0.25, 2}
            Case "Valv i rot BW", "Rotdike BW"
                nr1 = If(fel = "Rotdike BW", "5013", "515")
                tunn = {0, 0, 0, 0, 0.1, 0, 0.2, 0.1, 0}
                tjock = {0, 0.05, 0.5, 0, 0.1, 1, 0, 0.2, 2}
            Case "Svetsråge BW"
                nr1 = "502"
                bokstav = "b"
                tunn = {1, 0.1, 5, 1, 0.15, 7, 1, 0.25, 10}
                tjock = tunn
            Case "Rotvulst BW"
                nr1 = "504"
                bokstav = "b"
                tunn = {1, 0.1, 0, 1, 0.3, 0, 1, 0.6, 0}
                tjock = {1, 0.2, 3, 1, 0.6, 4, 1, 1, 5}
            Case Else
                MsgBox("Välj en avvikelse för kälfog eller stumsvets")
                Exit Sub
        End Select

        Try
            m = CDbl(TextBox204.Text)
        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
            Exit Sub
        End Try

        ' The a-mått limits lie around the nominal a-mått; the others count h from 0.
        If fel = "a-mått" Then bas = m
        For k = 0 To 2
            övre1(k).Text = FormatNumber(bas + Gräns(tunn, k, m), 2)
            övre2(k).Text = FormatNumber(bas + Gräns(tjock, k, m), 2)
            If Formel(tunn, k, bokstav) = Formel(tjock, k, bokstav) Then
                övreText(k).Text = Formel(tjock, k, bokstav)
            Else
                övreText(k).Text = "1: " & Formel(tunn, k, bokstav) & vbCrLf & "2: " & Formel(tjock, k, bokstav)
            End If
            undre2(k).Text = FormatNumber(bas - Gräns(undre, k, m), 2)
            If k > 0 Then
                undre1(k).Text = undre2(k).Text
                undreText(k).Text = If(bas > 0, Formel(undre, k, bokstav), "")
            End If
        Next
        Label85.Text = "Undre gräns " & Label65.Text
        If fel = "a-mått" Then
            Label112.Text = "Obegr."
            Label63.Text = "Obegr."
            Label94.Text = "Obegränsad"
        End If

        Label82.Text = "B"
        Label70.Text = "C"
        Label71.Text = "D"
        Label83.Text = nr1
        Label79.Text = nr2
        If bokstav = "a" Then
            Label80.Text = TextBox204.Text
            Label81.Text = ""
        Else
            Label80.Text = ""
            Label81.Text = TextBox204.Text
        End If
        Label87.Text = "OBS: Svaren i ruta 2 är det som skickas till dokumentet"

        ListBox1.Show()
        ListBox2.Show()
        ListBox3.Show()
        ListBox4.Show()
        Button2.Show()
    End Sub

    ''' <summary>
    ''' The allowed h for class k (0 = B, 1 = C, 2 = D) from a table of Button1_Click.
    ''' </summary>
    Private Function Gräns(ByVal tabell() As Double, ByVal k As Integer, ByVal mått As Double) As Double
        Dim h As Double = tabell(3 * k) + tabell(3 * k + 1) * mått
        If tabell(3 * k + 2) > 0 And h > tabell(3 * k + 2) Then h = tabell(3 * k + 2)
        Return h
    End Function

    ''' <summary>
    ''' The rule behind Gräns as text, e.g. "h ≤ 1 + 0,1b, max 5".
    ''' </summary>
    Private Function Formel(ByVal tabell() As Double, ByVal k As Integer, ByVal bokstav As String) As String
        If tabell(3 * k) = 0 And tabell(3 * k + 1) = 0 Then Return "Ej tillåtet"
        Return "h ≤ " & If(tabell(3 * k) <> 0, tabell(3 * k) & " + ", "") & tabell(3 * k + 1) & bokstav & If(tabell(3 * k + 2) > 0, ", max " & tabell(3 * k + 2), "")
    End Function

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
