' The forms share default instances and the settings file, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialoger
    ''' <summary>Raises a control's or component's event as Windows Forms does, through its protected On-method.</summary>
    Sub Skicka(c As Object, metod As String, e As EventArgs)
        c.GetType().GetMethod(metod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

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
    ''' Runs a job and answers the modal dialogs it opens as a user would: a file dialog gets the
    ''' file name typed in and is accepted, any other dialog (a message) is closed. Returns the texts
    ''' of the messages it closed.
    ''' </summary>
    Function Svara(jobb As Action, Optional fil As String = Nothing) As List(Of String)
        Dim meddelanden As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim d = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.Modal AndAlso o.Visible)
                If d Is Nothing Then Return
                Dim namn = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                If namn IsNot Nothing AndAlso d.AcceptButton IsNot Nothing Then
                    namn.Text = fil
                    d.BeginInvoke(New Action(AddressOf d.AcceptButton.PerformClick))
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
