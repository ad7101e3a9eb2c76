' Maintains one warehouse movement type. On Load, Inicio fills the lookup lists and, when
' IdRegistro is not 0, copies the stored record into the controls. In every case it loads the
' accounting detail table TB into gcPrincipal. The add and remove buttons change TB in memory
' only. Grabar copies the controls back into BE, turns every TB row into an
' Almacen_Movimiento_Cuenta_BE and calls Nuevo or Actualiza depending on whether IdRegistro is 0.
' _IdRegistro, BE, TB and IdAuditoria are form state shared by these methods, so IdRegistro must
' be set before the form is shown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.Almacen_Movimiento_BE
Imports TelviZo.BusinessLogic.Almacen_Movimiento_BL
Imports TelviZo.BusinessLogic.Usuario_BL
Partial Public Class Man_Almacen_Movimiento_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region " PROPIEDADES " 'buenas practicas

    ''' <summary>
    ''' 0 means a new movement; any other value is the record Inicio loads and the IdMovimiento that
    ''' Grabar sends for the header and each account row.
    ''' </summary>
    Public Property IdRegistro() As Integer
        Get
            Return _IdRegistro
        End Get
        Set(ByVal value As Integer)
            _IdRegistro = value
        End Set
    End Property

    ''' <summary>
    ''' The bar button and the command button both close through Salir, which Grabar also calls
    ''' after a successful save.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub
    ''' <summary>
    ''' Load is the only caller of Inicio, so controls and TB are filled before the user can edit or
    ''' save.
    ''' </summary>
    Private Sub Man_Almacen_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#End Region
    ''' <summary>
    ''' Only toggles visibility; Grabar ignores rgTipoAuxiliar and stores Tipo_Persona 0 whenever
    ''' chAuxiliar's value is not "S".
    ''' </summary>
    Private Sub chAuxiliar_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chAuxiliar.CheckedChanged
        If chAuxiliar.Checked Then
            rgTipoAuxiliar.Visible = True
        Else
            rgTipoAuxiliar.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A change of direction reloads the inverse movement list, because its candidates depend on
    ''' the selected direction.
    ''' </summary>
    Private Sub rgEntradaSalida_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgEntradaSalida.SelectedIndexChanged
        Cargar_Movimiento()
    End Sub

    Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

#Region " MODIFICACION DE DATOS "

    ''' <summary>
    ''' The inverse movement list holds movements of the opposite direction: an exit ("S") lists
    ''' entries ("E"). Any other value, including an empty selection, lists exits. Valorizar and
    ''' Transferencia can be edited only for exits; their checked state is left as it is, so Grabar
    ''' still saves it.
    ''' </summary>
    Sub Cargar_Movimiento()
        Try

            If rgEntradaSalida.EditValue = "S" Then
                cbMovInverso.Properties.DataSource = Almacen_Movimiento_BL.Lista_CB("E")
                chValorizar.Enabled = True
                chTranferencia.Enabled = True
            Else
                cbMovInverso.Properties.DataSource = Almacen_Movimiento_BL.Lista_CB("S")
                chValorizar.Enabled = False
                chTranferencia.Enabled = False
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Errors from any step are shown through AlertControl1 and are not rethrown, so the form stays
    ''' open with whatever was filled before the failure.
    ''' </summary>
    Sub Inicio()
        Try

            Me.ValidaUsuario()

            ' The transit warehouse list is bound before the record's values are assigned, so the
            ' stored Idalmacen_transferencia_transito can be matched against it.
            cbAlmacenTransito.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            ' A new record only sets captions and the inverse list, and the remaining controls
            ' keep their designer defaults.
            If _IdRegistro = 0 Then
                lbFPV.Caption = "Movimiento Almacén"
                Me.Text = "Movimiento Almacén"
                Cargar_Movimiento()

            Else
                lbFPV.Caption = "Movimiento Almacén (# " & _IdRegistro & ")"
                Me.Text = "Movimiento Almacén (# " & _IdRegistro & ")"
                ' On edit, BE holds the instance returned by Obtener, and Grabar later writes its
                ' values onto this same object.
                BE = Almacen_Movimiento_BL.Obtener(_IdRegistro)
                txtDesc.EditValue = BE.Movimiento_Almacen
                txtAbrev.EditValue = BE.Abreviado
                rgEntradaSalida.EditValue = BE.Entrada_Salida
                chAuxiliar.EditValue = BE.Flag_Auxiliar
                chCero.EditValue = BE.Flag_Cero
                ' Tipo_Persona is applied only for auxiliary movements, matching Grabar, which
                ' stores 0 otherwise.
                If BE.Flag_Auxiliar = "S" Then
                    rgTipoAuxiliar.EditValue = BE.Tipo_Persona
                End If
                cbMovInverso.EditValue = BE.IdMovimiento_Inverso
                chValorizar.EditValue = BE.Flag_Valorizar
                chDocReferencia.EditValue = BE.Flag_DocRef
                chTransformaciones.EditValue = BE.Flag_Transformaciones
                chTranferencia.EditValue = BE.Flag_Transferencia
                chProyecto.EditValue = BE.Flag_proyecto
                chSucInverso.EditValue = BE.Flag_Inverso_Sucursal
                chSucursal.EditValue = BE.Flag_Sucursal
                chAjuste.EditValue = BE.Flag_Ajuste
                chEmpresaRef.EditValue = BE.Flag_Empresa_Referencia
                rgAutomatico.EditValue = BE.Flag_Automatico
                chEstado.EditValue = BE.Codigo_Estado
                ' IdAuditoria has no control, so it is kept in a form field and written back
                ' unchanged by Grabar.
                IdAuditoria = BE.IdAuditoria
                chkPermitirIngresoOC.EditValue = BE.Flag_permitir_compra
                ChkItinerante.EditValue = BE.Flag_itinerante
                chkFlagConsignaciones.EditValue = BE.Flag_consignacion
                chkFlagVentas.EditValue = BE.Flag_venta
                chkRequiereCosto.EditValue = BE.Flag_requiere_costo
                chkUsuarioReferencia.EditValue = BE.Flag_usuario_referencia
                rgTipoTransferencia.EditValue = BE.Flag_requiere_aprobacion
                cbAlmacenTransito.EditValue = BE.Idalmacen_transferencia_transito
                chkCambioCodigo.EditValue = BE.Flag_cambio_codigo
                chkUsuarioReferencia2.EditValue = BE.Flag_usuario_referencia2
                chkEstablecimientos.EditValue = BE.Flag_establecimiento
                chkFlagPermitirCompraExterior.EditValue = BE.flag_permitir_compra_exterior
                chkAsientoConsumo.EditValue = BE.flag_asiento_consumo
                txtCodigoLibro.EditValue = BE.codigo_libro_consumo
                chkRequierePartidaConsumo.EditValue = BE.flag_partida_consumo
                chkRequiereLote.EditValue = BE.flag_requiere_lote
                chk_voucher.EditValue = BE.flag_genera_voucher_contable
            End If
            'traer detalle contable
            TB = traerAlmacenMovimientosCuenta(IdRegistro)
            ' TB is loaded even for a new record (IdRegistro 0). The grid shows it, the add and
            ' remove buttons change it, and Grabar reads it.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Saves only when validation passes. On success it shows a confirmation and closes; on a false
    ''' result it keeps the form open so the user can retry.
    ''' </summary>
    Sub Grabar()
        Try
            ' The validation provider runs before anything is copied into BE, so a failed check
            ' leaves BE untouched.
            If Not DxValidationProvider1.Validate() Then Exit Sub
            ' The book code is required only while txtCodigoLibro is enabled, which
            ' chkAsientoConsumo_CheckedChanged does when the consumption entry flag is "S".
            If txtCodigoLibro.Enabled And txtCodigoLibro.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un libro contable valido.", "", My.Resources.problema)
                txtCodigoLibro.Focus()
                Exit Sub
            End If

            BE.IdMovimiento = _IdRegistro
            BE.Movimiento_Almacen = txtDesc.EditValue
            BE.Abreviado = txtAbrev.EditValue
            BE.Entrada_Salida = rgEntradaSalida.EditValue
            BE.Flag_Auxiliar = chAuxiliar.EditValue
            BE.Flag_Cero = chCero.EditValue
            ' For example, with chAuxiliar "N" the selected person type is discarded and
            ' Tipo_Persona is saved as 0.
            If chAuxiliar.EditValue = "S" Then
                BE.Tipo_Persona = rgTipoAuxiliar.EditValue
            Else
                BE.Tipo_Persona = 0
            End If

            ' An empty inverse movement selection is stored as 0 rather than left empty.
            If cbMovInverso.EditValue = Nothing Then
                BE.IdMovimiento_Inverso = 0
            Else
                BE.IdMovimiento_Inverso = cbMovInverso.EditValue
            End If

            BE.Flag_Valorizar = chValorizar.EditValue
            BE.Flag_DocRef = chDocReferencia.EditValue
            BE.Flag_Transferencia = chTranferencia.EditValue
            BE.Flag_Transformaciones = chTransformaciones.EditValue
            BE.Flag_proyecto = chProyecto.EditValue
            BE.Flag_Sucursal = chSucursal.EditValue
            BE.Flag_Inverso_Sucursal = chSucInverso.EditValue
            BE.Flag_Ajuste = chAjuste.EditValue
            BE.Flag_Empresa_Referencia = chEmpresaRef.EditValue
            BE.Flag_Automatico = rgAutomatico.EditValue
            BE.Codigo_Estado = chEstado.EditValue
            BE.IdAuditoria = IdAuditoria
            BE.Flag_permitir_compra = chkPermitirIngresoOC.EditValue
            BE.Flag_itinerante = ChkItinerante.EditValue
            BE.Flag_consignacion = chkFlagConsignaciones.EditValue
            BE.Flag_venta = chkFlagVentas.EditValue
            BE.Flag_requiere_costo = chkRequiereCosto.EditValue
            BE.Flag_cambio_codigo = chkCambioCodigo.EditValue
            BE.Flag_usuario_referencia = chkUsuarioReferencia.EditValue
            BE.Flag_requiere_aprobacion = rgTipoTransferencia.EditValue
            ' Saved whatever rgTipoTransferencia holds, even while the combo is disabled.
            BE.Idalmacen_transferencia_transito = cbAlmacenTransito.EditValue
            BE.Flag_usuario_referencia2 = chkUsuarioReferencia2.EditValue
            BE.Flag_establecimiento = chkEstablecimientos.EditValue
            BE.flag_permitir_compra_exterior = chkFlagPermitirCompraExterior.EditValue
            BE.flag_asiento_consumo = chkAsientoConsumo.EditValue
            BE.codigo_libro_consumo = txtCodigoLibro.EditValue
            BE.flag_partida_consumo = chkRequierePartidaConsumo.EditValue
            BE.flag_requiere_lote = chkRequiereLote.EditValue
            BE.flag_genera_voucher_contable = chk_voucher.EditValue

            'obtener detalle y convertirlo a formato BE
            Dim lstDetalle As List(Of Almacen_Movimiento_Cuenta_BE)
            Dim cuentaBE As Almacen_Movimiento_Cuenta_BE
            lstDetalle = New List(Of Almacen_Movimiento_Cuenta_BE)
            ' Each TB row becomes one account entry tied to _IdRegistro (0 for a new movement).
            ' Null debit or credit accounts become "" and null flags become "N". For example, a
            ' row with Cuenta_debe and flag_debe_cuenta both DBNull saves Cuenta_debe "" and
            ' Flag_debe_cuenta "N". idplancontable and Codigo_libro are copied as they are.
            For Each dr As DataRow In TB.Rows
                cuentaBE = New Almacen_Movimiento_Cuenta_BE
                cuentaBE.IdMovimiento = _IdRegistro
                cuentaBE.Idplancontable = dr("idplancontable")
                cuentaBE.Codigo_libro = dr("Codigo_libro")
                cuentaBE.Cuenta_debe = IIf(IsDBNull(dr("Cuenta_debe")), "", dr("Cuenta_debe"))
                cuentaBE.Cuenta_haber = IIf(IsDBNull(dr("Cuenta_haber")), "", dr("Cuenta_haber"))
                cuentaBE.Flag_debe_cuenta = IIf(IsDBNull(dr("flag_debe_cuenta")), "N", dr("flag_debe_cuenta"))
                cuentaBE.Flag_haber_cuenta = IIf(IsDBNull(dr("flag_haber_cuenta")), "N", dr("flag_haber_cuenta"))
                lstDetalle.Add(cuentaBE)
            Next

            BE.AlmacenMovimientoCuenta = lstDetalle

            ' IdRegistro decides between insert and update. Nuevo and Actualiza both receive the
            ' header together with its AlmacenMovimientoCuenta list in one call.
            If _IdRegistro = 0 Then
                If Almacen_Movimiento_BL.Nuevo(BE) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Movimiento: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            Else
                If Almacen_Movimiento_BL.Actualiza(BE) Then
                    AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Movimiento: " & txtDesc.EditValue, "Ok", My.Resources.ok)
                    Me.Salir()
                Else
                    AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The transit warehouse combo and its label are editable only when the selected transfer type
    ''' is "S".
    ''' </summary>
    Private Sub rgTipoTransferencia_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgTipoTransferencia.SelectedIndexChanged
        If rgTipoTransferencia.EditValue = "S" Then
            cbAlmacenTransito.Enabled = True
            lblAlmacenTransito.Enabled = True
        Else
            cbAlmacenTransito.Enabled = False
            lblAlmacenTransito.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enabling txtCodigoLibro here is what makes Grabar require a book code.
    ''' </summary>
    Private Sub chkAsientoConsumo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAsientoConsumo.CheckedChanged
        If chkAsientoConsumo.EditValue = "S" Then
            lblCodigoLibro.Enabled = True
            txtCodigoLibro.Enabled = True
        Else
            lblCodigoLibro.Enabled = False
            txtCodigoLibro.Enabled = False
        End If
    End Sub

    Private Sub XtraTabControl1_Click(sender As System.Object, e As System.EventArgs) Handles XtraTabControl1.Click

    End Sub

    ''' <summary>
    ''' Passes the current Id and TB to the dialog. A returned Tag of "1" means it produced an
    ''' account, whose fields are read from the dialog's properties and appended to TB as a new row.
    ''' Any other Tag adds nothing.
    ''' </summary>
    Private Sub btnAgregarCuentas_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarCuentas.Click
        Dim frm As New DinamicaContableEdit

        frm.Id = _IdRegistro
        frm.TB = TB
        frm.ShowDialog()

        If frm.Tag = "1" Then '1 es necesario actualizar

            Dim dr As DataRow
            dr = TB.NewRow()
            dr("idplancontable") = frm.idplancontable
            dr("codigo_libro") = frm.codigo_libro
            dr("cuenta_debe") = frm.cuenta_debe
            dr("cuenta_haber") = frm.cuenta_haber
            dr("flag_debe_cuenta") = frm.flag_debe_cuenta
            dr("flag_haber_cuenta") = frm.flag_haber_cuenta
            TB.Rows.Add(dr)

        End If

        ' AcceptChanges marks all rows unchanged, which makes no difference to Grabar because it
        ' reads every row of TB.Rows regardless of row state. Rebinding and BestFitColumns refresh
        ' the grid.
        TB.AcceptChanges()
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnEliminarCuenta_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarCuenta.Click
        ' A focused row with an idplancontable value is required; otherwise a denial alert is
        ' shown and nothing is removed.
        If gvPrincipal.GetFocusedRowCellValue("idplancontable") <> Nothing Then
            Dim Eliminar As New Mensaje_Confirmacion
            Eliminar.Titulo = "Pregunta"
            Eliminar.Mensaje = "¿Esta seguro de Eliminar el item seleccionado?"
            Eliminar.ShowDialog()

            If Eliminar.Respuesta Then
                ' Deletes every row whose idplancontable matches the focused one, not just the
                ' focused row. For example, two rows with idplancontable 15 under different
                ' codigo_libro values are both removed.
                For Each BE As DataRow In TB.Select("idplancontable='" & gvPrincipal.GetFocusedRowCellValue("idplancontable") & "'")
                    TB.Rows.Remove(BE)
                Next

                ' The change stays in memory until Grabar sends the whole table, so closing
                ' without saving discards it.
                TB.AcceptChanges()
                gvPrincipal.RefreshData()
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
            Exit Sub
        End If
    End Sub
End Class
