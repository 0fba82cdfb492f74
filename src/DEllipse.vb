Imports System.Drawing

''' <summary>
''' Ellipse inside the rectangle from its upper left corner
''' </summary>
Public Class DEllipse
    Public Sub New(ByVal Start As Point, ByVal Width As Integer, ByVal Height As Integer, _
      ByVal LineColor As Color)
        Left = Start.X
        Top = Start.Y
        Me.Width = Width
        Me.Height = Height
        Me.LineColor = LineColor
    End Sub

    Public Property Left() As Integer
    Public Property Top() As Integer
    Public Property Width() As Integer
    Public Property Height() As Integer
    Public Property LineColor() As Color
End Class
