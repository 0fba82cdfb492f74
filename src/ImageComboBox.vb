''' <summary>
''' A ComboBox that lists ImageComboBoxItem entries, each drawn as its image followed by its text.
''' </summary>
Public Class ImageComboBox
    Inherits ComboBox

    Public Sub New()
        ' Owner drawing makes the control call OnDrawItem for every row at the fixed ItemHeight of
        ' 20, so each image is drawn 20 by 20.
        DrawMode = DrawMode.OwnerDrawFixed
        ItemHeight = 20
    End Sub

    Public Shadows Property SelectedItem() As ImageComboBoxItem
        Get
            Return CType(MyBase.SelectedItem, ImageComboBoxItem)
        End Get
        Set(ByVal value As ImageComboBoxItem)
            MyBase.SelectedItem = value
        End Set
    End Property

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        e.DrawBackground()
        ' Index is -1 when there is no item to draw, and then only the background and focus
        ' rectangle are drawn.
        If e.Index >= 0 Then
            Dim item As ImageComboBoxItem = CType(Items(e.Index), ImageComboBoxItem)
            Dim x As Integer = e.Bounds.Left
            If item.Image IsNot Nothing Then
                e.Graphics.DrawImage(item.Image, x, e.Bounds.Top, e.Bounds.Height, e.Bounds.Height)
                ' With a height of 20 the text starts 22 right of the left edge, and without an
                ' image it starts at the edge.
                x += e.Bounds.Height + 2
            End If
            TextRenderer.DrawText(e.Graphics, item.Text, e.Font, New Point(x, e.Bounds.Top + 2), e.ForeColor)
        End If
        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub
End Class
