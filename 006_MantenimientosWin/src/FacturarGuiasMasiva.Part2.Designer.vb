' Written for the build: the form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class FacturarGuiasMasiva

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.SuspendLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
