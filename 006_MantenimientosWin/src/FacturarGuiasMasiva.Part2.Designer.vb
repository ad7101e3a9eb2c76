' Written for the build: every control of the form is already created and placed by the other parts of
' InitializeComponent; of the parts that were lost, the guides' grid keeps its view (columns from its data).
Partial Class FacturarGuiasMasiva

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gvPrincipal.GridControl = Me.gcPrincipal
    End Sub
End Class
