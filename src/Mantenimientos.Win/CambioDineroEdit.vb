' An edit form for one cash currency-exchange record. Assigning Id_Registro starts CargarDatos,
' which fills the origin-currency list and then either sets defaults for a new record (id 0) or
' loads a stored one through Cambio_Dinero_Caja_BL.Obtener, keyed by the bank code and account
' from app settings. Currency and amount handlers keep the dependent controls in step. Grabar
' copies the controls into the shared BE entity and calls Nuevo or Actualiza depending on the same
' id.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration

Public Class CambioDineroEdit
#Region "Definicion de Variables"
    ''' <summary>
    ''' Kept at form level so that, when editing, Grabar overwrites the entity returned by Obtener
    ''' instead of building a new one.
    ''' </summary>
    Dim BE As New Cambio_Dinero_Caja_BE
    ''' <summary>
    ''' The setter stores the field before calling CargarDatos, because CargarDatos reads
    ''' _Id_Registro. The combos get their data only once this property has been assigned, even with
    ''' 0.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
            CargarDatos()
        End Set
    End Property
    Dim _Id_Registro As Integer
#End Region
#Region "Eventos de los Controles"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    Private Sub cbMonedaOrigen_EditValueChanged(sender As Object, e As EventArgs) Handles cbMonedaOrigen.EditValueChanged
        Cargar_Moneda_Origen()
    End Sub
    Private Sub cbMonedaCambio_EditValueChanged(sender As Object, e As EventArgs) Handles cbMonedaCambio.EditValueChanged
        lbCambio.Text = "De: " + cbMonedaCambio.Text + " (Ingreso)"
    End Sub
    ''' <summary>
    ''' The origin is set first because its change handler rebuilds the exchange list and selects
    ''' item 0. Setting the exchange index afterwards makes it land on the reloaded list.
    ''' </summary>
    Private Sub Man_Cambio_Dinero_Edit_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If Id_Registro = 0 Then
            cbMonedaOrigen.ItemIndex = 0
            cbMonedaCambio.ItemIndex = 1
        End If
    End Sub
    Private Sub txtImporte_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporte.EditValueChanged
        ' Comparing with OldEditValue skips the recalculation when the amount did not really
        ' change. Only amount edits recalculate; changing the rate or a currency leaves
        ' txtImporteCambio as it is.
        If txtImporte.EditValue <> txtImporte.OldEditValue Then
            ' With origin "01" the amount is divided by the rate, so 350 at 3.5 gives 100. With
            ' "02" it is multiplied, so 100 at 3.5 gives 350. Other codes leave the exchanged
            ' amount untouched.
            If cbMonedaOrigen.EditValue = "01" Then
                ' Skips the division when the rate is zero, so the previous exchanged amount
                ' stays.
                If txtTipoCambio.EditValue <> 0.0 Then
                    txtImporteCambio.EditValue = txtImporte.EditValue / txtTipoCambio.EditValue
                End If
            ElseIf cbMonedaOrigen.EditValue = "02" Then
                txtImporteCambio.EditValue = txtImporte.EditValue * txtTipoCambio.EditValue
            End If
        End If
    End Sub
#End Region
#Region "Metodos Publicos"
    Public Sub ValidaUsuario()
        Try
            If _Id_Registro > 0 Then
            Else
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every origin change. The origin code is passed to ListaCBMonedas, and selecting item
    ''' 0 replaces whatever exchange currency was chosen before.
    ''' </summary>
    Public Sub Cargar_Moneda_Origen()
        Try
            lbOrigen.Text = "De: " + cbMonedaOrigen.Text + " (Salida)"
            cbMonedaCambio.Properties.DataSource = Varios_BL.ListaCBMonedas(cbMonedaOrigen.EditValue, "")
            cbMonedaCambio.ItemIndex = 0
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub CargarDatos()
        ValidaUsuario()
        Try
            ' The origin list is loaded before either branch, so the stored Moneda_Origen assigned
            ' below can match an item.
            cbMonedaOrigen.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            If _Id_Registro = 0 Then
                lbFPV.Caption = "Cambio de Dinero"
                deFecha.EditValue = Now
                ' New records take their rate from the "tipo_cambio" app setting.
                txtTipoCambio.EditValue = ConfigurationManager.AppSettings("tipo_cambio")
            Else
                lbFPV.Caption = "Cambio de Dinero (# " & _Id_Registro & ")"
                BE = Cambio_Dinero_Caja_BL.Obtener(ConfigurationManager.AppSettings("codigo_banco"), ConfigurationManager.AppSettings("cuenta_banco"), _Id_Registro)
                deFecha.EditValue = BE.Fecha
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtGlosa.EditValue = BE.Glosa
                cbMonedaOrigen.EditValue = BE.Moneda_Origen
                ' Assigning the origin just above fires Cargar_Moneda_Origen, which resets the
                ' exchange currency, so the stored value must be assigned after it.
                cbMonedaCambio.EditValue = BE.Moneda_Cambio
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtImporte.EditValue = BE.Importe_Origen
                ' Setting txtImporte fired a recalculation; this line replaces that result with
                ' the stored exchanged amount.
                txtImporteCambio.EditValue = BE.Importe_Cambio
                ' The labels are rebuilt from the combos' display text only after their values are
                ' set.
                lbOrigen.Text = "De: " + cbMonedaOrigen.Text + " (Salida)"
                lbCambio.Text = "De: " + cbMonedaCambio.Text + " (Ingreso)"
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
            BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
            ' Codigo_Cambio is 0 for a new record.
            BE.Codigo_Cambio = _Id_Registro
            BE.Fecha = deFecha.EditValue
            BE.Tipo_Cambio = txtTipoCambio.EditValue
            BE.Glosa = txtGlosa.EditValue
            BE.Moneda_Origen = cbMonedaOrigen.EditValue
            BE.Moneda_Cambio = cbMonedaCambio.EditValue
            BE.Importe_Origen = txtImporte.EditValue
            BE.Importe_Cambio = txtImporteCambio.EditValue

            ' On success the form shows an alert and closes. On a false result it stays open with
            ' the entered data. Exceptions show their message instead.
            If Id_Registro = 0 Then
                If Cambio_Dinero_Caja_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Cambio de Dinero: " & txtGlosa.EditValue, "Ok", My.Resources.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.Resources.problema)
                End If
            Else
                If Cambio_Dinero_Caja_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Cambio de Dinero: " & txtGlosa.EditValue, "Ok", My.Resources.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

#End Region

End Class
