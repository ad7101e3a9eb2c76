' Fills the editors with defaults and, when a code is given, with the stored term from the full
' term list. Grabar checks the editors and normalizes the days before closing.
Imports TelviZo.BusinessLogic

''' <summary>Asks for a payment term's name, days and state; with idRegistro it shows the stored term. The list reads the
''' editors and saves. Tag "1" when accepted.</summary>
Public Class ManFormaPago_edit

    Public Property idRegistro As String = ""
    Public Property Idauditoria As Integer

    Private Sub ManFormaPago_edit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        txtFormaPago.Properties.CharacterCasing = CharacterCasing.Upper
        chkEstado.Properties.ValueChecked = "01"
        chkEstado.Properties.ValueUnchecked = "02"
        chkEstado.EditValue = "01"
        txtNroDias.EditValue = 0
        ' The state can only be changed on an existing term, so a new one keeps "01".
        chkEstado.Enabled = idRegistro <> ""
        If idRegistro = "" Then Exit Sub
        Try
            ' Doubling quotes keeps a code with an apostrophe a valid filter. With no match the
            ' defaults stay, and with several the last row wins.
            For Each r As DataRow In FormaPagoBL.listarTodos().Select("codigo_forpag = '" & idRegistro.Replace("'", "''") & "'")
                txtFormaPago.EditValue = r("forma_pago")
                txtNroDias.EditValue = If(IsDBNull(r("nro_dias")), 0, r("nro_dias"))
                chkEstado.EditValue = r("codigo_estado")
                Idauditoria = If(IsDBNull(r("idauditoria")), 0, r("idauditoria"))
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        If CStr(If(txtFormaPago.EditValue, "")).Trim() = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar la forma de pago.", "", My.Resources.problema)
        ElseIf Val(txtNroDias.EditValue) < 0 Then
            AlertControl1.Show(Me, "Denegado", "El número de días no puede ser negativo.", "", My.Resources.problema)
        Else
            ' Writes a whole number back for the caller: Val gives 12.7 for "12.7", and CInt
            ' rounds it to 13.
            txtNroDias.EditValue = CInt(Val(txtNroDias.EditValue))
            ' Only this path sets "1". Closing through btnSalir leaves the "0" set at load.
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
