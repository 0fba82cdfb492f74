' Gives the WPS form one private list of drawing element kinds, with None for no element.
#Region " Imports "

Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Drawing.Bitmap
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

#End Region

''' <summary>
''' Summary description for WPS.
''' </summary>
Partial Public Class WPS
    Inherits Form

#Region "Class Declarations"

    ''' <summary>
    ''' Values count from zero in the order shown, so Beizer is 0 and None is 5.
    ''' </summary>
    Private Enum DrawType
        Beizer
        Line
        Text
        Square
        Ellipse
        None
    End Enum
#End Region

End Class
