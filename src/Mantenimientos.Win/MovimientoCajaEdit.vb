' Lets the user create or edit a single cash movement on a cash or bank account: a new record when
' Id_Registro is 0, otherwise the one with that sequence under Codigo_Banco and Cuenta_Banco. On
' Load, CargarDatos fills the lookups and numbers each account row with an "indice" that serves as
' the account combo's key. It then selects the account that matches the incoming properties and
' either applies defaults or copies in the header read from the business layer. Shown then
' reapplies that selection from the shared contador field. Grabar validates the inputs, maps the
' chosen indice back to a bank code and account, builds the entity, calls Nuevo or Actualiza and
' closes the form on success.
Imports System.Configuration
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MovimientoCajaEdit
    ''' <summary>
    ''' For an existing record this is replaced by the header loaded in CargarDatos, so any field
    ''' Grabar does not assign keeps its loaded value when the record is updated.
    ''' </summary>
    Dim BE As New Movimiento_Cuenta_Banco_BE
    Dim BEVoucher As New Voucher_BE
    Dim tablaCaja As New DataTable
    ''' <summary>
    ''' Holds the 1-based indice of the matching account after CargarDatos, or the row count if
    ''' nothing matched; the selected item is contador - 1. For example, with 3 rows and no match
    ''' the last item is selected, and with no rows the index is -1.
    ''' </summary>
    Dim contador As Integer

    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Flag_Automatico As String
    Public Property Id_Registro As Integer

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub


    ''' <summary>
    ''' Runs after Load. For a new record it picks the first currency and the first movement type,
    ''' then reapplies the account position that CargarDatos computed.
    ''' </summary>
    Private Sub Man_Cambio_Dinero_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Id_Registro = 0 Then
            cbMoneda.ItemIndex = 0
            cbTipoMov.ItemIndex = 0
        End If
        cbCaja.ItemIndex = contador - 1
    End Sub

    Private Sub rgTipoMov_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTipoMov.SelectedIndexChanged
        Cargar_TipoMov()
    End Sub

    Private Sub chTransferenciaBanco_CheckedChanged(sender As Object, e As EventArgs) Handles chTransferenciaBanco.CheckedChanged
        ' The bank and account inputs are enabled only while the check editor's value is "S";
        ' CargarDatos starts new records at "N".
        If chTransferenciaBanco.EditValue = "S" Then
            cbBanco.Enabled = True
            txtCuenta.Enabled = True
        Else
            cbBanco.Enabled = False
            txtCuenta.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the save button only if the user has Edita access (existing record) or Registra access
    ''' (new record) on CajaMovimientos.
    ''' </summary>
    Sub ValidaUsuario()
        Try
            If _Id_Registro > 0 Then
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CajaMovimientos, eTipoAcceso.Edita), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Else
                btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CajaMovimientos, eTipoAcceso.Registra), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub


    Sub Cargar_TipoMov()
        Try
            ' The movement-type list is filtered by the radio group's value, and the first entry
            ' is reselected after each change.
            cbTipoMov.Properties.DataSource = Tipo_Movimiento_Caja_BL.Lista_CB(rgTipoMov.EditValue)
            cbTipoMov.ItemIndex = 0
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub CargarDatos()
        ValidaUsuario()
        Try

            ' Restricts the accounts to the branch set by the idsucursal app setting, which is
            ' concatenated into the where clause.
            Dim strWhere As String = "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'"
            tablaCaja = Cuenta_Banco_BL.Lista_CB(strWhere)
            contador = 0
            ' Numbers the rows 1..n so that the combo can be keyed by indice, and Grabar can later
            ' find the row again.
            For Each rw As DataRow In tablaCaja.Rows
                contador += 1
                rw.Item("indice") = contador
            Next

            cbCaja.Properties.DataSource = tablaCaja
            For Each rw As DataRow In tablaCaja.Rows
                ' Stops at the first row whose bank code and account both match; if none match,
                ' contador keeps the row count from the loop above.
                If rw.Item("codigo_banco") = Codigo_Banco And rw.Item("cuenta_banco") = Cuenta_Banco Then
                    contador = rw.Item("indice")
                    Exit For
                End If
            Next
            cbCaja.ItemIndex = contador - 1

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            ' Lists every bank except code '000'.
            cbBanco.Properties.DataSource = Caja_Banco_BL.Lista_CB("codigo_banco<>'000'")

            If _Id_Registro = 0 Then
                lbFPV.Caption = "Movimiento de Caja"
                cbCaja.Enabled = True
                deFecha.EditValue = Now
                ' The default exchange rate is read as text from the app settings.
                txtTipoCambio.EditValue = ConfigurationManager.AppSettings("tipo_cambio")
                cbTipoMov.Properties.DataSource = Tipo_Movimiento_Caja_BL.Lista_CB(rgTipoMov.EditValue)
                chTransferenciaBanco.EditValue = "N"
                cbBanco.Enabled = False
                txtCuenta.Enabled = False
            Else
                lbFPV.Caption = "Movimiento de Caja (# " & _Id_Registro & ")"
                cbCaja.Enabled = False
                ' Loads the header for the given bank, account and sequence; the controls below
                ' are filled from it.
                BE = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(Codigo_Banco, Cuenta_Banco, _Id_Registro)
                deFecha.EditValue = BE.Fecha
                txtGlosa.EditValue = BE.Descripcion
                ' Fondo Caja is saved as "I" with concept "07", so the concept is checked first.
                ' Otherwise "I" selects the first option and anything else selects Egreso.
                If BE.Codigo_Concepto_Movimiento = "07" Then
                    rgTipoMov.EditValue = "FC"
                ElseIf BE.Ingreso_Egreso = "I" Then
                    rgTipoMov.SelectedIndex = 0
                Else
                    rgTipoMov.SelectedIndex = 1
                End If
                cbTipoMov.Properties.DataSource = Tipo_Movimiento_Caja_BL.Lista_CB(rgTipoMov.EditValue)
                cbMoneda.EditValue = BE.Codigo_Moneda
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtImporte.EditValue = BE.Importe

            End If

            If Flag_Automatico = "S" Then
                cbCaja.Enabled = False
                deFecha.Enabled = False
                txtTipoCambio.Enabled = False
                txtGlosa.Enabled = False
                rgTipoMov.Enabled = False
                cbTipoMov.Enabled = False
                cbMoneda.Enabled = False
                txtImporte.Enabled = False
                chTransferenciaBanco.Enabled = False
                cbBanco.Enabled = False
                txtCuenta.Enabled = False
                btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Else
                ' The account can be changed only on a new record. The transfer check and the bank
                ' fields are not touched here, so they keep the state set earlier.
                cbCaja.Enabled = (_Id_Registro = 0)
                deFecha.Enabled = True
                txtTipoCambio.Enabled = True
                txtGlosa.Enabled = True
                rgTipoMov.Enabled = True
                cbTipoMov.Enabled = True
                cbMoneda.Enabled = True
                txtImporte.Enabled = True
                ' Applied last, so the permission check decides the save button's visibility; the
                ' automatic branch above skips it so that save stays hidden.
                ValidaUsuario()
            End If


        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            ' Checks run in order, and the first one that fails shows an alert and stops without
            ' saving.
            If txtGlosa.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una Glosa.", "", My.Resources.problema)
                Exit Sub
            End If

            If txtTipoCambio.EditValue = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Cambio.", "", My.Resources.problema)
                Exit Sub
            End If

            If txtImporte.EditValue = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un Importe.", "", My.Resources.problema)
                Exit Sub
            End If

            ' Maps the combo's EditValue (an indice) back to the bank code and account. If no row
            ' matches, the properties keep their previous values.
            For Each rw As DataRow In tablaCaja.Rows
                If rw.Item("indice") = cbCaja.EditValue Then
                    Codigo_Banco = rw.Item("codigo_banco")
                    Cuenta_Banco = rw.Item("cuenta_banco")
                    Exit For
                End If
            Next


            BE.Codigo_Banco = Codigo_Banco
            BE.Cuenta_Banco = Cuenta_Banco
            BE.Codigo_Moneda = cbMoneda.EditValue
            BE.IdProyecto = 0
            BE.Tipo_Persona = 0
            BE.IdPersona = 0
            BE.Automatico = "N"
            ' The sequence is 0 for a new record, otherwise the one being edited.
            BE.Secuencia = _Id_Registro
            BE.Fecha = deFecha.EditValue
            BE.Descripcion = txtGlosa.EditValue
            BE.Codigo_Documento = ""
            BE.Flag_Inicial = "N"
            BE.Ingreso_Egreso = rgTipoMov.EditValue

            ' Sets the concept and the sign from the movement kind: "E" gives concept "06" and a
            ' negative amount (150 or -150 both become -150); "I" gives "05" and a positive
            ' amount; "FC" gives "07", is stored as an income "I", and keeps the amount as typed.
            If rgTipoMov.EditValue = "E" Then
                BE.Codigo_Concepto_Movimiento = "06"
                txtImporte.EditValue = Math.Abs(Val(txtImporte.EditValue)) * -1
            ElseIf rgTipoMov.EditValue = "I" Then
                BE.Codigo_Concepto_Movimiento = "05"
                txtImporte.EditValue = Math.Abs(Val(txtImporte.EditValue))
            ElseIf rgTipoMov.EditValue = "FC" Then
                BE.Codigo_Concepto_Movimiento = "07"
                BE.Ingreso_Egreso = "I"
            End If

            BE.Tipo_Cambio = txtTipoCambio.EditValue
            ' No detail lines and no voucher are sent with this movement.
            BE.Detalles = Nothing
            BEVoucher = Nothing
            ' Read after the sign step above, so the amount saved carries the sign that was
            ' applied to the text box.
            BE.Importe = txtImporte.EditValue

            ' On success the form closes; on failure it stays open with the amount box already
            ' showing the signed value.
            If Id_Registro = 0 Then
                If Movimiento_Cuenta_Banco_BL.Nuevo(BE, BEVoucher, Nothing) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Movimiento de Caja: " & txtGlosa.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Movimiento_Cuenta_Banco_BL.Actualiza(BE, BEVoucher) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Movimiento de Caja: " & txtGlosa.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If


        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Load fills all data first, so the later Shown event can rely on contador and on the
    ''' populated combos.
    ''' </summary>
    Private Sub MovimientoCajaEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub
End Class
