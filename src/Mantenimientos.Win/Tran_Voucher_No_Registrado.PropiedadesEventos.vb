' Event handlers for a dialog that edits one voucher detail line. Loading runs Inicio, the save
' button runs Grabar, and both exit controls set Tag to "0" before closing. Changing the currency,
' the exchange rate or the amount in the selected currency calls Actualizar. Picking an account
' enables or disables and clears the cost center, annex and due-date inputs according to that
' account's flags. The BE, Fecha, Tipo_Cambio and Glosa properties hold the detail and its header
' values.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Voucher_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Public Property BE As New Voucher_BE.DetalleBE
    Public Property Fecha As Date
    Public Property Tipo_Cambio As Decimal
    Public Property Glosa As String

    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit paths leave Tag as "0", so code that reads Tag sees the same value whichever
        ' control closed the form.
        Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub cbTipoAuxiliar_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        Cargar_Tipo_Auxiliar()
    End Sub

    Private Sub busAuxiliar_Actualizado(Valor As String) Handles busAuxiliar.Actualizado
        If busAuxiliar.Codigo <> "" Then
            ' Runs only when a code was chosen, and takes the identity number from the first row
            ' of the lookup's table.
            txtAnalitico.EditValue = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
        End If
    End Sub

    Private Sub rgMoneda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgMoneda.SelectedIndexChanged
        Actualizar()
    End Sub

    Private Sub txtTipoCambio_EditValueChanged(sender As Object, e As EventArgs) Handles txtTipoCambio.EditValueChanged
        ' Comparing with OldEditValue skips events where the value did not actually change.
        If txtTipoCambio.EditValue <> txtTipoCambio.OldEditValue Then
            Actualizar()
        End If
    End Sub

    Private Sub txtImpSoles_EditValueChanged(sender As Object, e As EventArgs) Handles txtImpSoles.EditValueChanged
        ' Only the amount box that matches the selected currency calls Actualizar: "01" for soles
        ' and "02" for dollars.
        If txtImpSoles.EditValue <> txtImpSoles.OldEditValue And rgMoneda.EditValue = "01" Then
            Actualizar()
        End If
    End Sub

    Private Sub txtImpDolares_EditValueChanged(sender As Object, e As EventArgs) Handles txtImpDolares.EditValueChanged
        If txtImpDolares.EditValue <> txtImpDolares.OldEditValue And rgMoneda.EditValue = "02" Then
            Actualizar()
        End If
    End Sub

    Private Sub busCuenta_Actualizado(Valor As String) Handles busCuenta.Actualizado
        If busCuenta.Codigo <> "" Then
            ' Each account flag enables its input only when it equals "S". Otherwise the input is
            ' disabled and cleared.
            If busCuenta.Tabla.Rows(0).Item("cc_obligatorio") = "S" Then
                busCentroCostos.Enabled = True
            Else
                busCentroCostos.Enabled = False
                busCentroCostos.Codigo = ""
                busCentroCostos.popTexto.EditValue = ""
            End If

            If busCuenta.Tabla.Rows(0).Item("anexo_obligatorio") = "S" Then
                busAnexo.Enabled = True
                ' The annex lookup is limited to the account's annex type and reset, so an annex
                ' of another type cannot remain selected.
                busAnexo.Filtro = "idtipoanexo='" & busCuenta.Tabla.Rows(0).Item("idtipoanexo") & "'"
                busAnexo.Codigo = ""
                busAnexo.popTexto.EditValue = ""
            Else
                busAnexo.Enabled = False
                busAnexo.Codigo = ""
                busAnexo.popTexto.EditValue = ""
            End If

            If busCuenta.Tabla.Rows(0).Item("fecven_obligatorio") = "S" Then
                deFechaVenc.Enabled = True
            Else
                deFechaVenc.Enabled = False
                deFechaVenc.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' The "02" rate for the emission date is fetched only while the detail's account, read
        ' through the _BE backing field, is empty.
        If deFechaEmision.EditValue <> deFechaEmision.OldEditValue And _BE.Cuenta = "" Then
            TC("02", deFechaEmision.EditValue)
        End If
    End Sub

    Public Sub Cargar_Tipo_Auxiliar()
        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Busqueda_Auxiliar_Por_Tipo
        ' A null flag_multiple counts as 'N', so only entries flagged 'S' are excluded. Resetting
        ' Codigo drops any auxiliary of the previous type.
        busAuxiliar.Filtro = "ISNULL(b.flag_multiple,'N')<>'S' AND a.tipo_persona='" & cbTipoAuxiliar.EditValue & "'"
        busAuxiliar.Codigo = ""
        busAuxiliar.Focus()
    End Sub
End Class
