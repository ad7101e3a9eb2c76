' Handles approving and liquidating a purchase order on the edit form, and reacts to edits in the
' supplier, detail grid, project and amount fields. Aprobar re-reads the header through
' _Id_Registro and checks its state before asking for confirmation and a comment. The liquidation
' routines work on the header already held in BE and the detail table TB, calling
' Compra_Orden_BL.liquidarItem per product; for the whole order they then move it to state "40"
' with cambiaEstadoOC. Supplier selection fills payment form, local/foreign origin, bank-account
' warnings and import costing. Amount changes refresh labels and withholding, and the app settings
' idTipo_Costeo_importacion and agente_retencion switch parts of this behaviour on.
Option Strict Off
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaracion"

#End Region

#Region "Propiedades"


#End Region

#Region "Metodos"

    ''' <summary>
    ''' Returns the signature image bytes that Firmas_BL finds for the given user; the Firmas_BE
    ''' created on the next lines is replaced by the lookup result.
    ''' </summary>
    Public Function buscarFirma(codigo_usuario) As Byte()
        Dim bl As New Firmas_BL
        Dim firma As New Firmas_BE
        Dim credencial = General.CredencialSistema
        firma = bl.buscarFirmaPorUsuario(codigo_usuario)
        Return firma.Imagen
    End Function

    Public Sub Aprobar()
        Try

            ' A value of zero or less means no record is loaded; the header is then reloaded from
            ' the business layer, so the state checks use stored values rather than unsaved edits
            ' on the form.
            If Me._Id_Registro > 0 Then
                BE = Compra_Orden_BL.Obtener_Cabecera(_Id_Registro)
                ' Per the alerts below, "05" is a cancelled order and "10" an attended one; an
                ' order already flagged approved ("S") ends here silently with no alert.
                If BE.Codigo_Estado <> "05" Then
                    If BE.Codigo_Estado <> "10" Then
                        If BE.Flag_Aprobado <> "S" Then
                            Dim msg As New Mensaje_Confirmacion
                            msg.Titulo = "Aprobar"
                            msg.Mensaje = "¿Desea aprobar la Orden de Compra N°: " & "001-" & Me.Numero_Orden.ToString("0000000") & "?, si ha realizado cambios primero debe guardarlos"
                            msg.ShowDialog()
                            ' Continuing requires the dialog to close with Tag "1" and a positive
                            ' answer; any other close leaves the order untouched.
                            If msg.Tag = "1" Then
                                If msg.Respuesta = True Then
                                    ' The shown number is the order number padded to seven digits
                                    ' after "001-", e.g. 42 gives "001-0000042".
                                    Dim codigo As String = "001-" & Me.Numero_Orden.ToString("0000000")
                                    Dim msgm As Motivo_Referencia
                                    msgm = New Motivo_Referencia
                                    msgm.Titulo = "Comentario"
                                    msgm.PWD = False
                                    msgm.ShowDialog()
                                    If msgm.Tag = "1" Then
                                        ' The text typed in the comment dialog is sent as the
                                        ' approval note; the form closes only when Aprueba reports
                                        ' success.
                                        If Compra_Orden_BL.Aprueba(_Id_Registro, IdAuditoria, msgm.Referencia) Then
                                            AlertControl1.Show(Me, "Aprobado", "Se aprobo la Orden de Compra N°: " & codigo, "ok", My.Resources.ok)
                                            Me.Close()
                                        Else
                                            AlertControl1.Show(Me, "Error", "No se aprobo la Orden de Compra N°: " & codigo, "error", My.Resources.problema)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Orden de Compra atendida no se puede aprobar", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "Una Orden de Compra anulada no se puede aprobar", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception lands here and only the generic support alert with the exception text
            ' is shown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Reads only the first row of busProveedor.Tabla, so it relies on the lookup having filled at
    ''' least one row whenever Codigo is set.
    ''' </summary>
    Private Sub busProveedor_Actualizado(Valor As String) Handles busProveedor.Actualizado
        If busProveedor.Codigo <> Nothing Then
            ' The supplier's payment form is copied only when it is numeric; otherwise the current
            ' selection stays.
            If IsNumeric(busProveedor.Tabla.Rows(0).Item("codigo_forpag")) Then
                cboFormaPago.Codigo = busProveedor.Tabla.Rows(0).Item("codigo_forpag")
            End If

            ' Foreign suppliers ("S") set "E", others "L"; this change also fires
            ' rgLocalExterior_EditValueChanged, which refreshes the labels.
            If busProveedor.Tabla.Rows(0).Item("flag_extranjero") = "S" Then
                rgLocalExterior.EditValue = "E"
            Else
                rgLocalExterior.EditValue = "L"
            End If

            Dim dt = New DataTable
            ' Bank accounts are first limited to purchase, non-detraction accounts; if none exist,
            ' any non-detraction account is accepted. The warning appears when neither query
            ' returns rows.
            dt = Persona_BL.Listar_Todos_Cuentas_Bancos(busProveedor.Codigo, " flag_compras='S' and flag_detraccion='N'")
            If dt.Rows.Count = 0 Then
                dt = Persona_BL.Listar_Todos_Cuentas_Bancos(busProveedor.Codigo, " flag_detraccion='N'")
            End If
            If IsNothing(dt) Then
                AlertControl1.Show(Me, "Advertencia", "El proveedor no tiene registrado una Cuenta Bancaria", "", My.Resources.warning)
            Else
                If dt.Rows.Count = 0 Then
                    AlertControl1.Show(Me, "Advertencia", "El proveedor no tiene registrado una Cuenta Bancaria", "", My.Resources.warning)
                End If
            End If
            ' A missing setting compares equal to "" in Visual Basic, so both missing and empty
            ' settings force costing type 1.
            If (ConfigurationManager.AppSettings("idTipo_Costeo_importacion") = "") Then
                rgCosteoImportacion.EditValue = 1

            Else
                ' The shipment-type and percentage controls are shown only for a foreign supplier
                ' when the configured type is not "1"; otherwise these controls keep their
                ' previous visibility and values.
                If ConfigurationManager.AppSettings("idTipo_Costeo_importacion").ToString() <> "1" And rgLocalExterior.EditValue = "E" Then
                    lblTipoembarque.Visible = True
                    cbTipoEmbarque.Visible = True
                    lblPorcentaje.Visible = True
                    rgCosteoImportacion.EditValue = Integer.Parse(ConfigurationManager.AppSettings("idTipo_Costeo_importacion"))

                    Dim dtFactor = New FactorImportacionProveedor_BL
                    ' Fills the shared dtProv with this supplier's import factors, doubling quotes
                    ' in the filter; the first row's shipment type is selected and
                    ' calculoPorcentaje recomputes the percentage from it.
                    dtProv = dtFactor.traerTodos(" and a.idpersona ='" & Replace(busProveedor.Codigo, "'", "''") & "'")
                    If dtProv.Rows.Count > 0 Then
                        cbTipoEmbarque.EditValue = dtProv.Rows(0).Item("idtipo_embarque")
                        calculoPorcentaje()
                    Else
                        If busProveedor.Codigo <> Nothing Then
                            lblPorcentaje.Text = ""
                            AlertControl1.Show(Me, "Alerta", "El Proveedor no tiene configurado el Costeo de Importación.", "", My.Resources.warning)
                        End If
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub txtDescuentoTotal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescuentoTotal.LostFocus
    End Sub

    ''' <summary>
    ''' Needs a focused product code. It first alerts the first agreed price found for the product,
    ''' then opens the price history as an MDI child starting on 1 January of the current year.
    ''' </summary>
    Private Sub btnHistorialPrecio_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorialPrecio.ItemClick
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim codigo As String = gvDetalle.GetFocusedRowCellValue("codigo_producto")
            Dim tbAcuerdo = Producto_BL.buscarPrecioAcuerdo(codigo)
            If tbAcuerdo.Rows.Count > 0 Then
                AlertControl1.Show(Me, "Precio con Acuerdo", tbAcuerdo.Rows(0).Item("proveedor") & vbNewLine & codigo & " : " & tbAcuerdo.Rows(0).Item("moneda") & " " & tbAcuerdo.Rows(0).Item("importe"), "", My.Resources.accept)
            Else
                AlertControl1.Show(Me, "Precio con Acuerdo", "No se encontraron acuerdos.", "", My.Resources.warning)
            End If
            Dim frm As New HistorialPrecios
            frm.Codigo_producto = codigo
            frm.Fecha_inicio = New Date(Now.Year, 1, 1)
            frm.MdiParent = Me.MdiParent
            If frm.Visible = True Then
                frm.Focus()
            Else
                frm.Show()
            End If
            AlertControl1.Show(Me, "Precio Historico", "Buscando precios en todo el " & Now.Year, "", My.Resources.accept)
        End If
    End Sub

    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        Imprimir("N")
    End Sub

    ''' <summary>
    ''' Opens the supplier editor on the contacts section only when email1 is null or empty; Tag 1
    ''' on return means the supplier was saved, and Refresh reloads busProveedor so its table
    ''' carries the new email.
    ''' </summary>
    Public Sub buscaCorreoProveedor()
        Dim correo As String = IIf(IsDBNull(busProveedor.Tabla.Rows(0).Item("email1")), "", busProveedor.Tabla.Rows(0).Item("email1"))
        If correo = "" Then
            Dim frm = New Man_Proveedor_Edit
            frm.Id_Registro = BE.IdPersona
            frm.Foco_contactos = True
            frm.ShowDialog()
            If frm.Tag = 1 Then
                AlertControl1.Show(Me, "Éxito", "Se actualizo el Email de Proveedor", "", My.Resources.accept)
                busProveedor.Refresh()
            End If
        End If
    End Sub

    Private Sub rgLocalExterior_EditValueChanged(sender As Object, e As System.EventArgs) Handles rgLocalExterior.EditValueChanged
        Actualizar_Labels()
    End Sub

    ''' <summary>
    ''' For lines flagged with an agreement ("S"), any attempt to change the unit price or total is
    ''' overwritten with the stored value from TB for the same product and warehouse, so agreed
    ''' lines keep their amounts. With several matching rows, the last one wins.
    ''' </summary>
    Private Sub GridView2_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanging
        If e.Column.FieldName = "precio_unitario" Then
            If gvDetalle.GetFocusedRowCellValue("flag_acuerdo") = "S" Then
                Dim precios() As DataRow = TB.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen='" & gvDetalle.GetFocusedRowCellValue("idalmacen") & "'")
                For Each precio As DataRow In precios
                    gvDetalle.SetFocusedRowCellValue("precio_unitario", precio.Item("precio_unitario"))
                Next
            End If
        ElseIf e.Column.FieldName = "importe_total" Then
            If gvDetalle.GetFocusedRowCellValue("flag_acuerdo") = "S" Then
                Dim precios() As DataRow = TB.Select("codigo_producto='" & gvDetalle.GetFocusedRowCellValue("codigo_producto") & "' and idalmacen='" & gvDetalle.GetFocusedRowCellValue("idalmacen") & "'")
                For Each precio As DataRow In precios
                    gvDetalle.SetFocusedRowCellValue("importe_total", precio.Item("importe_total"))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' estados_negados is a comma list of header states that block liquidation; items from Split
    ''' are compared exactly, without trimming, so "03, 10" would not block state "10" because of
    ''' the space.
    ''' </summary>
    Public Sub liquidarOrden(estados_negados As String, nuevo_estado As String)
        Try
            Dim code = BE.IdOrden
            Dim id_auditoria = BE.IdAuditoria
            Dim estado = BE.Codigo_Estado
            Dim nro = BE.Numero_Orden.ToString
            Dim des_estado = ""
            ' The state description shown in the denial comes from General.TB_Estados; with no
            ' matching row it stays empty.
            For Each fila As DataRow In General.TB_Estados.Select("codigo_estado='" & estado & "'")
                des_estado = fila.Item("estado")
            Next
            If code > 0 Then


                If estados_negados <> "" Then
                    For Each estado_negado In estados_negados.Split(",")
                        If estado_negado = estado Then
                            AlertControl1.Show(Me, "Denegado", "No puede Liquidar una OC en el estado " & des_estado, "", My.Resources.problema)
                            Exit Sub
                        End If
                    Next
                End If

                Dim aprobado As Boolean = False
                Dim fallo As Boolean = False
                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Pregunta"
                msg.Mensaje = "¿Desea Liquidar la Orden de Compra N°: " & nro
                msg.ShowDialog()

                ' Only Respuesta is checked here, not the dialog Tag.
                If msg.Respuesta = True Then
                    ' Only lines with cantidad_atendida below cantidad are liquidated. aprobado
                    ' is True only if every such line succeeds. If no line is short, or
                    ' the user declines, aprobado stays False and the order is not moved to 40.
                    For Each FilaItem As DataRow In TB.Rows
                        If FilaItem.Item("cantidad_atendida") < FilaItem.Item("cantidad") Then
                            If Compra_Orden_BL.liquidarItem(code, BE.IdAuditoria, FilaItem.Item("codigo_producto"), "EL ITEM " & FilaItem.Item("codigo_producto") & " CAMBIO AL ESTADO LIQUIDADO.") Then
                                If Not fallo Then aprobado = True
                            Else
                                aprobado = False
                                fallo = True
                            End If
                        End If
                    Next
                End If

                If aprobado Then
                    ' The header moves to state "40" only after every short line was liquidated;
                    ' on success the parent list is refreshed through Padre.Actualizar before the
                    ' form closes.
                    If Compra_Orden_BL.cambiaEstadoOC(code, id_auditoria, "40", "CAMBIO AL ESTADO LIQUIDADO", "") Then
                        AlertControl1.Show(Me, "Éxito", "Se Liquido la OC N°: " & nro, "", My.Resources.ok)
                        Padre.Actualizar()
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Denegado", "No se puedo Liquidar la OC, por favor revise los ingresos de almacén.", "", My.Resources.problema)
                    End If


                Else
                    AlertControl1.Show(Me, "Denegado", "No se puedo Liquidar la OC N°: " & nro, "", My.Resources.problema)
                End If

            Else

                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)

            End If
        Catch ex As Exception

            ' An exception at any point, including partway through the item loop, ends with this
            ' generic alert and leaves items already liquidated as they are.
            AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Liquidates only the focused grid line, and only while the order header is in state "03",
    ''' "25" or "32". On success the detail grid is reloaded from Listar_Todos_Detalles. The state
    ''' named in the denial is the header's description from General.TB_Estados, which overwrites
    ''' the line's own "estado" value read above.
    ''' </summary>
    Public Sub LiquidarItem()
        Dim estado As String
        Dim cod_prod As String = gvDetalle.GetFocusedRowCellValue("codigo_producto")
        Dim desc_prod As String = gvDetalle.GetFocusedRowCellValue("producto")
        estado = BE.Codigo_Estado
        Dim estado_item As String = gvDetalle.GetFocusedRowCellValue("estado")
        For Each fila As DataRow In General.TB_Estados.Select("codigo_estado='" & estado & "'")
            estado_item = fila.Item("estado")
        Next
        Dim code = BE.IdOrden
        Dim Tabla As New DataTable
        If cod_prod <> "" Then
            If estado = "03" Or estado = "25" Or estado = "32" Then
                Dim msg As New Mensaje_Confirmacion
                msg.Titulo = "Cancelar Item"
                msg.Mensaje = "¿Esta seguro de Liquidar el item " & desc_prod & "?"
                msg.ShowDialog()
                If msg.Respuesta = True Then
                    If Compra_Orden_BL.liquidarItem(code, BE.IdAuditoria, cod_prod, "EL ITEM " & cod_prod & " CAMBIO AL ESTADO LIQUIDADO.") Then
                        AlertControl1.Show(Me, "Éxito", "El código " & cod_prod & " fue Liquidado.", "", My.Resources.accept)
                        Tabla = Compra_Orden_BL.Listar_Todos_Detalles(code)
                        gcDetalle.DataSource = Tabla
                        gvDetalle.BestFitColumns()
                    End If
                End If
            Else
                For Each fila As DataRow In General.TB_Estados.Select("codigo_estado='" & estado & "'")
                    estado_item = fila.Item("estado")
                Next
                AlertControl1.Show(Me, "Denegado", "No puede Liquidar un item en el estado " & estado_item, "", My.Resources.problema)

            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnLiquidarItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarItem.ItemClick
        LiquidarItem()
    End Sub

    Private Sub btnLiquidarOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarOC.ItemClick
        ' The whole order cannot be liquidated in states 03, 10, 15 or 40, while LiquidarItem
        ' still allows single items in state "03".
        liquidarOrden("03,10,15,40", "40")
    End Sub

    Private Sub txtPercepcion_EditValueChanged(sender As Object, e As EventArgs) Handles txtPercepcion.EditValueChanged
        ' Percepción changes only refresh the summary labels; withholding is not recomputed here.
        Actualizar_Labels()
    End Sub

    Private Sub txtDescuentoTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescuentoTotal.EditValueChanged
        Actualizar_Labels()
    End Sub

    ''' <summary>
    ''' Skipped while the form is initializing; a zero rate is rejected and reset to
    ''' tasa_retencion_igv before the withholding is recomputed.
    ''' </summary>
    Private Sub txtPorcRetencion_EditValueChanged(sender As Object, e As EventArgs) Handles txtPorcRetencion.EditValueChanged
        If IsInitializing Then Exit Sub
        If txtPorcRetencion.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un número valido.", "", My.Resources.problema)
            txtPorcRetencion.EditValue = Me.tasa_retencion_igv
        End If
        Me.calculaRetencion()
    End Sub

    ''' <summary>
    ''' Acts only when agente_retencion is "S": the amount is reset to 0, then set to total times
    ''' rate/100 when the total reaches base_retencion_igv. Example: total 1000 at rate 3 gives 30;
    ''' a total below the base leaves 0.
    ''' </summary>
    Sub calculaRetencion()
        If IsInitializing Then Exit Sub
        If ConfigurationManager.AppSettings("agente_retencion") = "S" Then
            txtImporteRetencion.EditValue = 0
            If txtTotal.EditValue >= Me.base_retencion_igv Then
                txtImporteRetencion.EditValue = txtTotal.EditValue * (Me.txtPorcRetencion.EditValue / 100)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each project chosen with a non-blank cost centre appends one row at 100 percent and weight
    ''' 0; earlier rows are kept, and iniciaTBCC first builds the table's columns if it has none.
    ''' </summary>
    Private Sub cboProyecto_Actualizado(Valor As String) Handles cboProyecto.Actualizado
        If cboProyecto.Codigo <> Nothing Then
            Dim filaNew As DataRow = Nothing
            If TBCentroCosto.Columns.Count = 0 Then
                iniciaTBCC()
            End If
            filaNew = TBCentroCosto.NewRow
            If Trim(cboProyecto.Tabla.Rows(0).Item("centro_costo")) <> "" Then
                filaNew("centro_costo") = cboProyecto.Tabla.Rows(0).Item("centro_costo")
                filaNew("descripcion") = cboProyecto.Tabla.Rows(0).Item("descripcion")
                filaNew("porcentaje") = 100
                filaNew("peso") = 0
                TBCentroCosto.Rows.Add(filaNew)
            End If

        End If
    End Sub
#End Region

End Class
