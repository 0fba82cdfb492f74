''' <summary>
''' Page two of the WPS form holds the pass table rows 7 to 18, a notes box and footer fields, and
''' prints them. Its toolbar button shows the WPS form and hides this one, so the controls keep
''' their values. PrintDocument2_PrintPage draws the page at fixed coordinates from top to bottom.
''' It draws the header boxes, then caption cells built from pairs of caption and unit labels, then
''' twelve rows of sixteen text boxes looked up by name in Panel1, then the notes and the footer.
''' Any exception while drawing shows a message box and cancels the print job.
''' </summary>
Public Class WPS_sid2

    ''' <summary>
    ''' Back to page one. Page two is hidden, not closed, so its values stay for the next visit, for
    ''' saving and for printing.
    ''' </summary>
    Private Sub TillWPSSid1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TillWPSSid1ToolStripButton.Click
        WPS.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Prints page two on one page, as PrintDocument1_PrintPage prints page one: the header, the
    ''' pass table rows 7-18 under the captions of page one's table, the notes and the footer.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' One 1-unit black pen outlines every box, and one centred format serves all cells except
        ' the notes and the footer fields drawn at a point.
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 1)
        Dim myFormat = New StringFormat()
        myFormat.Alignment = StringAlignment.Center

        ' The 16 columns of a pass row, left edge and width, the same as on page one.
        Dim kolX() As Integer = {55, 110, 135, 180, 225, 265, 305, 350, 395, 440, 485, 540, 590, 640, 680, 725}
        ' Each column's left edge plus its width gives the next left edge, for example 55 + 55 =
        ' 110, so the cells abut and the last ends at 725 + 45 = 770, the header's right edge.
        Dim kolB() As Integer = {55, 25, 45, 45, 40, 40, 45, 45, 45, 45, 55, 50, 50, 40, 45, 45}
        ' The 11 caption cells above them.
        Dim rubrikX() As Integer = {55, 110, 135, 180, 225, 305, 395, 485, 540, 640, 680}
        ' A caption cell can span several pass columns: the fifth starts at 225 with width 80 and
        ' covers the columns at 225 and 265.
        Dim rubrikB() As Integer = {55, 25, 45, 45, 80, 90, 90, 55, 100, 40, 90}
        ' rubrik(i) and enhet(i) share caption cell i, one in its upper half and one in its lower
        ' half, so both arrays must match rubrikX in length and order.
        Dim rubrik() As Label = {Label1z, Label2z, Label3z, Label4z, Label5z, Label6z, Label7z, Label8z, Label9z, Label10z, Label11z}
        Dim enhet() As Label = {Label84z, Label85z, Label86z, Label87z, Label88z, Label89z, Label90z, Label91z, Label92z, Label93z, Label94z}
        Try
            'SIDHUVUD
            e.Graphics.DrawRectangle(myPen, 55, 61, 425, 50)
            ' The title rectangle starts 13 below the box top, which sets the centred text low in
            ' the 50-high box.
            Dim rect As New RectangleF(55, 74, 425, 37)
            e.Graphics.DrawString(Me.Label12z.Text, Me.Label12z.Font, Brushes.Black, rect, myFormat)
            e.Graphics.DrawRectangle(myPen, 480, 61, 56, 25)
            e.Graphics.DrawString(Me.Label1.Text, Me.Label1.Font, Brushes.Black, New RectangleF(480, 67, 56, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 536, 61, 25, 25)
            e.Graphics.DrawString(Me.Label2.Text, Me.Label2.Font, Brushes.Black, New RectangleF(536, 67, 25, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 561, 61, 209, 25)
            e.Graphics.DrawString(Me.Label10.Text, Me.Label10.Font, Brushes.Black, New RectangleF(561, 67, 209, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 480, 86, 145, 25)
            e.Graphics.DrawString(Me.Label11.Text, Me.Label11.Font, Brushes.Black, New RectangleF(480, 92, 145, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 625, 86, 95, 25)
            e.Graphics.DrawString(Me.Label12.Text, Me.Label12.Font, Brushes.Black, New RectangleF(625, 92, 95, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 720, 86, 50, 25)
            e.Graphics.DrawString(Me.Label15z.Text, Me.Label15z.Font, Brushes.Black, New RectangleF(720, 92, 50, 20), myFormat)

            'RUBRIKER, två etiketter i varje ruta
            For i As Integer = 0 To 10
                ' The caption cells run from y 121 to 156, where the first pass row begins.
                e.Graphics.DrawRectangle(myPen, rubrikX(i), 121, rubrikB(i), 35)
                e.Graphics.DrawString(rubrik(i).Text, rubrik(i).Font, Brushes.Black, New RectangleF(rubrikX(i), 124, rubrikB(i), 17), myFormat)
                e.Graphics.DrawString(enhet(i).Text, enhet(i).Font, Brushes.Black, New RectangleF(rubrikX(i), 140, rubrikB(i), 17), myFormat)
            Next

            'RAD 7-18: rad 7-12 är TextBox1z-96z, rad 13-18 TextBox103z-198z, 16 i varje rad
            For rad As Integer = 0 To 11
                ' Row 0 starts at TextBox1z and row 5 at 81z, ending at 96z. Row 6 jumps to 103z,
                ' past the footer boxes 97z-102z, and row 11 starts at 183z and ends at 198z. Rows
                ' are 20 high from y 156, so row 11 ends at 396, above the notes box at 406.
                Dim första As Integer = 1 + 16 * rad
                If rad >= 6 Then första = 103 + 16 * (rad - 6)
                Dim y As Integer = 156 + 20 * rad
                For k As Integer = 0 To 15
                    ' The name is looked up among Panel1's direct children. If no control has that
                    ' name, the lookup gives Nothing and reading Text throws, which the Catch
                    ' turns into a cancelled print.
                    Dim ruta As Control = Panel1.Controls("TextBox" & (första + k) & "z")
                    e.Graphics.DrawRectangle(myPen, kolX(k), y, kolB(k), 20)
                    e.Graphics.DrawString(ruta.Text, ruta.Font, Brushes.Black, New RectangleF(kolX(k), y + 3, kolB(k), 20), myFormat)
                Next
            Next

            'ANTECKNINGAR
            e.Graphics.DrawRectangle(myPen, 55, 406, 715, 515)
            ' Drawn left-aligned into a rectangle inset 3 units from its box, so long notes wrap
            ' and are cut off at the box edge.
            e.Graphics.DrawString(Me.RichTextBox2.Text, Me.RichTextBox2.Font, Brushes.Black, New RectangleF(58, 409, 709, 509))

            'SIDFOT, som på sida ett
            e.Graphics.DrawRectangle(myPen, 55, 931, 250, 22)
            ' Fields drawn at a point rather than in a rectangle are neither centred nor wrapped.
            e.Graphics.DrawString(Me.TextBox97z.Text, Me.TextBox97z.Font, Brushes.Black, 57, 934)
            e.Graphics.DrawRectangle(myPen, 305, 931, 45, 22)
            e.Graphics.DrawString(Me.TextBox99z.Text, Me.TextBox99z.Font, Brushes.Black, New RectangleF(305, 934, 45, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 350, 931, 45, 22)
            e.Graphics.DrawString(Me.TextBox100z.Text, Me.TextBox100z.Font, Brushes.Black, New RectangleF(350, 934, 45, 20), myFormat)
            e.Graphics.DrawRectangle(myPen, 395, 931, 375, 70)
            ' TextBox98z and TextBox102z share the 70-high box at x 395, with one drawn 21 units
            ' below the other.
            e.Graphics.DrawString(Me.TextBox98z.Text, Me.TextBox98z.Font, Brushes.Black, 396, 931)
            e.Graphics.DrawString(Me.TextBox102z.Text, Me.TextBox102z.Font, Brushes.Black, 396, 952)
            e.Graphics.DrawRectangle(myPen, 55, 953, 340, 48)
            e.Graphics.DrawString(Me.TextBox101z.Text, Me.TextBox101z.Font, Brushes.Black, 56, 953)

            myPen.Dispose()
            myFormat.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Utskriften misslyckad", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Setting Cancel ends the print job after the error message.
            e.Cancel = True
        End Try
    End Sub

End Class
