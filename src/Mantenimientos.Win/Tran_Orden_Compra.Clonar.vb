' Handles the purchase-order list's toolbar actions on the order focused in BandedGridView1:
' opening it in an MDI editor, showing its detail lines, recovering it, recording service-order
' progress and cloning it. Cloning reads the source header, detail lines and cost-centre
' distributions through Compra_Orden_BL, rebuilds them as new entities with ids and numbers
' cleared, and saves them with Nuevo. A complementary clone can also be attached to an import. The
' form-level idimportacion chosen in clonar drives the loading of TBGastos, TBCompras and TBDet,
' AgregarOCenImportacion appends the new order to the last two, and BLImportaciones.actualizar
' saves all three. idimportacion is reset to 0 once the import is updated, when the import is
' refused, or on any exception, so a later clone does not reuse it.
Imports DevExpress.XtraBars
Imports System.Configuration
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic


Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnEditorMaster_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditorMaster.ItemClick
        'Solo se puede editar cuando esta en el estado de NUEVO
        If btnEditar.Visibility = BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                 ' Each open editor is tagged "OC_" plus the order id, so for order 57 a child
                 ' tagged "OC_57" is brought forward instead of opening a second editor on the
                 ' same order.
                 For Each frmchild As Form In Me.MdiParent.MdiChildren
                    If frmchild.Tag = "OC" & "_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                        frmchild.Focus()
                        Exit Sub
                    End If
                Next

                ' frm is declared without a type, so the member assignments below are late-bound
                ' and resolved at run time. Both editor forms must expose Id_Registro,
                ' flag_comparativo, Master and seguridad, or the assignment throws when it runs.
                Dim frm
                ' ALDEREN and GARROLOR get the reduced editor. Every other credential gets the
                ' full one.
                Select Case CredencialSistema
                    Case eCredencial.ALDEREN
                        frm = New Tran_Orden_Compra_Mini_Edit()
                    Case eCredencial.GARROLOR
                        frm = New Tran_Orden_Compra_Mini_Edit()
                    Case Else
                        frm = New Tran_Orden_Compra_Edit()
                End Select
                frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idorden")
                ' The tag is written in the same "OC_<id>" format that the loop above searches
                ' for, which is what lets a later click find this window.
                frm.Tag = "OC" & "_" & BandedGridView1.GetFocusedRowCellValue("idorden")
                frm.flag_comparativo = BandedGridView1.GetFocusedRowCellValue("flag_comparativo")
                frm.MdiParent = Me.MdiParent
                frm.Master = True
                frm.seguridad = False
                frm.Show()

            Else
                ' This alert is reached only when the focused row's idorden is not greater than
                ' zero, for example when no row is focused.
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

      Sub verdetalle()
        Try
            ' The detail grid is loaded only when the app setting flag_verdetalleOC is exactly
            ' "S". Otherwise GridControl1 keeps whatever data it held before.
            If ConfigurationManager.AppSettings("flag_verdetalleOC") = "S" Then
                ' Details are fetched for whichever row is focused in BandedGridView1 at the
                ' moment of the call.
                Dim dt As DataTable = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                GridControl1.DataSource = dt
                GridView1.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub GridControl2_Click(sender As System.Object, e As System.EventArgs) Handles GridControl2.Click
        ' A click anywhere on GridControl2 refreshes the detail grid for the order currently
        ' focused in BandedGridView1.
        verdetalle()
    End Sub

    Private Sub btnRecuperar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecuperar.ItemClick
        ' When seguridad() returns True, the recovery is refused and recuperar is not called.
        If seguridad() Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else
            ' The arguments are a list of state codes, the target state "03" and a
            ' column-assignment fragment. The fragment clears the approval flags, the approving
            ' users and idbandeja. Its trailing comma and space suggest that recuperar appends
            ' further assignments after it.
            recuperar("32,10,05,31,26,41", "03", " flag_aprobado='N',flag_ppto='N', usuario_aprobacion='',usuario_aprobador_ppto='',idbandeja=NULL, ")
        End If
    End Sub

    Private Sub Tran_Orden_Compra_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub chkFiltrarAnulados_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkFiltrarAnulados.CheckedChanged
        ' Toggling the filter re-lists the orders at once through Actualizar.
        Actualizar()
    End Sub

    ''' <summary>
    ''' strComplementaria is "S" for a complementary clone and "N" for a plain one. The same value
    ''' is stored in the new header's flag_complementaria.
    ''' </summary>
    Sub clonar(strComplementaria As String)
        Try
            Dim tipoComplementaria As String = ""
            Dim BE As New TelviZo.BusinessEntities.Compra_Orden_BE
            Dim dtDetalles As New DataTable, dtDistribuciones As New DataTable
            Dim diasEmision, diasVencimiento As Integer
            If strComplementaria = "S" Then tipoComplementaria = " como Complementaria"
            ' Val turns an empty or non-numeric cell into 0, so a missing focused row falls
            ' through to the "select an order" alert.
            If Val(BandedGridView1.GetFocusedRowCellValue("idorden")) > 0 Then
                Dim M As New Mensaje_Confirmacion
                M.Titulo = "Pregunta"
                M.Mensaje = "¿Esta seguro de clonar la OC " & BandedGridView1.GetFocusedRowCellValue("documento") & tipoComplementaria & " ?"
                M.ShowDialog()
                If M.Respuesta Then
                    Dim beImp As New TelviZo.BusinessEntities.Importaciones_BE
                    BE = TelviZo.BusinessLogic.Compra_Orden_BL.Obtener_Cabecera(BandedGridView1.GetFocusedRowCellValue("idorden"))
                    ' An import is chosen only for complementary clones of orders whose
                    ' Local_Exterior is not "L". Local orders skip this step and keep the current
                    ' idimportacion, which is normally 0.
                    If BE.Local_Exterior <> "L" Then
                        If strComplementaria = "S" Then
                            Dim _SeleccionarImportacion As New SeleccionarImportacion
                            _SeleccionarImportacion.ShowDialog()
                            ' The selection dialog signals a confirmed choice by setting Tag to 1.
                            ' Any other value aborts the clone before anything is saved.
                            If _SeleccionarImportacion.Tag = 1 Then
                                idimportacion = _SeleccionarImportacion.idimportacion
                            Else
                                AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar una Importación.", "", My.Resources.problema)
                                Exit Sub
                            End If
                        End If
                    End If

                    If strComplementaria = "S" Then
                        If idimportacion > 0 Then
                            beImp = BLImportaciones.traerImportacionPoriD(idimportacion)
                            ' A complementary clone is refused when the import's Codigo_estado is
                            ' "15". idimportacion is cleared first so the refused import does not
                            ' carry into the next clone.
                            If beImp.Codigo_estado = "15" Then
                                idimportacion = 0
                                AlertControl1.Show(Me, "Proceso denegado", "No puede crear una OC complementaria para una Importación Cerrada.", "", My.Resources.problema)
                                Exit Sub
                            End If
                        End If
                    End If

                    ' The due date keeps its distance from the delivery date but is re-anchored to
                    ' today. If delivery was 10 days after issue and due 30 days after delivery,
                    ' the clone is issued now and due now + 30 days, while Fecha_Entrega is copied
                    ' unchanged.
                    diasEmision = DateDiff(DateInterval.Day, BE.Fecha_Emision, BE.Fecha_Entrega)
                    diasVencimiento = DateDiff(DateInterval.Day, BE.Fecha_Entrega, BE.Fecha_Vencimiento)
                    BE.Fecha_Emision = Now
                    BE.flag_complementaria = strComplementaria
                    BE.Fecha_Vencimiento = DateAdd(DateInterval.Day, diasVencimiento, Now)


                    ' Both tables are read from the source order, and dtDistribuciones is later
                    ' passed whole to Nuevo along with the per-line lists built here.
                    dtDetalles = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                    dtDistribuciones = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones_centrocosto(BandedGridView1.GetFocusedRowCellValue("idorden"))

                    Dim Detalles As New List(Of TelviZo.BusinessEntities.Compra_Orden_BE.DetalleBE)

                    For Each dr_Det_OC As DataRow In dtDetalles.Rows

                        Dim Detall As New TelviZo.BusinessEntities.Compra_Orden_BE.DetalleBE

                        Detall.Codigo_Producto = dr_Det_OC("codigo_producto")
                        Detall.Descripcion_Articulo = dr_Det_OC("producto")
                        Detall.Marca = dr_Det_OC("marca")
                        Detall.Flag_Inafecto = dr_Det_OC("flag_inafecto")
                        Detall.Flag_acuerdo = dr_Det_OC("flag_acuerdo")
                        ' Format returns a culture-formatted string, so 12.5 becomes "12.5000"
                        ' with "n4". Quantity keeps 4 decimals, unit price keeps 8, and the
                        ' discount and total keep the default 2.
                        Detall.Cantidad = Format(dr_Det_OC("cantidad"), "n4")
                        Detall.Precio_Unitario = Format(dr_Det_OC("precio_unitario"), "n8")
                        Detall.Porc_Descuento = Format(dr_Det_OC("porc_descuento"), "n")
                        Detall.Precio_Total = Format(dr_Det_OC("importe_total"), "n")
                        Detall.Codigo_UniMed = Trim(dr_Det_OC("codigo_unimed"))

                        Detall.Obs = dr_Det_OC("obs")
                        ' Request and proforma links are zeroed and Cantidad_Atendida is reset, so
                        ' the clone starts with nothing received and no ties to the source's
                        ' requests.
                        Detall.IdSolicitud = 0
                        Detall.IdProforma = 0
                        Detall.Numero_solicitud = 0
                        Detall.idalmacen = dr_Det_OC("idalmacen")
                        ' Nullable columns fall back to 0 or an empty string, because assigning
                        ' DBNull to these properties would fail.
                        Detall.Idmquinaria = IIf(IsDBNull(dr_Det_OC("idmaquinaria")), 0, dr_Det_OC("idmaquinaria"))
                        Detall.Centro_costo = IIf(IsDBNull(dr_Det_OC("centro_costo")), "", dr_Det_OC("centro_costo"))
                        Detall.Flag_complementario = IIf(IsDBNull(dr_Det_OC("flag_complementarios")), "", dr_Det_OC("flag_complementarios"))
                        Detall.Cantidad_Atendida = 0
                        Detall.fecha_entrega = BE.Fecha_Entrega
                        Detall.Cuenta = IIf(IsDBNull(dr_Det_OC("cuenta")), "", dr_Det_OC("cuenta"))
                        Detall.Partida = IIf(IsDBNull(dr_Det_OC("partida")), "", dr_Det_OC("partida"))

                        Detalles.Add(Detall)
                        Dim v As Integer = 0
                        Dim dlls_Det As New List(Of TelviZo.BusinessEntities.Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
                        ' A distribution belongs to a line when both product code and warehouse
                        ' match. Product "A01" in warehouse 3 gives the filter
                        ' codigo_producto='A01' and idalmacen=3, and a line with no matching rows
                        ' gets an empty list.
                        For Each drDist_OC As DataRow In dtDistribuciones.Select("codigo_producto='" & dr_Det_OC("codigo_producto") & "' and idalmacen=" & dr_Det_OC("idalmacen"))
                            Dim det_d As New TelviZo.BusinessEntities.Compra_Orden_BE.DetalleBE.DetalleDistribucionBE

                            v = v + 1
                            det_d.Codigo_producto = drDist_OC("codigo_producto")
                            det_d.IdAlmacen = drDist_OC("idalmacen")
                            det_d.Centro_Costo = drDist_OC("centro_costo")
                            ' Requested quantity is reset to 0, while the percentage and amount
                            ' are copied, with null read as 0.
                            det_d.Cantidad_Solicitada = 0
                            det_d.Porcentaje = IIf(IsDBNull(drDist_OC("porcentaje")), 0, drDist_OC("porcentaje"))
                            det_d.Importe = IIf(IsDBNull(drDist_OC("importe")), 0, drDist_OC("importe"))
                            dlls_Det.Add(det_d)
                        Next
                        Detall.Distribuciones = dlls_Det

                    Next

                    BE.Detalles = Detalles
                    BE.IdAuditoria = 0
                    ' Zeroing IdOrden, IdAuditoria and Numero_Orden makes Nuevo create a fresh
                    ' order. The source number is captured first because AgregarOCenImportacion
                    ' records it as NroOrdenOrigen.
                    BE.IdOrden = 0
                    Dim NroOrdenOrigen As Integer = BE.Numero_Orden
                    BE.Numero_Orden = 0

                    BE.IdOrden_Origen = BandedGridView1.GetFocusedRowCellValue("idorden")
                    BE.Codigo_Estado = "03"

                    ' Nuevo returns the new order's id. A result of 0 or less shows no message,
                    ' and idimportacion stays set in that case.
                    Dim res As Integer = TelviZo.BusinessLogic.Compra_Orden_BL.Nuevo(BE, dtDistribuciones, Nothing)
                    If res > 0 Then
                        Dim ocBE As New TelviZo.BusinessEntities.Compra_Orden_BE

                        ocBE = TelviZo.BusinessLogic.Compra_Orden_BL.Obtener_Cabecera(res)
                        ' The import tables are reloaded from the database here, so the rows
                        ' appended by AgregarOCenImportacion are added to the import's current
                        ' data.
                        If idimportacion > 0 Then
                            TBGastos = BLImportaciones.traerDetalleGastos(idimportacion)
                            TBCompras = BLImportaciones.traerCompras(idimportacion)
                            TBDet = BLImportaciones.traerDetalles(idimportacion)
                            ' Three empty decimal columns are added to TBDet, and AcceptChanges
                            ' marks the loaded rows as unchanged before the new order's rows are
                            ' appended.
                            TBDet.Columns.Add("costo_unitario_soles", GetType(Decimal))
                            TBDet.Columns.Add("costo_unitario_dolares", GetType(Decimal))
                            TBDet.Columns.Add("importe_fob_dolares", GetType(Decimal))
                            TBDet.AcceptChanges()
                            beImp = BLImportaciones.traerImportacionPoriD(idimportacion)
                            AgregarOCenImportacion(ocBE, NroOrdenOrigen)
                            BLImportaciones.actualizar(beImp, TBCompras, TBDet, TBGastos)
                            idimportacion = 0

                        End If

                        ' The message shows the number read back from the saved header, since the
                        ' entity that was sent went out with Numero_Orden set to 0.
                        AlertControl1.Show(Me, "Éxito", "Se creo la OC N° " & ocBE.Numero_Orden & ".", "", My.Resources.accept)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "Tiene que seleccionar una Orden.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            idimportacion = 0
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' TBCompras and TBDet must already hold the import's tables, as clonar loads them just before
    ''' calling this. Any exception here propagates to clonar's Catch, which clears idimportacion
    ''' and shows the error alert.
    ''' </summary>
    Private Sub AgregarOCenImportacion(ByVal BEx As TelviZo.BusinessEntities.Compra_Orden_BE, ByVal NroOrdenOrigen As Integer)
        Dim drcompras As DataRow
        'Integramos esta OC a la Importación
        Dim drDok As DataRow, dtDetCostos As New DataTable, dt As New DataTable, drDetDocumento As DataRow, drDetOC As DataRow, dtDetOC As New DataTable
        dtDetCostos = TelviZo.BusinessLogic.Compra_Orden_BL.ObtenerCostoRecepcionadoSolesyDolaresPorOC(BEx.IdOrden)
        ' The new order is read back by its id, whether it is local or foreign.
        dt = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Cabecera(Nothing, Nothing, "idorden= " & BEx.IdOrden)
        ' If the id matches no header, drDok is Nothing and the next Item access throws.
        drDok = dt.Select.FirstOrDefault
        drcompras = Nothing
        drcompras = TBCompras.NewRow
        drcompras.Item("idorden") = drDok.Item("idorden")
        drcompras.Item("fecha_emision") = drDok.Item("fecha_emision")
        drcompras.Item("persona") = drDok.Item("persona")
        drcompras.Item("importe_soles") = drDok.Item("importe_soles")
        drcompras.Item("importe_dolares") = drDok.Item("importe_dolares")
        drcompras.Item("documento") = drDok.Item("documento")
        drcompras.Item("tipo_documento") = drDok.Item("tipo_documento")
        drcompras.Item("codigo_moneda") = drDok.Item("codigo_moneda")
        ' The purchase row is always flagged as complementary, because this method is only reached
        ' for complementary clones.
        drcompras.Item("flag_complementaria") = "S"

        ' When no received-cost rows exist yet, as with a freshly created order, both received
        ' totals are set to 0.
        If dtDetCostos.Rows.Count > 0 Then
            drcompras.Item("total_soles_recepcionado") = dtDetCostos.Rows(0).Item("total_soles_recepcionado")
            drcompras.Item("total_dolares_recepcionado") = dtDetCostos.Rows(0).Item("total_dolares_recepcionado")
        Else
            drcompras.Item("total_soles_recepcionado") = 0
            drcompras.Item("total_dolares_recepcionado") = 0
        End If

        drcompras.Item("unidad_solicitada") = drDok.Item("unidad_solicitada")
        drcompras.Item("unidad_recepcionada") = drDok.Item("unidad_recepcionada")
        drcompras.Item("NroOrdenOrigen") = NroOrdenOrigen
        drcompras.Item("tipo_cambio") = 0.0

        TBCompras.Rows.Add(drcompras)
        ' AcceptChanges sets the appended row's state to Unchanged rather than Added.
        TBCompras.AcceptChanges()

        dtDetOC = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles(BEx.IdOrden)
        For Each drDetOC In dtDetOC.Rows
            drDetDocumento = TBDet.NewRow
            drDetDocumento("codigo_producto") = drDetOC.Item("codigo_producto")
            drDetDocumento("cantidad") = drDetOC.Item("cantidad")
            ' The FOB value comes from the line's importe_total, and the unit FOB price comes from
            ' precio_unitario.
            drDetDocumento("valor_fob") = drDetOC.Item("importe_total")
            drDetDocumento("codigo_unimed") = drDetOC.Item("codigo_unimed")
            drDetDocumento("producto") = drDetOC.Item("producto")
            drDetDocumento("precio_fob_unitario") = drDetOC.Item("precio_unitario")
            drDetDocumento("idorden") = drDetOC.Item("idorden")
            drDetDocumento("tipo_cambio") = drDetOC.Item("tipo_cambio")
            drDetDocumento("cantidad_atendida") = drDetOC.Item("cantidad_atendida")
            TBDet.Rows.Add(drDetDocumento)

        Next
        TBDet.AcceptChanges()


    End Sub

    Private Sub btnClonar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        ' Actualizar runs whether the clone succeeded, was cancelled or failed, so the list always
        ' reflects the current data.
        clonar("N")
        Actualizar()

    End Sub

    Private Sub btnAvances_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPorcentajeAvance.ItemClick
        ' Progress applies only to orders whose codigo_documento is "023".
        If BandedGridView1.GetFocusedRowCellValue("codigo_documento") <> "023" Then
            AlertControl1.Show(Me, "Denegado", "Solo puede ingresar un % de Avance a las Ordenes de Servicio.", "", My.Resources.problema)
            Exit Sub
        End If
        ' Both comparisons run, and the action continues only when the state is "25" or "31".
        If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "25" And BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "31" Then
            AlertControl1.Show(Me, "Denegado", "Los % de Avance solo se pueden aplicar en el estado APROBADO ó PEND. ENTREGA.", "", My.Resources.problema)
            Exit Sub
        End If
        Dim frmAvanceOrden As New AvanceOrden
        frmAvanceOrden.importe_total = BandedGridView1.GetFocusedRowCellValue("importe_soles")
        frmAvanceOrden.Id = BandedGridView1.GetFocusedRowCellValue("idorden")
        frmAvanceOrden.idauditoria = BandedGridView1.GetFocusedRowCellValue("idauditoria")
        frmAvanceOrden.ShowDialog()
        ' The progress dialog reports a saved change by setting Tag to "1". Any other value closes
        ' it silently.
        If frmAvanceOrden.Tag = "1" Then
            AlertControl1.Show(Me, "Éxito", "Se actualizo el porcentaje de Avance.", "", My.Resources.ok)
        End If
    End Sub

    Private Sub btnClonarComplementaria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonarComplementaria.ItemClick
        ' The complementary clone then refreshes the list through Actualizar, the same as the
        ' plain clone does.
        clonar("S")
        Actualizar()
    End Sub

End Class
