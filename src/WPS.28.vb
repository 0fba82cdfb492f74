' Runs the sketch editor and several label and file actions of the WPS form. Texts and symbols are
' placed as child controls of PictureBox1, and they all share one drag state (Grabbed, deltaX,
' deltaY). A Label turns into an editable TextBox on double-click and back into a Label on Enter
' or a click on the sketch, and a click frames an item so btnTabort_Click can remove it.
' SavePictureBox flattens the box and its children into one bitmap in a temporary file and stores
' that path in ImageLocation, which NumericUpDown1_ValueChanged reloads on every change, so each
' rotation starts from the last saved sketch rather than adding to the previous one. Other
' handlers cycle label captions in Swedish or English, swap the logo, open a document in WordPad
' and save or load a material-standard text.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the view from the file at ImageLocation, which must name a readable image
    ''' (SavePictureBox and ResetPictureBox provide one). The four corners are centered, rotated by
    ''' the spinner's angle and shifted to non-negative coordinates, and the image is then drawn
    ''' into a bitmap that fits the rotated box.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

        Dim bmp1 As Bitmap = New Bitmap(Me.PictureBox1.ImageLocation)
        Dim w As Single = bmp1.Width
        Dim h As Single = bmp1.Height
        Dim points(3) As PointF
        points(0) = New PointF(0, 0)
        points(1) = New PointF(w, 0)
        points(2) = New PointF(0, h)
        points(3) = New PointF(w, h)

        ' Translate point so origin is at bitmap center.
        Dim cx As Single = w / 2
        Dim cy As Single = h / 2
        Dim i As Integer
        For i = 0 To 3
            points(i).X -= cx
            points(i).Y -= cy
        Next i

        ' Rotate.
        Dim theta As Double = NumericUpDown1.Value * 3.141592653589793 / 80
        Dim sin_theta As Double = Math.Sin(theta)
        Dim cos_theta As Double = Math.Cos(theta)
        For i = 0 To 3
            Dim X As Double = points(i).X
            Dim Y As Double = points(i).Y
            points(i).X = X * cos_theta + Y * sin_theta
            points(i).Y = -X * sin_theta + Y * cos_theta

        Next i

        ' With w = 100 and h = 50 at pi/2, the corners become (-25, 50), (-25, -50), (25, 50) and
        ' (25, -50), so xmin = -25 and ymin = -50; at value 0 they stay at (-50, -25) to (50, 25).
        Dim xmin As Single = points(0).X
        Dim ymin As Single = points(0).Y
        For i = 1 To 3
            If xmin > points(i).X Then xmin = points(i).X
            If ymin > points(i).Y Then ymin = points(i).Y
        Next i
        ' The shift puts the rotated box's top-left at (0, 0). Because the corners are symmetric
        ' about the center, -xmin and -ymin are half its width and height, which is why the result
        ' bitmap is -2 * xmin by -2 * ymin: 50 by 100 in the example, and the original 100 by 50
        ' at value 0.
        For i = 0 To 3
            points(i).X -= xmin
            points(i).Y -= ymin
        Next i

        ' Make a bitmap to hold the result.
        Dim bmp2 As New Bitmap(CInt(-2 * xmin), CInt(-2 * ymin))
        Dim gr As Graphics = Graphics.FromImage(bmp2)
        ' DrawImage with three points maps the image's upper-left, upper-right and lower-left
        ' corners onto them and infers the fourth, so the lower-right corner is dropped here.
        ReDim Preserve points(2)
        ' Zoom fits the result into the box with its aspect ratio kept, since the rotated bitmap
        ' can be larger than the original.
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        gr.DrawImage(bmp1, points)
        gr.Dispose()
        bmp1.Dispose()
        ' The new bitmap is assigned before the old one is disposed, so the PictureBox never holds
        ' a disposed image.
        Dim oldImage As Image = Me.PictureBox1.Image
        Me.PictureBox1.Image = bmp2
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub

#Region "Buttons App"

    ''' <summary>
    ''' If this changes the selection, the raised ImageComboBox1_SelectedIndexChanged does nothing,
    ''' because it acts only on an index above -1.
    ''' </summary>
    Private Sub Init()
        Me.ImageComboBox1.Text = ""

        Me.ImageComboBox1.SelectedIndex = -1
    End Sub


    ' Mark Grabbed as True and grab the deltas
    Private Sub Generic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim currX, currY As Integer 'Variables to hold our set points

        ' e.X is relative to the control and deltaX is where it was grabbed, so the new Left keeps
        ' the grab point under the cursor. For example, Left 50, a grab at 10 and the cursor now
        ' at 25 give currX = 65.
        If TypeOf sender Is Label Then
            currX = DirectCast(sender, Label).Left + (e.X - deltaX)
            currY = DirectCast(sender, Label).Top + (e.Y - deltaY)

            ' A move is applied only while Grabbed is set and only when the new top-left lies
            ' strictly between 0 and 400 on both axes; a step outside that range leaves the
            ' control where it was instead of clamping it.
            If Grabbed = True Then
                'If the global grabbed is set to true, then allow the mouse to move the label

                'Ensures that we don't drag outside the boundaries
                If currX > 0 AndAlso currX < 400 _
                    AndAlso currY > 0 AndAlso currY < 400 _
                    Then

                    'Set the new label location as our current location + the offsets
                    DirectCast(sender, Label).Left = currX
                    DirectCast(sender, Label).Top = currY
                End If
            End If
        ElseIf TypeOf sender Is TextBox Then
            currX = DirectCast(sender, TextBox).Left + (e.X - deltaX)
            currY = DirectCast(sender, TextBox).Top + (e.Y - deltaY)

            If Grabbed = True Then
                If currX > 0 AndAlso currX < 400 _
                    AndAlso currY > 0 AndAlso currY < 400 _
                    Then
                    DirectCast(sender, TextBox).Left = currX
                    DirectCast(sender, TextBox).Top = currY
                End If
            End If
        ElseIf TypeOf sender Is PictureBox Then
            currX = DirectCast(sender, PictureBox).Left + (e.X - deltaX)
            currY = DirectCast(sender, PictureBox).Top + (e.Y - deltaY)

            If Grabbed = True Then
                If currX > 0 AndAlso currX < 400 _
                    AndAlso currY > 0 AndAlso currY < 400 _
                    Then
                    DirectCast(sender, PictureBox).Left = currX
                    DirectCast(sender, PictureBox).Top = currY
                End If
            End If
        End If


    End Sub


    'Mark Grabbed as False when the mouse button is let up
    Private Sub Generic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Grabbed is shared by every draggable control; clearing it stops Generic_MouseMove from
        ' moving anything until the next MouseDown.
        Grabbed = False
    End Sub

    ''' <summary>
    ''' Every placed text, label and symbol gets this handler, so the grab offset and Grabbed belong
    ''' to whichever control was pressed last.
    ''' </summary>
    Private Sub Generic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        'Set the delta X and Y to the current mouse point.
        deltaX = e.X
        deltaY = e.Y
        Grabbed = True
    End Sub

    ''' <summary>
    ''' Turns a placed Label back into an editable TextBox at the same location, sized to its text
    ''' at the size chosen in ComboBox30, and removes the Label. The TextBox becomes LatestTextBox,
    ''' so Enter or a click on the sketch turns it back into a Label through DrawText.
    ''' </summary>
    Private Sub Generic_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)

        If TypeOf sender Is Label Then

            Dim shape As New TextBox
            LatestTextBox = shape

            shape.Cursor = Cursors.Hand
            ' ComboBox30 needs a selected size: an empty selection converts to 0, which the Font
            ' constructor rejects.
            shape.Width = TextRenderer.MeasureText(DirectCast(sender, Label).Text, _
                                      New Font("Arial", CType(ComboBox30.SelectedItem, Single))).Width
            shape.Font = New Font("Arial", CType(ComboBox30.SelectedItem, Single))
            shape.Text = DirectCast(sender, Label).Text

            With shape
                .Location = New Point(DirectCast(sender, Label).Left, DirectCast(sender, Label).Top)
                PictureBox1.Controls.Add(shape)
                shape.Focus()
                AddHandler shape.MouseDown, AddressOf Generic_MouseDown
                AddHandler shape.MouseUp, AddressOf Generic_MouseUp
                AddHandler shape.MouseMove, AddressOf Generic_MouseMove
                AddHandler shape.KeyPress, AddressOf Generic_CheckEnterKeyPress
                PictureBox1.Controls.Remove(CType(sender, Label))
                shape.BringToFront()
            End With

        End If

    End Sub

    ''' <summary>
    ''' Clears the other frames first, then frames the clicked Label or PictureBox with a single
    ''' border so btnTabort_Click can find it. btnClear is switched back on after
    ''' Generic_RemoveAllFrames has turned it off; a TextBox gets no frame.
    ''' </summary>
    Private Sub Generic_Click(ByVal sender As Object, ByVal e As EventArgs)

        If TypeOf sender Is Label Then
            Generic_RemoveAllFrames(sender)
            DirectCast(sender, Label).BorderStyle = BorderStyle.FixedSingle
            btnClear.Enabled = True
        ElseIf TypeOf sender Is TextBox Then
            Generic_RemoveAllFrames(sender)
            btnClear.Enabled = True
        ElseIf TypeOf sender Is PictureBox Then
            Generic_RemoveAllFrames(sender)
            DirectCast(sender, PictureBox).BorderStyle = BorderStyle.FixedSingle
            btnClear.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Removes frames from all children except Labels whose text equals the sender Label's text, so
    ''' two Labels with the same text stay framed together. btnClear is turned off on reaching any
    ''' other child, and the caller turns it back on.
    ''' </summary>
    Private Sub Generic_RemoveAllFrames(ByVal sender As Object)

        For Each cntrl As Object In PictureBox1.Controls
            If TypeOf cntrl Is Label And TypeOf sender Is Label Then
                If Not DirectCast(cntrl, Label).Text.Equals(DirectCast(sender, Label).Text) Then
                    DirectCast(cntrl, Label).BorderStyle = BorderStyle.None
                    btnClear.Enabled = False
                End If
            ElseIf TypeOf cntrl Is Label Then
                DirectCast(cntrl, Label).BorderStyle = BorderStyle.None
                btnClear.Enabled = False
            ElseIf TypeOf cntrl Is TextBox Then
                btnClear.Enabled = False
            ElseIf TypeOf cntrl Is PictureBox Then
                DirectCast(cntrl, PictureBox).BorderStyle = BorderStyle.None
                btnClear.Enabled = False
            End If
        Next


    End Sub

    ''' <summary>
    ''' With no sender, nothing is kept framed: every Label and PictureBox child loses its border,
    ''' and btnClear is turned off if any Label, TextBox or PictureBox child exists.
    ''' </summary>
    Private Sub Generic_RemoveAllFrames()

        For Each cntrl As Object In PictureBox1.Controls
            If TypeOf cntrl Is Label Then
                DirectCast(cntrl, Label).BorderStyle = BorderStyle.None
                btnClear.Enabled = False
            ElseIf TypeOf cntrl Is TextBox Then
                btnClear.Enabled = False
            ElseIf TypeOf cntrl Is PictureBox Then
                DirectCast(cntrl, PictureBox).BorderStyle = BorderStyle.None
                btnClear.Enabled = False
            End If
        Next


    End Sub

    ''' <summary>
    ''' KeyPress runs before the typed character enters the text, so the width is measured on the
    ''' text without the key just pressed. Enter first commits the box to a Label through DrawText.
    ''' </summary>
    Private Sub Generic_CheckEnterKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        If TypeOf sender Is TextBox AndAlso e.KeyChar = ControlChars.Cr Then
            DrawText(sender)
        End If

        Dim measureFont As New Font("Arial", CType(ComboBox30.SelectedItem, Single))
        Dim w As Size = TextRenderer.MeasureText(DirectCast(sender, TextBox).Text, measureFont)
        measureFont.Dispose()

        ' Width follows the text only when the text is wider than 100 pixels and the right edge
        ' stays more than 5 pixels inside PictureBox1. For example, at Left 30 in a 400-wide box,
        ' a 120-pixel text sets the width to 120, since 150 < 395.
        If w.Width > 100 Then
            If (DirectCast(sender, TextBox).Left + w.Width) < (PictureBox1.Width - 5) Then
                DirectCast(sender, TextBox).Width = w.Width
            End If
        End If

        Generic_RemoveAllFrames()

    End Sub
    ''' <summary>
    ''' Commits a TextBox as a transparent Label at the same spot, with drag, click and double-click
    ''' handlers, then removes the TextBox and clears the pending text state (ptList, DrawOnMe,
    ''' LatestTextBox). Returning on Nothing lets PictureBox1_Click call it when no text is being
    ''' edited.
    ''' </summary>
    Private Sub DrawText(ByVal sender As Object)
        If sender Is Nothing Then Return

        Dim shape As New Label

        shape.Width = TextRenderer.MeasureText(DirectCast(sender, TextBox).Text,
                                           New Font("Arial", CType(ComboBox30.SelectedItem, Single))).Width
        shape.Font = New Font("Arial", CType(ComboBox30.SelectedItem, Single))
        shape.BackColor = Color.Transparent
        shape.Text = DirectCast(sender, TextBox).Text

        With shape
            .Location = New Point(DirectCast(sender, TextBox).Left, DirectCast(sender, TextBox).Top)
            PictureBox1.Controls.Add(shape)
            shape.Focus()
            AddHandler shape.MouseDown, AddressOf Generic_MouseDown
            AddHandler shape.MouseUp, AddressOf Generic_MouseUp
            AddHandler shape.MouseMove, AddressOf Generic_MouseMove
            AddHandler shape.MouseClick, AddressOf Generic_Click
            AddHandler shape.MouseDoubleClick, AddressOf Generic_DoubleClick
            PictureBox1.Controls.Remove(CType(sender, TextBox))
            shape.BringToFront()

            shape.Cursor = Cursors.Hand
            ptList.Clear()
            DrawOnMe = False
            LatestTextBox = Nothing
            Generic_RemoveAllFrames()
        End With
    End Sub
#End Region


    ''' <summary>
    ''' Starts a new text entry: a focused TextBox at (30, 200) becomes LatestTextBox, and DrawOnMe
    ''' with CurrentDrawType Text marks text mode until DrawText clears DrawOnMe.
    ''' </summary>
    Private Sub btnText_Click()

        ptList.Clear()
        DrawOnMe = True
        CurrentDrawType = DrawType.Text

        Dim shape As New TextBox
        shape.Font = New Font("Arial", CType(ComboBox30.SelectedItem, Single))
        PictureBox1.Controls.Add(shape)
        shape.BringToFront()
        shape.Left = 30
        shape.Top = 200
        shape.Cursor = Cursors.Hand
        LatestTextBox = shape
        AddHandler shape.MouseDown, AddressOf Generic_MouseDown
        AddHandler shape.MouseUp, AddressOf Generic_MouseUp
        AddHandler shape.MouseMove, AddressOf Generic_MouseMove
        AddHandler shape.KeyPress, AddressOf Generic_CheckEnterKeyPress
        AddHandler shape.MouseClick, AddressOf Generic_Click
        shape.Focus()
        btnClear.Enabled = True
        Generic_RemoveAllFrames()


    End Sub


    ''' <summary>
    ''' Deletes framed items: Labels and PictureBoxes whose border isn't None, and TextBoxes whose
    ''' border isn't Fixed3D, the default for a new TextBox.
    ''' </summary>
    Private Sub btnTabort_Click()

        ' The children are copied to an array first because removing from PictureBox1.Controls
        ' while enumerating it would change the collection under the loop. With no children the
        ' bounds run from 0 to -1, which gives an empty array.
        Dim allControls(PictureBox1.Controls.Count - 1) As Control
        PictureBox1.Controls.CopyTo(allControls, 0)
        For Each cntrl As Object In allControls
            If TypeOf cntrl Is Label Then
                If Not DirectCast(cntrl, Label).BorderStyle.Equals(BorderStyle.None) Then PictureBox1.Controls.Remove(cntrl)
            ElseIf TypeOf cntrl Is TextBox Then
                If Not DirectCast(cntrl, TextBox).BorderStyle.Equals(BorderStyle.Fixed3D) Then PictureBox1.Controls.Remove(cntrl)
            ElseIf TypeOf cntrl Is PictureBox Then
                If Not DirectCast(cntrl, PictureBox).BorderStyle.Equals(BorderStyle.None) Then PictureBox1.Controls.Remove(cntrl)
            End If
        Next
        PictureBox1.Focus()
        btnClear.Enabled = False

    End Sub

    ''' <summary>
    ''' A click on the sketch commits any text still being edited and clears all frames.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        DrawText(LatestTextBox)
        Generic_RemoveAllFrames()

    End Sub


    ''' <summary>
    ''' Adds the picked symbol as a 30 by 30 draggable PictureBox at (25, 190) that holds its own
    ''' copy of the image.
    ''' </summary>
    Private Sub ImageComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageComboBox1.SelectedIndexChanged

        If ImageComboBox1.SelectedIndex > -1 Then
            Dim shape2 As New PictureBox
            shape2.Image = New Bitmap(CType(sender, ImageComboBox).SelectedItem.Image)

            shape2.BackColor = Color.Transparent
            shape2.Width = 30
            shape2.Height = 30

            PictureBox1.Controls.Add(shape2)
            shape2.BringToFront()
            shape2.Left = 25
            shape2.Top = 190
            shape2.Cursor = Cursors.Hand

            AddHandler shape2.MouseDown, AddressOf Generic_MouseDown
            AddHandler shape2.MouseUp, AddressOf Generic_MouseUp
            AddHandler shape2.MouseMove, AddressOf Generic_MouseMove
            AddHandler shape2.MouseClick, AddressOf Generic_Click
            shape2.Focus()
            Me.ImageComboBox1.Text = ""
            ' Resetting to -1 raises this handler again, and the guard above makes that call do
            ' nothing; the next pick, even of the same symbol, is then a real change.
            Me.ImageComboBox1.SelectedIndex = -1
            Generic_RemoveAllFrames()

            ' Rotation reads the last saved image, which lacks the new symbol, so the turn
            ' controls stay off until SavePictureBox flattens the sketch and enables them.
            DeactivateAllTurnButtons()
        End If

    End Sub

    ''' <summary>
    ''' These helpers enable or disable Button22 and NumericUpDown1, together or one at a time.
    ''' </summary>
    Private Sub DeactivateAllTurnButtons()

        Button22.Enabled = False
        NumericUpDown1.Enabled = False

    End Sub
    Private Sub ActivateAllTurnButtons()

        Button22.Enabled = True
        NumericUpDown1.Enabled = True

    End Sub
    Private Sub ActivateLeftTurnButton()
        Button22.Enabled = True
        NumericUpDown1.Enabled = False
    End Sub
    Private Sub ActivateRightTurnButton()
        Button22.Enabled = False
        NumericUpDown1.Enabled = True
    End Sub
    ''' <summary>
    ''' Saves the current image to a new temp file, points ImageLocation at it and disposes every
    ''' child control. The loop runs backwards because disposing a child removes it from
    ''' pb.Controls, which would shift the later indexes. An exception shows a message and leaves
    ''' the remaining children in place.
    ''' </summary>
    Private Sub ResetPictureBox(ByRef pb As PictureBox)
        If PictureBox1.Image IsNot Nothing Then
            Dim bp As Bitmap
            Try
                Dim strTmp As String = System.IO.Path.GetTempFileName
                bp = New Bitmap(pb.Image)
                bp.Save(strTmp)
                pb.ImageLocation = strTmp
                For i As Integer = pb.Controls.Count - 1 To 0 Step -1
                    pb.Controls(i).Dispose()
                Next
                pb.Controls.Clear()
            Catch ex As Exception

                MessageBox.Show("Kan inte spara filen")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Flattens the sketch. The box and its children are drawn into a bitmap of the box's size and
    ''' saved to a temp file, ResetPictureBox disposes the children, and the flattened bitmap
    ''' becomes both Image and ImageLocation, so the next rotation starts from it.
    ''' </summary>
    Private Sub SavePictureBox(ByRef pb As PictureBox)
        'extract image and save
        Dim bp As Bitmap
        Dim strTmp As String = System.IO.Path.GetTempFileName
        bp = New Bitmap(pb.Width, pb.Height)
        pb.DrawToBitmap(bp, New Rectangle(0, 0, pb.Width, pb.Height))
        DrawChildrenToBitmap(pb, bp, 0, 0)
        bp.Save(strTmp)
        myAL = New ArrayList
        myl = New List(Of Point)
        'reset picture box
        ResetPictureBox(pb)
        pb.Invalidate()
        ' ImageLocation is set after ResetPictureBox because that call points it at its own temp
        ' copy of the older image.
        pb.ImageLocation = strTmp
        pb.Image = bp
        pb.Refresh()
        pb.Invalidate()
        NumericUpDown1.Enabled = True
        Button22.Enabled = True

    End Sub
    ''' <summary>
    ''' Mono's DrawToBitmap leaves out a control's child controls, so the texts and symbols placed
    ''' on the sketch are drawn on top here, bottom of the z-order first, offset like the box.
    ''' </summary>
    Private Sub DrawChildrenToBitmap(ByVal pb As Control, ByVal bmp As Bitmap, ByVal x As Integer, ByVal y As Integer)
        For i As Integer = pb.Controls.Count - 1 To 0 Step -1
            Dim c As Control = pb.Controls(i)
            ' Child Left and Top are relative to pb, so the offsets x and y place them in bitmap
            ' coordinates; SavePictureBox passes 0, 0.
            c.DrawToBitmap(bmp, New Rectangle(x + c.Left, y + c.Top, c.Width, c.Height))
        Next
    End Sub
    ''' <summary>
    ''' Handles both the toolbar button and Button29, then moves focus to TextBox9.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click, Button29.Click

        SavePictureBox(PictureBox1)
        TextBox9.Focus()


    End Sub

    ''' <summary>
    ''' Shows the default instance of Hjälp.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click, Button34.Click
        Dim hjälpForm As Hjälp = New Hjälp
        Hjälp.Show()
        TextBox9.Focus()
    End Sub

    Private Sub ComboBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        TextBox9.Focus()
    End Sub

    ''' <summary>
    ''' Moves GroupBox5 to (10, 740), shows GroupBox10 below it at (10, 820) and hides GroupBox6;
    ''' Button33_Click hides GroupBox10 again.
    ''' </summary>
    Private Sub Skriv_av_wpqr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skriv_av_wpqr.Click

        GroupBox5.Location = New Point(10, 740)
        GroupBox10.Show()
        ' Mono leaves a group box shown after the start behind the page it lies on.
        GroupBox10.BringToFront()
        GroupBox10.Location = New Point(10, 820)
        GroupBox6.Hide()
    End Sub

    ''' <summary>
    ''' Selects RadioButton10 before hiding GroupBox10 and moving focus to the toolbar.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        RadioButton10.Select()
        GroupBox10.Hide()
        ToolStrip1.Focus()
    End Sub

    ''' <summary>
    ''' Starts WordPad with DOC passed as its command-line argument.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Dim SELECTEDSHOLDERPATH As ProcessStartInfo = New ProcessStartInfo

            SELECTEDSHOLDERPATH.FileName = "Wordpad.EXE" ' Sökväg och filen som ska köras
            SELECTEDSHOLDERPATH.Arguments = DOC ' Filen som ska öppnas


            ' Any failure to start the editor is caught and reported to the user.
            System.Diagnostics.Process.Start(SELECTEDSHOLDERPATH)


        Catch ex As Exception
            MessageBox.Show("Kan inte öppna dokumentet")
        End Try

    End Sub

    ''' <summary>
    ''' Steps the caption through a three-state cycle in whichever language it shows: normal, then
    ''' Max, then Min, then normal again. Any other text is left unchanged.
    ''' </summary>
    Private Sub Label82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label82.Click
        If Label82.Text = "Mellansträngstemperatur" Then


            Label82.Text = "Mellansträngstemp Max"


        ElseIf Label82.Text = "Mellansträngstemp Max" Then


            Label82.Text = "Mellansträngstemp Min"

        ElseIf Label82.Text = "Mellansträngstemp Min" Then


            Label82.Text = "Mellansträngstemperatur"

        ElseIf Label82.Text = "Interpass temperature" Then


            Label82.Text = "Interpass temp Max"


        ElseIf Label82.Text = "Interpass temp Max" Then


            Label82.Text = "Interpass temp Min"

        ElseIf Label82.Text = "Interpass temp Min" Then


            Label82.Text = "Interpass temperature"

        End If
    End Sub

    ''' <summary>
    ''' Advances Label55 to Label57 together through three caption sets, chosen from Label55's text
    ''' alone. The cycle runs from high/low pulse current, to base/pulse current, to average
    ''' current/frequency, and back, with the same cycle in English.
    ''' </summary>
    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54.Click

        ' All three fonts start at size 9; only the English set with the longest captions switches
        ' to size 8.
        Label55.Font = New Font("Arial", 9, FontStyle.Regular)
        Label56.Font = New Font("Arial", 9, FontStyle.Regular)
        Label57.Font = New Font("Arial", 9, FontStyle.Regular)


        If Label55.Text = "Pulsström hög - Amp = H" Then

            Label55.Text = "lg = Grundström"
            Label56.Text = "lp = Pulsström"
            Label57.Text = "Pulstider"

        ElseIf Label55.Text = "lg = Grundström" Then


            Label55.Text = "Genomsnitt-ström amp"
            Label56.Text = "Pulsfreqvens hertz"
            Label57.Text = "Övrigt"


        ElseIf Label55.Text = "Genomsnitt-ström amp" Then

            Label55.Text = "Pulsström hög - Amp = H"
            Label56.Text = "Pulsström låg Amp = L"
            Label57.Text = "Pulstider"

            ' *************** English  ************************


        Else
            ' Any Label55 text outside the Swedish cycle lands here. If it matches none of the
            ' English captions either, the only change is Label55's font, set to size 8.
            Label55.Font = New Font("Arial", 8, FontStyle.Regular)
            If Label55.Text = "Pulse current high Amp=H" Then

                Label55.Font = New Font("Arial", 9, FontStyle.Regular)
                Label55.Text = "lg = base current"
                Label56.Text = "lp = current pulse"
                Label57.Font = New Font("Arial", 9, FontStyle.Regular)
                Label57.Text = "Pulse times"

            ElseIf Label55.Text = "lg = base current" Then

                Label55.Font = New Font("Arial", 9, FontStyle.Regular)
                Label55.Text = "Average current amp"
                Label56.Text = "Pulse frequency Hz"
                Label57.Font = New Font("Arial", 9, FontStyle.Regular)
                Label57.Text = "Other"

            ElseIf Label55.Text = "Average current amp" Then
                Label55.Font = New Font("Arial", 8, FontStyle.Regular)
                Label55.Text = "Pulse current high Amp=H"
                Label56.Font = New Font("Arial", 8, FontStyle.Regular)
                Label56.Text = "Pulse current low Amp=L"
                Label57.Font = New Font("Arial", 8, FontStyle.Regular)
                Label57.Text = "Pulse times"


            End If


        End If

    End Sub

    ''' <summary>
    ''' Cycles Label55 alone, in the reverse order of Label54_Click: average, then base, then high
    ''' pulse current, then average again. The long English caption gets size 8, and the caption
    ''' after it gets size 9 again.
    ''' </summary>
    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click
        If Label55.Text = "Genomsnitt-ström amp" Then


            Label55.Text = "lg = Grundström"


        ElseIf Label55.Text = "lg = Grundström" Then


            Label55.Text = "Pulsström hög - Amp = H"


        ElseIf Label55.Text = "Pulsström hög - Amp = H" Then


            Label55.Text = "Genomsnitt-ström amp"

        ElseIf Label55.Text = "Average current amp" Then


            Label55.Text = "lg = base current"


        ElseIf Label55.Text = "lg = base current" Then

            Label55.Font = New Font("Arial", 8, FontStyle.Regular)
            Label55.Text = "Pulse current high Amp=H"


        ElseIf Label55.Text = "Pulse current high Amp=H" Then
            Label55.Font = New Font("Arial", 9, FontStyle.Regular)
            Label55.Text = "Average current amp"


        End If

    End Sub

    ''' <summary>
    ''' Cycles Label56 alone through three captions in each language. The Swedish and English orders
    ''' differ, and the long English low-current caption gets size 8, restored to 9 when it moves
    ''' on.
    ''' </summary>
    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label56.Click
        If Label56.Text = "Pulsfreqvens hertz" Then


            Label56.Text = "lp = Pulsström"


        ElseIf Label56.Text = "lp = Pulsström" Then
            Label56.Font = New Font("Arial", 9, FontStyle.Regular)

            Label56.Text = "Pulsström låg Amp = L"


        ElseIf Label56.Text = "Pulsström låg Amp = L" Then


            Label56.Text = "Pulsfreqvens hertz"


        ElseIf Label56.Text = "lp = current pulse" Then


            Label56.Text = "Pulse frequency Hz"


        ElseIf Label56.Text = "Pulse frequency Hz" Then
            Label56.Font = New Font("Arial", 8, FontStyle.Regular)

            Label56.Text = "Pulse current low Amp=L"


        ElseIf Label56.Text = "Pulse current low Amp=L" Then
            Label56.Font = New Font("Arial", 9, FontStyle.Regular)

            Label56.Text = "lp = current pulse"


        End If
    End Sub

    ''' <summary>
    ''' Toggles Label57 between the two captions of whichever of the three recognized pairs its text
    ''' belongs to.
    ''' </summary>
    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.Click
        If Label57.Text = "Övrigt" Then


            Label57.Text = "Pulstider"


        ElseIf Label57.Text = "Pulstider" Then


            Label57.Text = "Övrigt"


        ElseIf Label57.Text = "Moreover" Then


            Label57.Text = "Pulsetime"


        ElseIf Label57.Text = "Pulsetime" Then


            Label57.Text = "Moreover"


        ElseIf Label57.Text = "Other" Then


            Label57.Text = "Pulse times"


        ElseIf Label57.Text = "Pulse times" Then


            Label57.Text = "Other"


        End If
    End Sub

    ''' <summary>
    ''' Clears TextBox196 and TextBox184 and shows Button45.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        TextBox196.Clear()
        TextBox184.Clear()
        Button45.Show()

    End Sub

    ''' <summary>
    ''' Copies the picked image into PictureBox2, saves it to the application's base directory under
    ''' its own file name, and stores that name in the settings.
    ''' </summary>
    Private Sub BytLogotypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BytLogotypeToolStripMenuItem.Click


        Dim OFD As New OpenFileDialog
        OFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        OFD.Filter = "JPEG Files|*.jpg|Bitmap Files|*.bmp|Png Files|*.png"
        OFD.Title = "Ändra min logotype"


        If OFD.ShowDialog = Windows.Forms.DialogResult.OK AndAlso Not OFD.FileName.Equals(String.Empty) Then

            ' Drawing into a new Bitmap and disposing the source releases the lock Image.FromFile
            ' holds on the file, so the save below can overwrite it when it was picked from the
            ' base directory.
            Using srcImage As Image = Bitmap.FromFile(OFD.FileName)
                PictureBox2.Image = New Bitmap(srcImage)
            End Using

            Dim FinalFullPath As String = System.AppDomain.CurrentDomain.BaseDirectory & System.IO.Path.GetFileName(OFD.FileName)
            ' The filter chosen in the dialog, not the file's extension, picks the saved format: a
            ' .png picked under the JPEG filter is written as JPEG data under its .png name.
            Select Case OFD.FilterIndex
                Case 1
                    PictureBox2.Image.Save(FinalFullPath, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 2
                    PictureBox2.Image.Save(FinalFullPath, System.Drawing.Imaging.ImageFormat.Bmp)
                Case Else
                    PictureBox2.Image.Save(FinalFullPath, System.Drawing.Imaging.ImageFormat.Png)
            End Select

            ' Only the file name is stored, and it is meaningful only together with the base
            ' directory used above.
            My.Settings.Logo = System.IO.Path.GetFileName(OFD.FileName)
            My.Settings.Save()

        End If

    End Sub

    ''' <summary>
    ''' The relative path resolves against the current working directory, which need not be the base
    ''' directory the logo goes to; btn_Load_Click reads the same relative name.
    ''' </summary>
    Private Sub btn_Spara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Spara.Click
        Try
            Using sw As New System.IO.StreamWriter("Tbt_Material_standard.txt")
                sw.Write(Tbt_material_standard.Text)
                sw.Close()
            End Using
            MessageBox.Show("Spara OK", "Notera", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show("Error save", "Varning", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub btn_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Load.Click
        If System.IO.File.Exists("./Tbt_Material_standard.txt") Then
            Tbt_material_standard.Clear()
            Tbt_material_standard.Text = My.Computer.FileSystem.ReadAllText("./Tbt_Material_standard.txt")
        End If
    End Sub

    ''' <summary>
    ''' Closing discards the text box's contents without saving; btn_Load_Click can bring back the
    ''' last saved text.
    ''' </summary>
    Private Sub btn_stäng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stäng.Click
        Grp_materialstandard.Visible = False
        btn_Material_std.Enabled = True
        Tbt_material_standard.Clear()
    End Sub
End Class
