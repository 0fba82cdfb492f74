' Part of a form that holds an off-screen 624 by 338 bitmap with a Graphics bound to it, and
' releases its component container on disposal.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms.PrintPreviewDialog
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Värmebehandling
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Private bmp As New Bitmap(624, 338)
    ''' <summary>
    ''' Anything drawn through gfx lands in bmp, not on screen.
    ''' </summary>
    Private gfx As Graphics = Graphics.FromImage(bmp)
    ''' <summary>
    ''' This pen draws white, two pixels wide.
    ''' </summary>
    Dim RedPen As New Pen(Color.White, 2)

#Region " Windows Form Designer generated code "
    Dim MyCondition As Boolean = True
    Private f As Object

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal and only when the container exists; base
        ' disposal runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
