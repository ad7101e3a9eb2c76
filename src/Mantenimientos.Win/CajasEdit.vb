' Edits one cash box record, held as a Cuenta_Banco_BE. On load it binds the currency list and,
' when IdRegistro is set, reads the record by Codigo_Banco and IdRegistro into the controls. On
' save it validates the form, copies the controls back into the same entity, and calls Nuevo for a
' new record or Actualiza for an existing one. Callers must set both properties before the form
' loads, because Inicio reads them only once. Errors are caught and shown in the alert control
' instead of being raised.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class CajasEdit
    ''' <summary>
    ''' Starts empty for a new record and is replaced by the loaded entity when editing. Grabar
    ''' writes into this same object, so any entity fields it does not assign keep their loaded
    ''' values on update.
    ''' </summary>
    Dim BE As New Cuenta_Banco_BE
    ''' <summary>
    ''' The audit id read on load is sent back on save, and it stays 0 for a new record.
    ''' </summary>
    Dim IdAuditoria As Integer
    ''' <summary>
    ''' Used only for the lookup in Inicio, because Grabar always saves the bank code as "000".
    ''' </summary>
    Dim _Codigo_Banco As String
    Dim _IdRegistro As String

    Public Property Codigo_Banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(ByVal value As String)
            _Codigo_Banco = value
        End Set
    End Property

    ''' <summary>
    ''' An empty value means a new cash box. Any other value switches both Inicio and Grabar to edit
    ''' mode and is saved as Cuenta_Banco.
    ''' </summary>
    Public Property IdRegistro() As String
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As String)
            _IdRegistro = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Almacen_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Sub ValidaUsuario()
        Try
            If _IdRegistro <> "" Then
            Else
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ValidaUsuario()
            ' The currency list is bound before EditValue is set below, so the default or loaded
            ' code can match an item in the list.
            Me.cbMoneda.Properties.DataSource = Varios_BL.Lista_CB_Monedas("")
            If _IdRegistro = "" Then
                lbFPV.Caption = "Caja"
                Text = "Caja"
                cbMoneda.EditValue = "01"
            Else
                lbFPV.Caption = "Caja (# " & _IdRegistro & ")"
                Text = "Caja (# " & _IdRegistro & ")"

                BE = Cuenta_Banco_BL.Obtener(_Codigo_Banco, _IdRegistro)
                txtDesc.EditValue = BE.Descripcion
                cbMoneda.EditValue = BE.Codigo_Moneda
                chEstado.EditValue = BE.Codigo_Estado
                chkPuntoVenta.EditValue = BE.Flag_Pos
                ' The branch id is an integer in the entity but the combo takes a string code, so
                ' it is converted here with CStr and on save with Val.
                Me.cboSucursales.Codigo = CStr(BE.Idsucursal)
                IdAuditoria = BE.IdAuditoria
                txtSerie.EditValue = BE.Numero_serie
                seNumerador.EditValue = BE.Numero_actual
                chkTicket.EditValue = BE.Flag_ticket
                txtSerieImpresora.EditValue = BE.Serie_Impresora
                chTouchPanel.EditValue = BE.Flag_Touch_Panel
                txtPuertoTicketera.EditValue = BE.Puerto_Impresion
                Me.meObservaciones.EditValue = BE.observacion_documentos
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar()
        Try
            Dim flag As Boolean
            'VALIDAMOS
            If Not Me.DxValidationProvider1.Validate Then Exit Sub
            ' The check stores "S" or "N", so it is compared as text. A point-of-sale box cannot
            ' be saved without a series.
            If Me.chkPuntoVenta.EditValue = "S" Then
                If Me.txtSerie.EditValue = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar un número de Serie", "", My.Resources.problema)
                    Exit Sub
                End If
            End If
            'INGRESAR VALORES
            BE.Cuenta_Banco = _IdRegistro
            ' This value is fixed no matter what Codigo_Banco was used to load the record.
            BE.Codigo_Banco = "000"
            BE.Descripcion = txtDesc.EditValue
            BE.Codigo_Moneda = cbMoneda.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria

            ' These flags are constant, so every box saved here is a receipt and petty-cash box
            ' with no checkbook, manager's check or bulk payment.
            BE.Flag_Recibo = "S"
            BE.Flag_Chequera = "N"
            BE.Flag_Pos = chkPuntoVenta.EditValue
            BE.Flag_Caja_Chica = "S"
            BE.Nombre_PC_Caja = ""
            BE.Flag_Cheque_Gerencia = "N"
            BE.Flag_Pago_Masivo = "N"
            BE.Flag_ticket = chkTicket.EditValue
            BE.Idsucursal = CInt(Val(cboSucursales.Codigo))
            ' Val takes the branch and series as numbers: a box that is no point of sale has
            ' neither (empty), which saves as 0.
            BE.Numero_serie = CInt(Val(txtSerie.EditValue))
            BE.Numero_actual = CInt(seNumerador.EditValue)
            BE.Serie_Impresora = txtSerieImpresora.EditValue
            BE.Flag_Touch_Panel = chTouchPanel.EditValue
            BE.Puerto_Impresion = txtPuertoTicketera.EditValue
            BE.observacion_documentos = meObservaciones.EditValue

            ' On success the form closes. On failure it stays open with the entered values, so the
            ' user can try again.
            If _IdRegistro = "" Then
                flag = Cuenta_Banco_BL.Nuevo(BE)
                If flag = True Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Caja: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                flag = Cuenta_Banco_BL.Actualiza(BE)
                If flag = True Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo la Caja: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub chkPuntoVenta_CheckedChanged(sender As Object, e As EventArgs) Handles chkPuntoVenta.CheckedChanged
        ' The ticket group is enabled only while the point-of-sale check holds "S".
        If Me.chkPuntoVenta.EditValue = "S" Then
            gbTicket.Enabled = True
        Else
            gbTicket.Enabled = False
        End If
    End Sub
End Class
