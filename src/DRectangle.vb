' Holds a colored rectangle as an upper-left corner point plus a width and a height. Top and Left
' read and write that corner's Y and X, while Width and Height are stored separately, so moving
' the rectangle keeps its size. Values are stored without checks, including negative or zero
' sizes.
Imports System.Drawing

''' <summary>
''' Defines a rectangle object
''' </summary>
Public Class DRectangle
    ''' <summary>
    ''' Far edges are derived, not stored: a corner at (10, 20) with width 30 and height 5 reaches x
    ''' 40 and y 25.
    ''' </summary>
    Private m_ULCorner As Point
    Private m_width As Integer
    Private m_height As Integer
    Private m_colRectColor As Color

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByVal Start As Point, ByVal Width As Integer, ByVal Height As Integer, _
      ByVal RectColor As Color)
        m_ULCorner = Start
        m_width = Width
        m_height = Height
        m_colRectColor = RectColor
    End Sub

    ''' <summary>
    ''' Get/set rectangle color
    ''' </summary>
    Public Property RectColor() As Color
        Get
            Return m_colRectColor
        End Get
        Set(ByVal value As Color)
            m_colRectColor = value
        End Set
    End Property

    ''' <summary>
    ''' Get/set top side
    ''' </summary>
    Public Property Top() As Integer
        Get
            Return m_ULCorner.Y
        End Get
        Set(ByVal value As Integer)
            ' Point is a structure, so this changes the stored corner in place only because
            ' m_ULCorner is a field.
            m_ULCorner.Y = value
        End Set
    End Property

    ''' <summary>
    ''' Get/set left side
    ''' </summary>
    Public Property Left() As Integer
        Get
            Return m_ULCorner.X
        End Get
        Set(ByVal value As Integer)
            m_ULCorner.X = value
        End Set
    End Property

    ''' <summary>
    ''' Get/set width
    ''' </summary>
    Public Property Width() As Integer
        Get
            Return m_width
        End Get
        Set(ByVal value As Integer)
            m_width = value
        End Set
    End Property

    ''' <summary>
    ''' Get/set height
    ''' </summary>
    Public Property Height() As Integer
        Get
            Return m_height
        End Get
        Set(ByVal value As Integer)
            m_height = value
        End Set
    End Property
End Class
