' Written for the build: every control of the form is already created and placed by the other parts of
' InitializeComponent, so the parts that were lost have nothing left to add.
Partial Class ComodatoEdit

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
    End Sub
End Class
