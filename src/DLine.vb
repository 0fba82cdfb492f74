Imports System.Drawing

''' <summary>
''' Straight line
''' </summary>
Public Class DLine
    Private m_start As Point
    Private m_finish As Point
    Private m_colLineColor As Color

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByVal Start As Point, ByVal Finish As Point, ByVal LineColor As Color)
        m_start = Start
        m_finish = Finish
        m_colLineColor = LineColor
    End Sub

    ''' <summary>
    ''' Get start point
    ''' </summary>
    Public ReadOnly Property Start() As Point
        Get
            Return m_start
        End Get
    End Property

    ''' <summary>
    ''' Get end point
    ''' </summary>
    Public ReadOnly Property Finish() As Point
        Get
            Return m_finish
        End Get
    End Property

    ''' <summary>
    ''' Get line color
    ''' </summary>
    Public ReadOnly Property LineColor() As Color
        Get
            Return m_colLineColor
        End Get
    End Property
End Class
