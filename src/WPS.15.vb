' Lets the user draw lines, rectangles, ellipses, freehand curves and eraser strokes on
' PictureBox1, and handles a set of tool buttons, launchers and input-field resets. A drag goes
' through MouseDown, MouseMove and MouseUp. MouseDown arms mouseactive and records startpos,
' endpos and the point list myl. MouseMove updates them and repaints. MouseUp turns the drag into
' a shape object appended to myAL. The Paint handler redraws every shape in myAL, then a live
' preview of the drag in progress, using the form-wide dType, fcolor and rcolor. The other
' handlers start Wordpad or Paint, reset groups of text boxes and combo boxes to 0, keep paired
' combo boxes exclusive, and empty text boxes when they are clicked.
Option Strict Off
Option Explicit On

Imports System.IO.File
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    Dim mspaint As Object
    ''' <summary>
    ''' Passed as the command-line argument when Wordpad or Paint is started by the launcher
    ''' handlers.
    ''' </summary>
    Dim f As Object
    Dim Clear As Object

    ''' <summary>
    ''' Draws in two passes, each in its own Try, so a failure in the stored shapes does not stop
    ''' the preview and vice versa; exceptions in either pass are silently dropped and that frame is
    ''' simply drawn incompletely.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Try
            Dim g As Graphics = e.Graphics
            ' Shapes are drawn in the order they were added, so a later shape, including an eraser
            ' stroke, paints over earlier ones.
            For Each s As Object In myAL
                ' The runtime type name is cut after its first dot, e.g. "Root.DLine" becomes
                ' "DLine"; a name with more than one dot keeps a prefix, matches no case and is
                ' not drawn.
                Dim objType As String = s.GetType.ToString.Substring(s.GetType.ToString.IndexOf("."c) + 1)
                Select Case objType
                    Case "DLine"
                        ' With Option Strict Off the Object is cast implicitly to the concrete
                        ' shape class here and in the other cases.
                        Dim ln As DLine = s
                        Using rPen As Pen = New Pen(ln.LineColor, 1)
                            g.DrawLine(rPen, ln.Start, ln.Finish)
                        End Using
                    Case "DEllipse"
                        Dim el As DEllipse = s
                        Using rPen As Pen = New Pen(el.LineColor, 1)
                            g.DrawEllipse(rPen, el.Left, el.Top, el.Width, el.Height)
                        End Using
                    Case "DCurve"
                        Dim c As DCurve = s
                        ' Convert the list to an array of Points.
                        Dim pts(c.Points.Count - 1) As Point
                        Dim i As Integer = 0
                        For Each pt As Point In c.Points
                            pts(i) = c.Points(i)
                            i += 1
                        Next pt
                        Using rPen As Pen = New Pen(c.CurveColor, 1)
                            g.DrawCurve(rPen, pts)
                        End Using
                    Case "DErase"
                        ' An eraser stroke is drawn as a 10-pixel-wide curve in its stored colour
                        ' (rcolor at the time it was made), so erasing paints over earlier shapes
                        ' rather than removing them from myAL.
                        Dim e1 As DErase = s
                        ' Convert the list to an array of Points.
                        Dim pts(e1.Points.Count - 1) As Point
                        Dim i As Integer = 0
                        For Each pt As Point In e1.Points
                            pts(i) = e1.Points(i)
                            i += 1
                        Next pt
                        Using rPen As Pen = New Pen(e1.CurveColor, 10)
                            g.DrawCurve(rPen, pts)
                        End Using
                    Case "DRectangle"
                        Dim r As DRectangle = s
                        Using rPen As Pen = New Pen(r.RectColor, 1)
                            g.DrawRectangle(rPen, r.Left, r.Top, r.Width, r.Height)
                        End Using
                End Select
            Next s
        Catch ex As Exception
        End Try

        Try
            Dim g As Graphics = e.Graphics
            ' The preview only exists between MouseDown and MouseUp; MouseUp clears mouseactive
            ' before its final repaint, so only the stored shape is shown afterwards.
            If mouseactive = True Then
                Select Case dType
                    Case "Line"
                        Using pPen As New Pen(fcolor, 1)
                            g.DrawLine(pPen, startpos, endpos)
                        End Using
                    Case "Ellipse"
                        Using pPen As New Pen(fcolor, 1)
                            ' Width and height are taken as end minus start, e.g. start (10,10)
                            ' and end (50,30) give a box 40 wide and 20 high at (10,10).
                            g.DrawEllipse(pPen, startpos.X, startpos.Y, endpos.X - startpos.X, endpos.Y - startpos.Y)
                        End Using
                    Case "Curve"
                        ' Draw current Curve
                        Dim pts(myl.Count - 1) As Point
                        Dim i As Integer = 0
                        For Each pt As Point In myl
                            pts(i) = pt
                            i += 1
                        Next pt
                        Using pPen As New Pen(fcolor, 1)
                            g.DrawCurve(pPen, pts)
                        End Using
                    Case "Erase"
                        ' Draw current Erase
                        Dim pts(myl.Count - 1) As Point
                        Dim i As Integer = 0
                        For Each pt As Point In myl
                            pts(i) = pt
                            i += 1
                        Next pt
                        ' The live eraser uses rcolor and the same 10-pixel width as a stored
                        ' DErase, so the preview matches what MouseUp will store.
                        Using pPen As New Pen(rcolor, 10)
                            g.DrawCurve(pPen, pts)
                        End Using
                    Case "Rect"
                        Using pPen As New Pen(fcolor, 1)
                            ' The box is normalised so dragging up or left still gives a positive
                            ' size, e.g. start (50,40) and end (20,10) draw a 30 by 30 box at
                            ' (20,10).
                            g.DrawRectangle(pPen, Math.Min(startpos.X, endpos.X), Math.Min(startpos.Y, endpos.Y), Math.Abs(endpos.X - startpos.X), Math.Abs(endpos.Y - startpos.Y))
                        End Using
                End Select
            End If
        Catch ex As Exception
        End Try

    End Sub

    ' The freehand tools: a drag with the tool chosen in dType becomes a shape in myAL.
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only these five tool names start a drag; any other dType value leaves mouseactive
        ' untouched, so the mouse draws nothing.
        Select Case dType
            Case "Line", "Rect", "Ellipse", "Curve", "Erase"
                mouseactive = True
                startpos = e.Location
                ' Start and end begin equal, so a repaint before the mouse moves shows a zero-size
                ' preview.
                endpos = e.Location
                ' A fresh list per drag means the list handed to DCurve or DErase at MouseUp is
                ' not appended to by later drags.
                myl = New List(Of Point)
                myl.Add(e.Location)
        End Select
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If mouseactive = True Then
            endpos = e.Location
            ' Only the freehand tools need every intermediate position; the other tools use just
            ' startpos and endpos. Invalidate makes Paint redraw the preview.
            If dType = "Curve" Or dType = "Erase" Then myl.Add(e.Location)
            PictureBox1.Invalidate()
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        If mouseactive = True Then
            ' Cleared first so the repaint at the end draws the stored shape without a leftover
            ' preview.
            mouseactive = False
            endpos = e.Location
            ' Top-left corner of the dragged box, used by the rectangle and ellipse together with
            ' absolute sizes, e.g. start (80,60) and end (20,30) give corner (20,30), width 60 and
            ' height 30.
            Dim corner As New Point(Math.Min(startpos.X, endpos.X), Math.Min(startpos.Y, endpos.Y))
            Select Case dType
                Case "Line"
                    myAL.Add(New DLine(startpos, endpos, fcolor))
                Case "Rect"
                    myAL.Add(New DRectangle(corner, Math.Abs(endpos.X - startpos.X), Math.Abs(endpos.Y - startpos.Y), fcolor))
                Case "Ellipse"
                    myAL.Add(New DEllipse(corner, Math.Abs(endpos.X - startpos.X), Math.Abs(endpos.Y - startpos.Y), fcolor))
                Case "Curve"
                    ' The release point is appended, so a curve always has at least the press
                    ' point and the release point, even when the mouse never moved; it may repeat
                    ' the last MouseMove point.
                    myl.Add(e.Location)
                    myAL.Add(New DCurve(fcolor, myl))
                Case "Erase"
                    myl.Add(e.Location)
                    myAL.Add(New DErase(rcolor, myl))
            End Select
            PictureBox1.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Calls btnTabort_Click and then repaints PictureBox1.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        btnTabort_Click()
        PictureBox1.Invalidate()
    End Sub

    Private Sub WordpadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WordpadToolStripMenuItem.Click
        Hjälp.Close()   'Stänger hjälpfilen som ligger bakom programmet
        ' Starts Wordpad with f as its argument and turns ToolStrip1 white once the start
        ' succeeds; a failure, such as the program not being found, is shown in a message box
        ' instead.
        Try
            Dim wordpadStartInfo As New ProcessStartInfo                'Funktion för att starta wordpad
            wordpadStartInfo.FileName = "Wordpad.EXE"
            wordpadStartInfo.Arguments = f
            System.Diagnostics.Process.Start(wordpadStartInfo)
            ToolStrip1.BackColor = System.Drawing.Color.White
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each tool button stores the tool name that MouseDown, MouseMove, MouseUp and Paint compare
    ''' against, marks itself LimeGreen and the other tool buttons Silver, and marks btn_Exit and
    ''' Button19 DarkOrange while a tool is active.
    ''' </summary>
    Private Sub btn_Line_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Line.Click
        dType = "Line"
        btn_Exit.BackColor = System.Drawing.Color.DarkOrange
        btn_Line.BackColor = System.Drawing.Color.LimeGreen
        btn_Rect.BackColor = System.Drawing.Color.Silver
        btn_Ellipse.BackColor = System.Drawing.Color.Silver
        btn_Curve.BackColor = System.Drawing.Color.Silver
        Btn_Erase.BackColor = System.Drawing.Color.Silver
        Button19.BackColor = System.Drawing.Color.DarkOrange
        Call DeactivateAllTurnButtons()
    End Sub

    Private Sub btn_Rect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rect.Click
        ' "Rect" must match the spelling used in MouseDown, MouseUp and the preview in Paint.
        dType = "Rect"
        btn_Exit.BackColor = System.Drawing.Color.DarkOrange
        btn_Rect.BackColor = System.Drawing.Color.LimeGreen
        btn_Line.BackColor = System.Drawing.Color.Silver
        btn_Ellipse.BackColor = System.Drawing.Color.Silver
        btn_Curve.BackColor = System.Drawing.Color.Silver
        Btn_Erase.BackColor = System.Drawing.Color.Silver
        Button19.BackColor = System.Drawing.Color.DarkOrange
        Call DeactivateAllTurnButtons()
    End Sub

    Private Sub btn_Ellipse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ellipse.Click
        dType = "Ellipse"
        btn_Exit.BackColor = System.Drawing.Color.DarkOrange
        btn_Ellipse.BackColor = System.Drawing.Color.LimeGreen
        btn_Line.BackColor = System.Drawing.Color.Silver
        btn_Rect.BackColor = System.Drawing.Color.Silver
        btn_Curve.BackColor = System.Drawing.Color.Silver
        Btn_Erase.BackColor = System.Drawing.Color.Silver
        Button19.BackColor = System.Drawing.Color.DarkOrange
        Call DeactivateAllTurnButtons()
    End Sub

    Private Sub btn_Curve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Curve.Click
        ' "Curve" makes MouseMove collect every mouse position into myl.
        dType = "Curve"
        btn_Exit.BackColor = System.Drawing.Color.DarkOrange
        btn_Curve.BackColor = System.Drawing.Color.LimeGreen
        btn_Line.BackColor = System.Drawing.Color.Silver
        btn_Rect.BackColor = System.Drawing.Color.Silver
        btn_Ellipse.BackColor = System.Drawing.Color.Silver
        Btn_Erase.BackColor = System.Drawing.Color.Silver
        Button19.BackColor = System.Drawing.Color.DarkOrange
        Call DeactivateAllTurnButtons()
    End Sub

    Private Sub Btn_Erase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Erase.Click
        ' Same pattern as the other tool buttons; the colour assignments come in a different order
        ' but reach the same end state with Btn_Erase highlighted.
        dType = "Erase"
        btn_Exit.BackColor = System.Drawing.Color.DarkOrange
        btn_Curve.BackColor = System.Drawing.Color.Silver
        btn_Line.BackColor = System.Drawing.Color.Silver
        btn_Rect.BackColor = System.Drawing.Color.Silver
        btn_Ellipse.BackColor = System.Drawing.Color.Silver
        Btn_Erase.BackColor = System.Drawing.Color.LimeGreen
        Button19.BackColor = System.Drawing.Color.DarkOrange
        Call DeactivateAllTurnButtons()
    End Sub

    Private Sub btn_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Color.Click
        ' The dialog result is not checked; on Cancel the dialog keeps its previous Color, so
        ' fcolor keeps the last chosen colour. Only shapes drawn afterwards use it, because stored
        ' shapes carry their own colour.
        ColorDialog1.ShowDialog()
        fcolor = ColorDialog1.Color
        Call DeactivateAllTurnButtons()
    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        ' Clears the tool selection by giving dType a value that is not one of the tool names,
        ' then greys every tool button and tells the user, in Swedish, to save the picture from
        ' the menu.
        dType = False
        dType = False
        dType = False
        dType = False
        dType = False
        btn_Exit.BackColor = System.Drawing.Color.Silver
        btn_Line.BackColor = System.Drawing.Color.Silver
        btn_Rect.BackColor = System.Drawing.Color.Silver
        btn_Ellipse.BackColor = System.Drawing.Color.Silver
        btn_Curve.BackColor = System.Drawing.Color.Silver
        Btn_Erase.BackColor = System.Drawing.Color.Silver
        Button19.BackColor = System.Drawing.Color.Silver
        MsgBox("Vill ni spara bilden så gå till spara i menyn och till spara bild")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        about.Show()
    End Sub

    ''' <summary>
    ''' Starts Paint with the same argument f as the Wordpad launcher; a failure to start is
    ''' reported in a message box.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            Dim wordpadStartInfo As New ProcessStartInfo
            wordpadStartInfo.FileName = "mspaint.exe"
            wordpadStartInfo.Arguments = f
            System.Diagnostics.Process.Start(wordpadStartInfo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Combo boxes 29R and 30R are mutually exclusive: a value of 1 or more in one sets the other
    ''' to 0, e.g. choosing 2 in 29R puts 0 in 30R. With Option Strict Off the Text is converted to
    ''' a number for the comparison, so non-numeric text makes the conversion throw.
    ''' </summary>
    Private Sub ComboBox29R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29R.SelectedIndexChanged
        If ComboBox29R.Text >= 1 Then
            ' If setting this Text raises the partner's handler, 0 fails its >= 1 test, so the
            ' pair never keeps resetting each other.
            ComboBox30R.Text = 0
        End If
    End Sub

    Private Sub ComboBox30R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30R.SelectedIndexChanged
        If ComboBox30R.Text >= 1 Then
            ComboBox29R.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pairing for 31R and 32R.
    ''' </summary>
    Private Sub ComboBox31R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox31R.SelectedIndexChanged
        If ComboBox31R.Text >= 1 Then
            ComboBox32R.Text = 0
        End If
    End Sub

    Private Sub ComboBox32R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox32R.SelectedIndexChanged
        If ComboBox32R.Text >= 1 Then
            ComboBox31R.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the button becomes checked and when it becomes unchecked, so
    ''' this group of fields is reset to 0 and its check boxes cleared either way.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        TextBox211R.Text = 0
        TextBox212R.Text = 0
        TextBox213R.Text = 0
        TextBox214R.Text = 0
        ComboBox27R.Text = 0
        ComboBox28R.Text = 0
        ComboBox29R.Text = 0
        ComboBox30R.Text = 0
        ComboBox31R.Text = 0
        ComboBox32R.Text = 0
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox5.Checked = False
    End Sub

    ''' <summary>
    ''' Resets the field group cleared on click by TextBox204R to 210R and 216R, on either change of
    ''' RadioButton6.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        TextBox204R.Text = 0
        TextBox205R.Text = 0
        TextBox206R.Text = 0
        TextBox207R.Text = 0
        TextBox208R.Text = 0
        TextBox209R.Text = 0
        TextBox210R.Text = 0
        TextBox216R.Text = 0
        ComboBox26R.Text = 0
        CheckBox4.Checked = False
        CheckBox6.Checked = False
    End Sub

    ''' <summary>
    ''' Besides zeroing its fields, this moves CheckBox3 and CheckBox7 to fixed positions and greys
    ''' RadioButton3 to 5, the buttons that the 23R to 25R handlers select and colour.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        TextBox199R.Text = 0
        TextBox200R.Text = 0
        TextBox201R.Text = 0
        TextBox202R.Text = 0
        TextBox203R.Text = 0
        TextBox215R.Text = 0
        ComboBox23R.Text = 0
        ComboBox24R.Text = 0
        ComboBox25R.Text = 0
        CheckBox3.Location = New System.Drawing.Point(302, 223)
        CheckBox7.Location = New System.Drawing.Point(302, 190)
        RadioButton3.BackColor = System.Drawing.Color.Silver
        RadioButton4.BackColor = System.Drawing.Color.Silver
        RadioButton5.BackColor = System.Drawing.Color.Silver
        CheckBox3.Checked = False
        CheckBox7.Checked = False
    End Sub

    ''' <summary>
    ''' Empties the stored shape list, so the repaint leaves the picture blank. Button19 is
    ''' highlighted whenever a drawing tool is active.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        myAL.Clear()
        PictureBox1.Invalidate()
    End Sub

    Private Sub ComboBox23R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox23R.SelectedIndexChanged
        ' With Option Strict Off, a True Checked becomes -1 (all bits set), so the bitwise And
        ' yields SelectedIndex itself, and False yields 0. The branch therefore runs only while
        ' RadioButton6 is checked and SelectedIndex is not 0, which includes -1 for no selection.
        ' For example, index 2 passes and index 0 does not.
        If ComboBox23R.SelectedIndex And RadioButton6.Checked Then
            RadioButton3.BackColor = System.Drawing.Color.Silver
            RadioButton3.Select()
            N_funktion1.Show()
            ' The other two combo boxes in this group are zeroed, so only one of 23R to 25R holds
            ' a choice at a time.
            ComboBox24R.Text = 0
            ComboBox25R.Text = 0
        End If
    End Sub

    Private Sub ComboBox24R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox24R.SelectedIndexChanged
        If ComboBox24R.SelectedIndex And RadioButton6.Checked Then
            RadioButton4.BackColor = System.Drawing.Color.Silver
            RadioButton4.Select()
            ComboBox23R.Text = 0
            ComboBox25R.Text = 0
        End If
    End Sub

    Private Sub ComboBox25R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox25R.SelectedIndexChanged
        ' Same rule as 23R, except that RadioButton5 is only recoloured, not selected.
        If ComboBox25R.SelectedIndex And RadioButton6.Checked Then
            RadioButton5.BackColor = System.Drawing.Color.Silver
            ComboBox23R.Text = 0
            ComboBox24R.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' A click empties the box whenever it can take focus, e.g. removing the 0 written by a
    ''' RadioButton reset so the user can type straight away.
    ''' </summary>
    Private Sub TextBox211R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox211R.Click
        If TextBox211R.CanSelect Then
            TextBox211R.Clear()
        End If
    End Sub


    Private Sub TextBox212R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox212R.Click
        If TextBox212R.CanSelect Then
            TextBox212R.Clear()
        End If
    End Sub

    Private Sub TextBox213R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox213R.Click
        If TextBox213R.CanSelect Then
            TextBox213R.Clear()
        End If
    End Sub

    Private Sub TextBox214R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox214R.Click
        If TextBox214R.CanSelect Then
            TextBox214R.Clear()
        End If
    End Sub


    ''' <summary>
    ''' The boxes that RadioButton6 resets follow the same click-to-clear rule.
    ''' </summary>
    Private Sub TextBox204R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204R.Click
        If TextBox204R.CanSelect Then
            TextBox204R.Clear()
        End If
    End Sub


    Private Sub TextBox205R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox205R.Click
        If TextBox205R.CanSelect Then
            TextBox205R.Clear()
        End If
    End Sub

    Private Sub TextBox206R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox206R.Click
        If TextBox206R.CanSelect Then
            TextBox206R.Clear()
        End If
    End Sub

    Private Sub TextBox207R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox207R.Click
        If TextBox207R.CanSelect Then
            TextBox207R.Clear()
        End If
    End Sub

    Private Sub TextBox216R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox216R.Click
        If TextBox216R.CanSelect Then
            TextBox216R.Clear()
        End If
    End Sub

    Private Sub TextBox208R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox208R.Click
        If TextBox208R.CanSelect Then
            TextBox208R.Clear()
        End If
    End Sub


    Private Sub TextBox209R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox209R.Click
        If TextBox209R.CanSelect Then
            TextBox209R.Clear()
        End If
    End Sub

    Private Sub TextBox210R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox210R.Click
        If TextBox210R.CanSelect Then
            TextBox210R.Clear()
        End If
    End Sub


    ''' <summary>
    ''' Fields of RadioButton8's group, emptied on click like the others.
    ''' </summary>
    Private Sub TextBox199R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox199R.Click
        If TextBox199R.CanSelect Then
            TextBox199R.Clear()
        End If
    End Sub

    Private Sub TextBox200R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox200R.Click
        If TextBox200R.CanSelect Then
            TextBox200R.Clear()
        End If
    End Sub

    Private Sub TextBox215R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox215R.Click
        If TextBox215R.CanSelect Then
            TextBox215R.Clear()
        End If
    End Sub

    Private Sub TextBox201R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox201R.Click
        If TextBox201R.CanSelect Then
            TextBox201R.Clear()
        End If
    End Sub

    Private Sub TextBox202R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox202R.Click
        If TextBox202R.CanSelect Then
            TextBox202R.Clear()
        End If
    End Sub


    ''' <summary>
    ''' Last of RadioButton8's group; a disabled or hidden box fails CanSelect and keeps its text.
    ''' </summary>
    Private Sub TextBox203R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203R.Click
        If TextBox203R.CanSelect Then
            TextBox203R.Clear()
        End If
    End Sub

End Class
