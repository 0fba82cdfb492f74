' Holds one entry's text, an optional image and a free tag object. The three constructors set only
' text and image, with the default one using a placeholder text. Each property is a plain get/set
' over a private field with no checks.
Imports System.Drawing

Public Class ImageComboBoxItem

    Public Sub New()
        Me.Text = "New Item"
        Me.Image = Nothing
    End Sub

    Public Sub New(ByVal text As String)
        Me.Text = text
        Me.Image = Nothing
    End Sub

    Public Sub New(ByVal text As String, ByVal image As Image)
        Me.Text = text
        Me.Image = image
    End Sub

    Private _text As String
    Public Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            _text = value
        End Set
    End Property

    Private _image As Image
    Public Property Image() As Image
        Get
            Return _image
        End Get
        Set(ByVal value As Image)
            _image = value
        End Set
    End Property

    ''' <summary>
    ''' Caller-owned data slot. No constructor sets it, so it starts as Nothing.
    ''' </summary>
    Private _tag As Object
    Public Property Tag() As Object
        Get
            Return _tag
        End Get
        Set(ByVal value As Object)
            _tag = value
        End Set
    End Property

End Class
