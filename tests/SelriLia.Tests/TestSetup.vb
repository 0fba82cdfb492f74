' The forms share default instances and the settings file, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialoger
    ''' <summary>Raises a control's or component's event as Windows Forms does, through its protected On-method.</summary>
    Sub Skicka(c As Object, metod As String, e As EventArgs)
        c.GetType().GetMethod(metod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Whether a pixel of a picture is drawn in the given colour.</summary>
    Function Ritad(b As Bitmap, x As Integer, y As Integer, färg As Color) As Boolean
        Return b.GetPixel(x, y).ToArgb() = färg.ToArgb()
    End Function

    ''' <summary>
    ''' The main form, shown behind the licence check: the test hands it a licens object that it
    ''' has set valid itself. The message of a first start (the personal database copy) is closed.
    ''' </summary>
    Function Huvudform() As SelriLia.WPS
        Dim w = SelriLia.My.Forms.WPS
        If w.licens Is Nothing Then
            Dim l As New SelriLia.licens() : l.valid = True : l.exitnow = False
            w.licens = l
        End If
        Svara(Sub() w.Show())
        Return w
    End Function

    ''' <summary>
    ''' Runs a job and answers the modal dialogs it opens as a user would: the first dialog with a
    ''' box to type in (a file dialog's name, an InputBox) gets svar typed in and is accepted, a
    ''' message with a button captioned svar gets that button clicked, any other dialog is closed.
    ''' Returns the texts of the messages it closed.
    ''' </summary>
    Function Svara(jobb As Action, Optional svar As String = Nothing) As List(Of String)
        Dim meddelanden As New List(Of String)
        Dim besvarad As Form = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim d = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.Modal AndAlso o.Visible)
                If d Is Nothing OrElse d Is besvarad Then Return
                besvarad = d
                Dim ruta As Control = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                If ruta Is Nothing Then ruta = d.Controls.OfType(Of TextBox)().FirstOrDefault()
                Dim knapp = d.Controls.OfType(Of Button)().FirstOrDefault(Function(b) svar IsNot Nothing AndAlso b.Text.Replace("&", "") = svar)
                If ruta IsNot Nothing AndAlso d.AcceptButton IsNot Nothing AndAlso svar IsNot Nothing Then
                    ruta.Text = svar
                    svar = Nothing
                    d.BeginInvoke(New Action(AddressOf d.AcceptButton.PerformClick))
                ElseIf knapp IsNot Nothing Then
                    d.BeginInvoke(New Action(AddressOf knapp.PerformClick))
                Else
                    meddelanden.Add(String.Join(" ", d.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                    d.Close()
                End If
            End Sub
        t.Start()
        Try
            jobb()
        Finally
            t.Dispose()
        End Try
        Return meddelanden
    End Function
End Module

''' <summary>
''' Runs each test of a class that inherits it in Swedish: the forms read and write numbers with
''' the decimal comma, as on their users' machines.
''' </summary>
Public MustInherit Class SvenskaTester
    Implements IDisposable

    Private ReadOnly kultur As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sv-SE")
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = kultur
    End Sub
End Class
