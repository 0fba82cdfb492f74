Imports System.Drawing

''' <summary>
''' Straight line
''' </summary>
Public Class DLine
    Public Sub New(ByVal Start As Point, ByVal Finish As Point, ByVal LineColor As Color)
        Me.Start = Start
        Me.Finish = Finish
        Me.LineColor = LineColor
    End Sub

    Public Property Start() As Point
    Public Property Finish() As Point
    Public Property LineColor() As Color
End Class
