' Copies this form's WPS entries into the Sök_WPS form when its menu item is clicked. The handler
' shows Sök_WPS, puts a dashed placeholder into any blank field among nine chosen controls so
' those never arrive empty, clicks Sök_WPS.Button12, then copies eleven values across by a fixed
' field mapping.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    Private Sub SparainfowpsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparainfowpsToolStripMenuItem.Click
        Sök_WPS.Show()
        ' Comparing a String to Nothing in VB is also true for an empty string, so cleared boxes
        ' get the placeholder too.
        If TextBox2.Text = Nothing Then
            TextBox2.Text = "----------"
        End If
        If TextBox4.Text = Nothing Then
            TextBox4.Text = "----------"
        End If
        If TextBox8.Text = Nothing Then
            TextBox8.Text = "----------"
        End If
        If TextBox11.Text = Nothing Then
            TextBox11.Text = "----------"
        End If
        If TextBox24.Text = Nothing Then
            TextBox24.Text = "----------"
        End If
        If TextBox26.Text = Nothing Then
            TextBox26.Text = "----------"
        End If
        If TextBox27.Text = Nothing Then
            TextBox27.Text = "----------"
        End If
        If TextBox35.Text = Nothing Then
            TextBox35.Text = "----------"
        End If
        If ComboBox1.Text = Nothing Then
            ComboBox1.Text = "----------"
        End If
        ' Fields are copied after this click, so they overwrite anything the click leaves in those
        ' boxes.
        Sök_WPS.Button12.PerformClick()
        Sök_WPS.TextBox2.Text = TextBox11.Text
        Sök_WPS.TextBox3.Text = ComboBox1.Text
        Sök_WPS.TextBox4.Text = TextBox2.Text
        Sök_WPS.TextBox5.Text = TextBox4.Text
        Sök_WPS.TextBox6.Text = TextBox8.Text
        Sök_WPS.TextBox7.Text = TextBox27.Text
        Sök_WPS.TextBox8.Text = TextBox35.Text
        Sök_WPS.TextBox9.Text = TextBox26.Text
        Sök_WPS.TextBox10.Text = TextBox24.Text
        ' ComboBox4 and ComboBox8 get no placeholder, so an empty selection is copied as empty.
        Sök_WPS.TextBox11.Text = ComboBox4.Text
        Sök_WPS.TextBox12.Text = ComboBox8.Text
    End Sub

End Class
