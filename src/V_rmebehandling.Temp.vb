' TEMPORARY, so that main builds until Värmebehandling's layout lands: delete this file as soon as
' V_rmebehandling.Designer.vb holds the real InitializeComponent.
Partial Class Värmebehandling
    Private Sub InitializeComponent()
    End Sub
End Class
