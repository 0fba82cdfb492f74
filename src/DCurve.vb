Imports System.Collections.Generic
Imports System.Drawing

''' <summary>
''' Freehand curve
''' </summary>
Public Class DCurve
    Private m_CurvePts As List(Of Point)
    Private m_curvecolor As Color

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByVal LineColor As Color, ByVal Points As List(Of Point))
        ' The caller's list itself is kept, not a copy, so later changes to that list alter this
        ' curve. No argument is checked, so Nothing is accepted.
        m_CurvePts = Points
        m_curvecolor = LineColor
    End Sub

    ''' <summary>
    ''' Curve color
    ''' </summary>
    Public Property CurveColor() As Color
        Get
            Return m_curvecolor
        End Get
        Set(ByVal value As Color)
            m_curvecolor = value
        End Set
    End Property

    ''' <summary>
    ''' Point collection describing the curve
    ''' </summary>
    Public Property Points() As List(Of Point)
        Get
            Return m_CurvePts
        End Get
        Set(ByVal value As List(Of Point))
            m_CurvePts = value
        End Set
    End Property
End Class
