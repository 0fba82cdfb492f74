' Handles events on the WPS form. It fills preset values into text and combo fields when some
' radio buttons or a combo choice change, and steps clickable label captions through fixed Swedish
' or English cycles. It also shows, hides and moves group boxes, and resets the sketch picture box
' to a blank image. Most handlers read and write the controls directly, so a control's text or
' color is the state one handler leaves for the next; a label's caption, for example, is also the
' state of its cycle. The field blankSketchFile links Button28_Click to ShowBlankSketch, so each
' blank temp image is deleted once the next one replaces it.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Microsoft
Partial Public Class WPS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' A non-numeric entry shows a Swedish message and clears its box, but the handler goes on. The
    ''' values copied into TextBox174 and TextBox199 are cleared again right after, so on return all
    ''' four boxes are empty whatever was typed.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try
            If Not IsNumeric(TextBox200.Text) Then MsgBox("Ange ett tal i flytta rad:nr") : TextBox200.Clear()
            If Not IsNumeric(TextBox201.Text) Then MsgBox("Ange ett tal i flytta rad till") : TextBox201.Clear()
            TextBox174.Text = TextBox200.Text
            TextBox199.Text = TextBox201.Text
            TextBox174.Clear()
            TextBox199.Clear()
            TextBox200.Clear()
            TextBox201.Clear()
        Catch ex As Exception
            ' Any exception in the block lands here and is shown with a fixed Swedish prefix in
            ' front of its message.
            MessageBox.Show("Kan inte läsa filen:" + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the WPSER_PDF folder in the shell, resets the tool strip color and closes the default
    ''' instance of Hjälp.
    ''' </summary>
    Private Sub VisasparadePDFfilerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisasparadePDFfilerToolStripMenuItem.Click
        Dim path As String
        ' SpecialFolder.Personal is the user's documents folder, so the target is the WPSER_PDF
        ' folder inside it.
        path = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Process.Start passes the folder path to the shell. The folder must already exist, or
        ' Process.Start raises an exception, and this handler has no Try block.
        Process.Start(path & "\WPSER_PDF")
        ToolStrip1.BackColor = System.Drawing.Color.White
        Hjälp.Close()
    End Sub

    ''' <summary>
    ''' The three Ifs run in order and later ones see earlier results. If RadioButton1 is checked,
    ''' it ends Silver whatever the selection. If it is unchecked, a non-first item is chosen and it
    ''' is currently Silver, it turns GreenYellow. In any other case its color is left alone.
    ''' </summary>
    Private Sub ComboBox27R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox27R.SelectedIndexChanged
        If ComboBox27R.SelectedIndex <> 0 And RadioButton1.Checked = True Then RadioButton1.BackColor = System.Drawing.Color.Silver
        If ComboBox27R.SelectedIndex <> 0 And RadioButton1.BackColor = System.Drawing.Color.Silver Then RadioButton1.BackColor = System.Drawing.Color.GreenYellow
        If RadioButton1.Checked = True Then RadioButton1.BackColor = System.Drawing.Color.Silver
    End Sub

    ''' <summary>
    ''' Follows the same three-step color rule as ComboBox27R_SelectedIndexChanged, also on
    ''' RadioButton1, with ComboBox28R's selection as the test.
    ''' </summary>
    Private Sub ComboBox28R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox28R.SelectedIndexChanged
        If ComboBox28R.SelectedIndex <> 0 And RadioButton1.Checked = True Then RadioButton1.BackColor = System.Drawing.Color.Silver
        If ComboBox28R.SelectedIndex <> 0 And RadioButton1.BackColor = System.Drawing.Color.Silver Then RadioButton1.BackColor = System.Drawing.Color.GreenYellow
        If RadioButton1.Checked = True Then RadioButton1.BackColor = System.Drawing.Color.Silver
    End Sub

    ''' <summary>
    ''' The first test reads RadioButton1 but colors RadioButton2. With RadioButton1 checked and a
    ''' non-first item chosen, RadioButton2 becomes Silver and the next line makes it GreenYellow.
    ''' It goes back to Silver only when RadioButton2 itself is checked.
    ''' </summary>
    Private Sub ComboBox26R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox26R.SelectedIndexChanged
        If ComboBox26R.SelectedIndex <> 0 And RadioButton1.Checked = True Then RadioButton2.BackColor = System.Drawing.Color.Silver
        If ComboBox26R.SelectedIndex <> 0 And RadioButton2.BackColor = System.Drawing.Color.Silver Then RadioButton2.BackColor = System.Drawing.Color.GreenYellow
        If RadioButton2.Checked = True Then RadioButton2.BackColor = System.Drawing.Color.Silver
        ' Text is compared with an Integer, so the string is converted to a number first. "16" and
        ' "16.0" both match, while empty or non-numeric text leaves the handler before the
        ' comparisons. Only 10, 16, 20, 30 and 40 fill defaults; any other value leaves
        ' all eight fields as they were.
        If Not IsNumeric(ComboBox26R.Text) Then Exit Sub
        ' Each row sets the same eight fields. TextBox204R to TextBox207R always get one shared
        ' value, and TextBox208R is always 4. The value 10 is the only one with 20 in TextBox209R
        ' and TextBox210R and 3 in TextBox216R. Example: choosing 30 gives 13 in the first four
        ' fields, 4, 30, 30 and 5.
        If ComboBox26R.Text = 10 Then
            TextBox204R.Text = 4 : TextBox205R.Text = 4 : TextBox206R.Text = 4 : TextBox207R.Text = 4 : TextBox208R.Text = 4 : TextBox209R.Text = 20 : TextBox210R.Text = 20 : TextBox216R.Text = 3
        End If
        ' The five Ifs test distinct values, so at most one of them fills the fields on a given
        ' change.
        If ComboBox26R.Text = 16 Then
            TextBox204R.Text = 7 : TextBox205R.Text = 7 : TextBox206R.Text = 7 : TextBox207R.Text = 7 : TextBox208R.Text = 4 : TextBox209R.Text = 30 : TextBox210R.Text = 30 : TextBox216R.Text = 5
        End If
        If ComboBox26R.Text = 20 Then
            TextBox204R.Text = 8 : TextBox205R.Text = 8 : TextBox206R.Text = 8 : TextBox207R.Text = 8 : TextBox208R.Text = 4 : TextBox209R.Text = 30 : TextBox210R.Text = 30 : TextBox216R.Text = 5
        End If
        If ComboBox26R.Text = 30 Then
            TextBox204R.Text = 13 : TextBox205R.Text = 13 : TextBox206R.Text = 13 : TextBox207R.Text = 13 : TextBox208R.Text = 4 : TextBox209R.Text = 30 : TextBox210R.Text = 30 : TextBox216R.Text = 5
        End If
        If ComboBox26R.Text = 40 Then
            TextBox204R.Text = 18 : TextBox205R.Text = 18 : TextBox206R.Text = 18 : TextBox207R.Text = 18 : TextBox208R.Text = 4 : TextBox209R.Text = 30 : TextBox210R.Text = 30 : TextBox216R.Text = 5
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both checking and unchecking. Only the newly checked button acts,
    ''' putting the other button's highlight back to Silver.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then RadioButton2.BackColor = System.Drawing.Color.Silver
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then RadioButton1.BackColor = System.Drawing.Color.Silver
    End Sub
    ''' <summary>
    ''' Acts only when RadioButton3 becomes checked. It moves CheckBox7 and CheckBox3 to the row at
    ''' y 45 and writes one fixed set of defaults, replacing whatever the user had entered in those
    ''' fields.
    ''' </summary>
    Private Sub RadioButton3_ChekedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            RadioButton3.BackColor = System.Drawing.Color.Silver
            RadioButton1.BackColor = System.Drawing.Color.Silver
            ' The sibling handlers use y 72 and y 99, 27 pixels apart, so the two check boxes
            ' follow whichever of the three radio buttons is checked.
            CheckBox7.Location = New System.Drawing.Point(220, 45)  ' n-funktion
            CheckBox3.Location = New System.Drawing.Point(325, 45)
            ' Integers assigned to Text are turned into strings by the implicit conversion, so
            ' each of these combos shows "0".
            ComboBox23R.Text = 0   ' utvärmning ut metod
            ComboBox24R.Text = 0   ' utvärmning ut temp °C
            ComboBox25R.Text = 0   ' utvärmning in temp °C
            TextBox199R.Text = 2  '  n-seam
            TextBox200R.Text = 2  ' n-tryck
            TextBox202R.Text = 30  ' Forvarmning min°
            TextBox203R.Text = 30  ' Varmhallning max°
            TextBox215R.Text = 2
            TextBox201R.Text = 4  ' frystid_sekunder
        End If
    End Sub
    ''' <summary>
    ''' Same defaults as RadioButton3_ChekedChanged, with the check boxes placed at y 72. This
    ''' handler resets RadioButton1 and RadioButton2 to Silver, while the RadioButton3 handler
    ''' resets RadioButton3 and RadioButton1.
    ''' </summary>
    Private Sub RadioButton4_ChekedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            RadioButton1.BackColor = System.Drawing.Color.Silver
            RadioButton2.BackColor = System.Drawing.Color.Silver
            CheckBox7.Location = New System.Drawing.Point(220, 72)  ' n-funktion
            CheckBox3.Location = New System.Drawing.Point(325, 72)
            ComboBox23R.Text = 0   ' utvärmning ut metod
            ComboBox24R.Text = 0   ' utvärmning ut temp °C
            ComboBox25R.Text = 0   ' utvärmning in temp °C
            TextBox199R.Text = 2  '  n-seam
            TextBox200R.Text = 2  ' n-tryck
            TextBox202R.Text = 30  ' Forvarmning min°
            TextBox203R.Text = 30  ' Varmhallning max°
            TextBox215R.Text = 2
            TextBox201R.Text = 4  ' frystid_sekunder
        End If
    End Sub
    ''' <summary>
    ''' Puts the check boxes at y 99. This is the only one of the three presets that writes 1 into
    ''' the n-seam and n-tryck fields and 3 as the frystid value; the others write 2, 2 and 4.
    ''' </summary>
    Private Sub RadioButton5_ChekedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            RadioButton1.BackColor = System.Drawing.Color.Silver
            RadioButton2.BackColor = System.Drawing.Color.Silver
            CheckBox7.Location = New System.Drawing.Point(220, 99)  ' n-funktion
            CheckBox3.Location = New System.Drawing.Point(325, 99)  ' temp_temp
            ComboBox23R.Text = 0   ' utvärmning ut metod
            ComboBox24R.Text = 0   ' utvärmning ut temp °C
            ComboBox25R.Text = 0   ' utvärmning in temp °C
            TextBox199R.Text = 1  '  n-seam
            TextBox200R.Text = 1  ' n-tryck
            TextBox202R.Text = 30  ' Forvarmning min°
            TextBox203R.Text = 30  ' Varmhallning max°
            TextBox215R.Text = 2
            TextBox201R.Text = 3  ' frystid_sekunder

        End If
    End Sub
    ''' <summary>
    ''' Opens the Lista1 window and hides this form; EgenkontrollsvetsToolStripMenuItem_Click takes
    ''' the same steps.
    ''' </summary>
    Private Sub ChecklistorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChecklistorToolStripMenuItem.Click
        Dim N As New Lista1
        Lista1.Show()
        ' Hide keeps this form and its entered data alive while the checklist is open. Show is
        ' called on the default instance, so the same Lista1 window is reused while it stays
        ' open.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same two calls as ChecklistorToolStripMenuItem_Click, so both menu items lead to the same
    ''' default Lista1 window.
    ''' </summary>
    Private Sub EgenkontrollsvetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EgenkontrollsvetsToolStripMenuItem.Click
        Dim N As New Lista1
        Lista1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Hides GroupBox10 and moves GroupBox5 to y 740. GroupBox6 is placed below it at y 820, and
    ''' Button54_Click hides it again.
    ''' </summary>
    Private Sub FlyttaRaderSvetsparametrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlyttaRaderSvetsparametrarToolStripMenuItem.Click
        GroupBox10.Hide()
        GroupBox5.Location = New System.Drawing.Point(10, 740)
        GroupBox6.Show()
        ' Mono leaves a group box shown after the start behind the page it lies on.
        GroupBox6.BringToFront()
        ' The location is set after BringToFront; the order of the two calls does not change where
        ' the box ends up.
        GroupBox6.Location = New System.Drawing.Point(10, 820)
        Label135.Focus()
    End Sub

    ' The blank sketch file shown last. It is deleted once another blank file replaces it.
    Private blankSketchFile As String

    ''' <summary>
    ''' Shows a blank sketch file through ImageLocation, which rotation reads, and deletes the blank
    ''' file shown before it.
    ''' </summary>
    Private Sub ShowBlankSketch(ByVal file As String)
        ' The new location is assigned before the old file is deleted, so the picture box never
        ' points at a file that is already gone.
        PictureBox1.ImageLocation = file
        ' On the first call no earlier file exists, so nothing is deleted.
        If blankSketchFile IsNot Nothing Then
            Try
                ' Only IOException is caught; a file that cannot be deleted for that reason stays
                ' in the temp folder. Other exceptions from Delete reach the caller.
                System.IO.File.Delete(blankSketchFile)
            Catch ex As IOException
            End Try
        End If
        ' Button28_Click passes a fresh temp name on each call, so the file deleted on the next
        ' call is never the one just shown.
        blankSketchFile = file
    End Sub

    ' WPS 
    ' De grafiska funktioner som används i skissen
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Resets the numeric control to 0 before the blank image is loaded.
        NumericUpDown1.Value = 0
        Dim strTempFile As String
        ' GetTempFileName creates an empty file with a unique name in the temp folder and returns
        ' its path; the Save below then overwrites that file.
        strTempFile = System.IO.Path.GetTempFileName
        ' The Using block disposes the bitmap once it is saved, so this bitmap holds no handle on
        ' the file when the picture box loads it.
        Using bm As New Bitmap(356, 230)
            bm.Save(strTempFile)
        End Using
        ShowBlankSketch(strTempFile)
        ' Removes any child controls placed on the picture box. Invalidate then forces a repaint
        ' over the new blank image.
        PictureBox1.Controls.Clear()
        PictureBox1.Invalidate()
        dType = False
        dType = False
        dType = False
        dType = False
        dType = False
        ' Every drawing tool button goes back to Silver, so none looks active after the reset.
        btn_Line.BackColor = Color.Silver
        btn_Rect.BackColor = Color.Silver
        btn_Ellipse.BackColor = Color.Silver
        btn_Curve.BackColor = Color.Silver
        Btn_Erase.BackColor = Color.Silver
        btn_Exit.BackColor = Color.Silver
        Button19.BackColor = Color.Silver
        DeactivateAllTurnButtons()

    End Sub


    ''' <summary>
    ''' Shared Enter handler for the listed text and combo boxes; senders of any other type are
    ''' ignored. With TextBox_leave and TextBox_TextChanged, an empty field is Khaki only while it
    ''' has focus. Example: entering empty TextBox5 turns it Khaki, typing one character turns it
    ''' White, and leaving keeps it White.
    ''' </summary>
    Private Sub TextBox_Focus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Enter, TextBox3.Enter, _
                  TextBox4.Enter, TextBox5.Enter, TextBox6.Enter, ComboBox1.Enter, TextBox7.Enter, TextBox8.Enter, _
                  TextBox10.Enter, TextBox11.Enter, TextBox12.Enter, _
                  ComboBox2.Enter, ComboBox3.Enter, TextBox16.Enter, ComboBox16.Enter, ComboBox17.Enter, TextBox18.Enter, _
                  TextBox20.Enter, TextBox21.Enter, TextBox22.Enter, TextBox23.Enter, TextBox24.Enter, _
                  TextBox25.Enter, TextBox26.Enter, TextBox27.Enter, TextBox28.Enter, TextBox29.Enter, TextBox30.Enter, _
                  TextBox31.Enter, TextBox32.Enter, TextBox33.Enter, TextBox34.Enter, TextBox35.Enter, TextBox36.Enter, _
                  TextBox37.Enter, TextBox38.Enter, TextBox39.Enter, TextBox40.Enter, TextBox41.Enter, TextBox42.Enter, _
                  TextBox43.Enter, TextBox44.Enter, TextBox45.Enter, TextBox47.Enter, TextBox48.Enter, TextBox49.Enter, _
                  TextBox50.Enter, TextBox51.Enter, TextBox53.Enter, TextBox54.Enter, TextBox55.Enter, TextBox56.Enter, _
                  TextBox57.Enter, TextBox59.Enter, TextBox60.Enter, TextBox61.Enter, TextBox62.Enter, TextBox63.Enter, _
                  TextBox64.Enter, TextBox65.Enter, TextBox66.Enter, TextBox195.Enter, ComboBox23.Enter


        If TypeOf sender Is TextBox Then
            Dim currentBox As TextBox = CType(sender, TextBox)
            If currentBox.Text.Length > 0 Then
                currentBox.BackColor = Color.White
            Else
                currentBox.BackColor = Color.Khaki
            End If
        ElseIf TypeOf sender Is ComboBox Then
            Dim currentBox As ComboBox = CType(sender, ComboBox)
            If currentBox.Text.Length > 0 Then
                currentBox.BackColor = Color.White
            Else
                currentBox.BackColor = Color.Khaki
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaving always restores White, whether or not the field was filled, so the Khaki from the
    ''' Enter handler never outlasts focus.
    ''' </summary>
    Private Sub TextBox_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave, TextBox3.Leave, _
                   TextBox4.Leave, TextBox5.Leave, TextBox6.Leave, ComboBox1.Leave, TextBox7.Leave, TextBox8.Leave, _
                   TextBox10.Leave, TextBox11.Leave, TextBox12.Leave, _
                   ComboBox2.Leave, ComboBox3.Leave, TextBox16.Leave, ComboBox16.Leave, ComboBox17.Leave, TextBox18.Leave, _
                  TextBox20.Leave, TextBox21.Leave, TextBox22.Leave, TextBox23.Leave, TextBox24.Leave, _
                  TextBox25.Leave, TextBox26.Leave, TextBox27.Leave, TextBox28.Leave, TextBox29.Leave, TextBox30.Leave, _
                  TextBox31.Leave, TextBox32.Leave, TextBox33.Leave, TextBox34.Leave, TextBox35.Leave, TextBox36.Leave, _
                  TextBox37.Leave, TextBox38.Leave, TextBox39.Leave, TextBox40.Leave, TextBox41.Leave, TextBox42.Leave, _
                  TextBox43.Leave, TextBox44.Leave, TextBox45.Leave, TextBox47.Leave, TextBox48.Leave, TextBox49.Leave, _
                  TextBox50.Leave, TextBox51.Leave, TextBox53.Leave, TextBox54.Leave, TextBox55.Leave, TextBox56.Leave, _
                  TextBox57.Leave, TextBox59.Leave, TextBox60.Leave, TextBox61.Leave, TextBox62.Leave, TextBox63.Leave, _
                  TextBox64.Leave, TextBox65.Leave, TextBox66.Leave, TextBox195.Leave, ComboBox23.Leave


        If TypeOf sender Is TextBox Then
            Dim currentBox As TextBox = CType(sender, TextBox)
            currentBox.BackColor = Color.White
        ElseIf TypeOf sender Is ComboBox Then
            Dim currentBox As ComboBox = CType(sender, ComboBox)
            currentBox.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' This list also covers boxes such as TextBox67 and TextBox99 to TextBox166, which have no
    ''' Enter handler. They never turn Khaki here and only turn White once they hold text.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged, TextBox3.TextChanged, _
               TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, ComboBox1.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, _
               TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, _
               ComboBox2.TextChanged, ComboBox3.TextChanged, TextBox16.TextChanged, ComboBox16.TextChanged, ComboBox17.TextChanged, TextBox18.TextChanged, _
                TextBox20.TextChanged, TextBox21.TextChanged, TextBox22.TextChanged, TextBox23.TextChanged, TextBox24.TextChanged, _
               TextBox25.TextChanged, TextBox26.TextChanged, TextBox27.TextChanged, TextBox28.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, _
               TextBox31.TextChanged, TextBox32.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, TextBox35.TextChanged, TextBox36.TextChanged, _
               TextBox37.TextChanged, TextBox38.TextChanged, TextBox39.TextChanged, TextBox40.TextChanged, TextBox41.TextChanged, TextBox42.TextChanged, _
               TextBox43.TextChanged, TextBox44.TextChanged, TextBox45.TextChanged, TextBox47.TextChanged, TextBox48.TextChanged, TextBox49.TextChanged, _
               TextBox50.TextChanged, TextBox51.TextChanged, TextBox53.TextChanged, TextBox54.TextChanged, TextBox55.TextChanged, TextBox56.TextChanged, _
               TextBox57.TextChanged, TextBox59.TextChanged, TextBox60.TextChanged, TextBox61.TextChanged, TextBox62.TextChanged, TextBox63.TextChanged, _
               TextBox64.TextChanged, TextBox65.TextChanged, TextBox66.TextChanged, TextBox195.TextChanged, ComboBox23.TextChanged, TextBox67.TextChanged, _
               TextBox99.TextChanged, TextBox100.TextChanged, TextBox101.TextChanged, TextBox103.TextChanged, TextBox105.TextChanged, TextBox107.TextChanged, TextBox109.TextChanged, TextBox110.TextChanged, _
               TextBox112.TextChanged, TextBox113.TextChanged, TextBox115.TextChanged, TextBox116.TextChanged, TextBox117.TextChanged, TextBox119.TextChanged, TextBox121.TextChanged, TextBox123.TextChanged, _
               TextBox125.TextChanged, TextBox126.TextChanged, TextBox128.TextChanged, TextBox129.TextChanged, TextBox131.TextChanged, TextBox132.TextChanged, TextBox133.TextChanged, TextBox135.TextChanged, _
               TextBox137.TextChanged, TextBox139.TextChanged, TextBox141.TextChanged, TextBox142.TextChanged, TextBox144.TextChanged, TextBox145.TextChanged, TextBox147.TextChanged, TextBox148.TextChanged, _
               TextBox149.TextChanged, TextBox151.TextChanged, TextBox153.TextChanged, TextBox155.TextChanged, TextBox157.TextChanged, TextBox158.TextChanged, TextBox160.TextChanged, TextBox161.TextChanged, _
               TextBox163.TextChanged, TextBox164.TextChanged, TextBox165.TextChanged, TextBox166.TextChanged

        If TypeOf Sender Is TextBox Then
            Dim currentBox As TextBox = CType(Sender, TextBox)
            ' Text is only checked for being non-empty. Clearing a field while it has focus leaves
            ' it White until focus re-enters it.
            If currentBox.Text.Length > 0 Then currentBox.BackColor = Color.White
        ElseIf TypeOf Sender Is ComboBox Then
            Dim currentBox As ComboBox = CType(Sender, ComboBox)
            If currentBox.Text.Length > 0 Then currentBox.BackColor = Color.White
        End If

        ' TextBox1 and TextBox15 are not in the Handles list, so their fonts are re-checked only
        ' when one of the listed controls raises TextChanged. Their thresholds leave a gap:
        ' TextBox1 drops to 8 point above 34 characters and returns to 9 below 32, and at 32 to 34
        ' it keeps its current size. Example: at 35 characters it is 8 point, trimmed to 33 it
        ' stays 8, and at 31 it is 9.
        If TextBox1.TextLength > 34 Then TextBox1.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox1.TextLength < 32 Then TextBox1.Font = New Font("Arial", 9, FontStyle.Regular)
        If TextBox15.TextLength > 33 Then TextBox15.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox15.TextLength < 31 Then TextBox15.Font = New Font("Arial", 9, FontStyle.Regular)
        ' For TextBox49, TextBox55, TextBox61 and TextBox66, exactly the threshold length matches
        ' neither test, so the current size is kept. For TextBox50, TextBox56 and TextBox62 the
        ' tests are >13 and <14, so every length picks a size.
        If TextBox49.TextLength > 38 Then TextBox49.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox49.TextLength < 38 Then TextBox49.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox50.TextLength > 13 Then TextBox50.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox50.TextLength < 14 Then TextBox50.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox55.TextLength > 40 Then TextBox55.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox55.TextLength < 40 Then TextBox55.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox56.TextLength > 13 Then TextBox56.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox56.TextLength < 14 Then TextBox56.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox61.TextLength > 40 Then TextBox61.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox61.TextLength < 40 Then TextBox61.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox62.TextLength > 13 Then TextBox62.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox62.TextLength < 14 Then TextBox62.Font = New Font("Arial", 8, FontStyle.Regular)
        If TextBox66.TextLength > 17 Then TextBox66.Font = New Font("Arial", 7, FontStyle.Regular)
        If TextBox66.TextLength < 17 Then TextBox66.Font = New Font("Arial", 8, FontStyle.Regular)

    End Sub
    ''' <summary>
    ''' The caption is the cycle's state. Swedish captions step through four values and English
    ''' captions through another four, so a click never crosses from one language to the other. Any
    ''' other caption is left unchanged.
    ''' </summary>
    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label80.Click
        If Label80.Text = "Start temp min°" Then
            Label80.Text = "Förvärmning min°"
        ElseIf Label80.Text = "Förvärmning min°" Then
            Label80.Text = "Arbets temp min°"
        ElseIf Label80.Text = "Arbets temp min°" Then
            Label80.Text = "Varmhållning min°"
        ElseIf Label80.Text = "Varmhållning min°" Then
            Label80.Text = "Start temp min°"

        ElseIf Label80.Text = "Starting temp min°" Then
            Label80.Text = "Preheat min°"
        ElseIf Label80.Text = "Preheat min°" Then
            Label80.Text = "Working temp min°"
        ElseIf Label80.Text = "Working temp min°" Then
            Label80.Text = "Holding temp min°"
        ElseIf Label80.Text = "Holding temp min°" Then
            Label80.Text = "Starting temp min°"
        End If
    End Sub

    ''' <summary>
    ''' Steps through five states in each language and updates Label100 and Label101 with Label36.
    ''' Some states show the same word and differ only by the separator, as in Ec:Mat1, Ec-Mat1 and
    ''' Ec_Mat1, because the caption itself is what picks the next state. Swedish order: Spalt,
    ''' Ec:Mat1, S-Mått, Ec-Mat1, Ec_Mat1, then back to Spalt.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click

        If Label36.Text = "Spalt" Then
            Label36.Text = "Ec:Mat1" : Label100.Text = "Ec:Mat2" : Label101.Text = "Ec:Mat3"
        ElseIf Label36.Text = "Ec:Mat1" Then
            Label36.Text = "S-Mått" : Label100.Text = "S-Mått" : Label101.Text = "S-Mått"
        ElseIf Label36.Text = "S-Mått" Then
            Label36.Text = "Ec-Mat1" : Label100.Text = "Ec-Mat2" : Label101.Text = "S-Mått"
        ElseIf Label36.Text = "Ec-Mat1" Then
            Label36.Text = "Ec_Mat1" : Label100.Text = "S-Mått" : Label101.Text = "a-Mått"

        ElseIf Label36.Text = "Ec_Mat1" Then
            Label36.Text = "Spalt" : Label100.Text = "Rätkant" : Label101.Text = "a-Mått"


        ElseIf Label36.Text = "Gap" Then
            Label36.Text = "Ec:Metal1" : Label100.Text = "Ec:Metal2" : Label101.Text = "Ec:Metal3"
        ElseIf Label36.Text = "Ec:Metal1" Then
            Label36.Text = "S-Measure" : Label100.Text = "S-Measure" : Label101.Text = "S-Measure"
        ElseIf Label36.Text = "S-Measure" Then
            Label36.Text = "Ec.Metal1" : Label100.Text = "Ec.Metal2" : Label101.Text = "S-Measure"
        ElseIf Label36.Text = "Ec.Metal1" Then
            Label36.Text = "Ec,Metal1" : Label100.Text = "S-Measure" : Label101.Text = "a-Measure"

        ElseIf Label36.Text = "Ec,Metal1" Then
            Label36.Text = "Gap" : Label100.Text = "Root face" : Label101.Text = "a-Measure"
        End If

    End Sub

    ''' <summary>
    ''' Holds two separate two-state toggles that relabel eight column headers together.
    ''' "Material/grade" and "Uns number" switch the headers between Swedish and English.
    ''' "Parent/grade" and "Uns_number" keep English headers, and the underscore alone keeps the two
    ''' pairs apart.
    ''' </summary>
    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        If Label38.Text = "Material/grade" Then
            Label38.Text = "Uns number" : Label37.Text = "Part" : Label39.Text = "Typ of grade" : Label40.Text = "Nominal composition" : Label41.Text = "Group" : Label42.Text = "Heat treatment" : Label43.Text = "Diameter" : Label44.Text = "Thickness"

        ElseIf Label38.Text = "Uns number" Then
            Label38.Text = "Material/grade" : Label37.Text = "Del" : Label39.Text = "Standard" : Label40.Text = "Beteckning" : Label41.Text = "Grupp" : Label42.Text = "Leveranstillstånd" : Label43.Text = "Diameter" : Label44.Text = "Tjocklek"
        ElseIf Label38.Text = "Parent/grade" Then
            Label38.Text = "Uns_number" : Label37.Text = "Part" : Label39.Text = "Typ or grade" : Label40.Text = "Nominal composition" : Label41.Text = "Group" : Label42.Text = "Heat treatment" : Label43.Text = "Diameter" : Label44.Text = "Thickness"
        ElseIf Label38.Text = "Uns_number" Then
            Label38.Text = "Parent/grade" : Label37.Text = "Id" : Label39.Text = "Standard" : Label40.Text = "Characteristic" : Label41.Text = "Group" : Label42.Text = "Heat treatment" : Label43.Text = "Diameter" : Label44.Text = "Thickness"
        End If
    End Sub

    ''' <summary>
    ''' Closes the panel shown by FlyttaRaderSvetsparametrarToolStripMenuItem_Click and moves focus
    ''' to the tool strip.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        GroupBox6.Hide()
        ToolStrip1.Focus()
    End Sub

    ''' <summary>
    ''' Shows GroupBox3 at x 1000 and hides the other two group boxes of the set, so only one of
    ''' them is visible. The two Select calls run in order, so RadioButton8 ends up focused.
    ''' </summary>
    Private Sub Label148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label148.Click
        GroupBox3.Location = New System.Drawing.Point(1000, 39)
        GroupBox3.Show()
        GroupBox1.Hide()
        GroupBox2.Hide()
        Label1A.Visible = False
        RadioButton6.Select()
        RadioButton8.Select()
        DeactivateAllTurnButtons()
    End Sub

    ''' <summary>
    ''' A double-click also raises Click first, so Label148_Click shows the box and this handler
    ''' hides it straight after. Button51 hides it without showing it first.
    ''' </summary>
    Private Sub Label148_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label148.DoubleClick, Button51.Click
        GroupBox3.Hide()
        Label1A.Visible = True
        RadioButton7.Select()
    End Sub

    ''' <summary>
    ''' GroupBox2 and GroupBox1 share the location (1000, 399). Because each of these handlers hides
    ''' the others, the two boxes never overlap on screen.
    ''' </summary>
    Private Sub Label149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label149.Click
        GroupBox2.Location = New System.Drawing.Point(1000, 399)
        GroupBox2.Show()
        GroupBox1.Hide()
        GroupBox3.Hide()
        RadioButton7.Select()
        RadioButton8.Select()
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' Like the other double-click handlers, it runs after the Click handler has shown the box.
    ''' Button48 closes it directly.
    ''' </summary>
    Private Sub Label149_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label149.DoubleClick, Button48.Click
        GroupBox2.Hide()
        RadioButton6.Select()

    End Sub
    ''' <summary>
    ''' Besides switching to GroupBox1, it hides N_funktion1 and unchecks CheckBox3 and CheckBox7,
    ''' so those options start cleared each time this box opens.
    ''' </summary>
    Private Sub Label150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label150.Click
        GroupBox1.Location = New System.Drawing.Point(1000, 399)
        GroupBox1.Show()
        GroupBox2.Hide()
        GroupBox3.Hide()
        N_funktion1.Hide()
        RadioButton6.Select()
        RadioButton7.Select()
        CheckBox3.Checked = False
        CheckBox7.Checked = False
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' Hides GroupBox1 and moves the selection to RadioButton8. Button50 does the same.
    ''' </summary>
    Private Sub Label150_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label150.DoubleClick, Button50.Click
        GroupBox1.Hide()
        RadioButton8.Select()
    End Sub

    ''' <summary>
    ''' Calls btnText_Click before showing GroupBox4.
    ''' </summary>
    Private Sub Label151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label151.Click
        Call btnText_Click()
        GroupBox4.Show()
        DeactivateAllTurnButtons()
    End Sub
    ''' <summary>
    ''' Toggles between two captions in each language and copies the new caption to Button9, so
    ''' label and button always match. The font is set to Arial 9 only on the first Swedish step and
    ''' stays set afterwards.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        If Label25.Text = "Mejsling rot" Then
            Label25.Font = New Font("Arial", 9, FontStyle.Regular)
            Label25.Text = "Munstycksavstånd"
            Button9.Text = Label25.Text
        ElseIf Label25.Text = "Munstycksavstånd" Then
            Label25.Text = "Mejsling rot"
            Button9.Text = Label25.Text
        ElseIf Label25.Text = "Gouging" Then
            Label25.Text = "Stand of distance"
            Button9.Text = Label25.Text
        ElseIf Label25.Text = "Stand of distance" Then
            Label25.Text = "Gouging"
            Button9.Text = Label25.Text
        End If
    End Sub
    ''' <summary>
    ''' Same two-caption toggle as Label25_Click, here mirrored onto Button10. "Stand of distance"
    ''' also appears in Label25's cycle, which is harmless because each handler reads only its own
    ''' label.
    ''' </summary>
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click
        If Label26.Text = "Wolframelektrod" Then
            Label26.Font = New Font("Arial", 9, FontStyle.Regular)
            Label26.Text = "Munstycksavstånd"
            Button10.Text = Label26.Text
        ElseIf Label26.Text = "Munstycksavstånd" Then
            Label26.Text = "Wolframelektrod"
            Button10.Text = Label26.Text
        ElseIf Label26.Text = "Tungsten elektro" Then
            Label26.Text = "Stand of distance"
            Button10.Text = Label26.Text
        ElseIf Label26.Text = "Stand of distance" Then
            Label26.Text = "Tungsten elektro"
            Button10.Text = Label26.Text
        End If
    End Sub
    ''' <summary>
    ''' Toggles in the same way and mirrors the caption onto Button12. Unlike the two handlers
    ''' above, it leaves the font unchanged.
    ''' </summary>
    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        If Label28.Text = "Häftning" Then
            Label28.Text = "Brännarvinkel"
            Button12.Text = Label28.Text
        ElseIf Label28.Text = "Brännarvinkel" Then
            Label28.Text = "Häftning"
            Button12.Text = Label28.Text
        ElseIf Label28.Text = "Tacking" Then
            Label28.Text = "Burner angle"
            Button12.Text = Label28.Text
        ElseIf Label28.Text = "Burner angle" Then
            Label28.Text = "Tacking"
            Button12.Text = Label28.Text

        End If
    End Sub

End Class
