Imports System.Drawing

''' <summary>
''' Ellipse inside the rectangle from its upper left corner
''' </summary>
Public Class DEllipse
    Private m_ULCorner As Point
    Private m_width As Integer
    Private m_height As Integer
    Private m_colLineColor As Color

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByVal Start As Point, ByVal Width As Integer, ByVal Height As Integer, _
      ByVal LineColor As Color)
        m_ULCorner = Start
        m_width = Width
        m_height = Height
        m_colLineColor = LineColor
    End Sub

    ''' <summary>
    ''' Get line color
    ''' </summary>
    Public ReadOnly Property LineColor() As Color
        Get
            Return m_colLineColor
        End Get
    End Property

    ''' <summary>
    ''' Get top side
    ''' </summary>
    Public ReadOnly Property Top() As Integer
        Get
            Return m_ULCorner.Y
        End Get
    End Property

    ''' <summary>
    ''' Get left side
    ''' </summary>
    Public ReadOnly Property Left() As Integer
        Get
            Return m_ULCorner.X
        End Get
    End Property

    ''' <summary>
    ''' Get width
    ''' </summary>
    Public ReadOnly Property Width() As Integer
        Get
            Return m_width
        End Get
    End Property

    ''' <summary>
    ''' Get height
    ''' </summary>
    Public ReadOnly Property Height() As Integer
        Get
            Return m_height
        End Get
    End Property
End Class
