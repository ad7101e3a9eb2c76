''' <summary>
''' A chooser dialog that returns one of four codes ("C", "L", "S", "G") from buttons or matching
''' keys. The caller sets nivel before showing it, and Load then enables only the choices allowed at
''' that level. Closing leaves Tag "1" with the code in Id_Registro, or Tag "0" on exit.
''' </summary>
Public Class Man_Familia_Categoria_Linea_SubLinea
    Private _Id_Registro As String
    ''' <summary>
    ''' Only values 1 to 3 disable buttons; any other value leaves all four choices enabled.
    ''' </summary>
    Property nivel As Integer

    Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property

    Private Sub btnCategoria_Click(sender As Object, e As EventArgs) Handles btnCategoria.Click
        Aceptar("C")
    End Sub

    Private Sub btnLinea_Click(sender As Object, e As EventArgs) Handles btnLinea.Click
        Aceptar("L")
    End Sub

    Private Sub btnSubLinea_Click(sender As Object, e As EventArgs) Handles btnSubLinea.Click
        Aceptar("S")
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click

        Salir()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub Tran_VentaRapida_Documento_A_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' KeyData includes modifiers, so Shift+C does not match; the Enabled checks make keys obey
        ' the same limits as the buttons.
        If e.KeyData = Keys.C AndAlso btnCategoria.Enabled Then
            Aceptar("C")
        ElseIf e.KeyData = Keys.L AndAlso btnLinea.Enabled Then
            Aceptar("L")
        ElseIf e.KeyData = Keys.S AndAlso btnSubLinea.Enabled Then
            Aceptar("S")
        ElseIf e.KeyData = Keys.G AndAlso btnGrupo.Enabled Then
            Aceptar("G")
        End If

    End Sub
    Sub Aceptar(ByVal Id As String)
        _Id_Registro = Id
        ' Tag is set before Close so the caller can read the outcome after the dialog ends.
        Me.Tag = "1"
        Me.Close()

    End Sub
    Sub Salir()
        ' Id_Registro is left unchanged on exit.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub Man_Familia_Categoria_Linea_SubLinea_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For example, nivel 1 leaves Categoria and Linea, nivel 2 only SubLinea, and nivel 3 only
        ' Grupo.
        Select Case nivel - 1
            Case 0
                btnSubLinea.Enabled = False
                btnGrupo.Enabled = False

            Case 1
                btnCategoria.Enabled = False
                btnLinea.Enabled = False
                btnGrupo.Enabled = False

            Case 2
                btnCategoria.Enabled = False
                btnLinea.Enabled = False
                btnSubLinea.Enabled = False

        End Select
    End Sub

    Private Sub btnGrupo_Click(sender As Object, e As EventArgs) Handles btnGrupo.Click
        Aceptar("G")
    End Sub
End Class
