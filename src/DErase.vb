' Holds a color and a list of points for a drawn stroke, in the same shape as the freehand curve
' class. Both values are set in the constructor and can be replaced later through the properties.
Imports System.Collections.Generic
Imports System.Drawing

Public Class DErase
    Private m_CurvePts As List(Of Point)
    Private m_curvecolor As Color

    Public Sub New(ByVal LineColor As Color, ByVal Points As List(Of Point))
        m_CurvePts = Points
        m_curvecolor = LineColor
    End Sub

    Public Property CurveColor() As Color
        Get
            Return m_curvecolor
        End Get
        Set(ByVal value As Color)
            m_curvecolor = value
        End Set
    End Property

    Public Property Points() As List(Of Point)
        Get
            Return m_CurvePts
        End Get
        Set(ByVal value As List(Of Point))
            m_CurvePts = value
        End Set
    End Property
End Class
