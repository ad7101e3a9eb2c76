' Event handlers for the purchase-order list form, each acting on the order focused in
' BandedGridView1. Most handlers read "idorden" and related columns from that row and call
' Compra_Orden_BL or other form members. Opening an editor checks the MDI children first, using an
' "OC_<idorden>" tag, so one order never gets two editor windows. Cloning reads the source header,
' its details and its cost-center distributions, rebuilds them as new entities with reset
' identifiers, saves them, then refreshes the list. verdetalle fills the class-level BE and TBDet
' fields, which clonar shadows with locals of the same names.
Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class Tran_Orden_Compra_List
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Works only while btnEditar is set to Always visible, and only for a positive order id; a
    ''' click in any other state does nothing or shows an alert.
    ''' </summary>
    Private Sub btnEditorMaster_ItemClick(ByVal sender As Object, _
    ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditorMaster.ItemClick
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                Dim xForm As Form
                ' Looks for an open child whose Tag matches the one given below. For example,
                ' idorden 125 matches "OC_125", and that window gets focus instead of a new one
                ' opening.
                For Each xForm In Me.MdiParent.MdiChildren
                    If xForm.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                        xForm.Focus() : Exit Sub
                    End If
                Next xForm
                ' Typed as Object so either editor class can be assigned, with the properties
                ' below set through late binding.
                Dim xSegundoPlano As Object
                ' The QUAVONIX and SELTADOR credentials use the reduced editor. All others use the
                ' full one.
                Select Case CredencialSistema
                    Case eCredencial.QUAVONIX
                        xSegundoPlano = New Tran_Orden_Compra_Mini_Edit
                    Case eCredencial.SELTADOR
                        xSegundoPlano = New Tran_Orden_Compra_Mini_Edit
                    Case Else
                        xSegundoPlano = New Tran_Orden_Compra_Edit
                End Select

                ' These properties are set before Show, so they are in place when the editor is
                ' first displayed. The Tag value matches the lookup above, so a later click
                ' focuses this window.
                xSegundoPlano.Id_Registro = Me.BandedGridView1.GetFocusedRowCellValue("idorden")
                xSegundoPlano.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden")
                xSegundoPlano.flag_comparativo = BandedGridView1.GetFocusedRowCellValue("flag_comparativo")
                xSegundoPlano.MdiParent = Me.MdiParent
                xSegundoPlano.Master = True
                xSegundoPlano.seguridad = False
                xSegundoPlano.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the focused order's header into the class-level BE and its details into TBDet. The
    ''' detail grid is bound only when the appSetting flag_verdetalleOC is "S"; otherwise the data
    ''' is loaded but not shown. Any exception is shown as an alert, not rethrown.
    ''' </summary>
    Sub verdetalle()
        Try

            BE = Compra_Orden_BL.Obtener_Cabecera(BandedGridView1.GetFocusedRowCellValue("idorden"))
            TBDet = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
            If System.Configuration.ConfigurationManager.AppSettings("flag_verdetalleOC") = "S" Then
                GridControl1.DataSource = TBDet
                GridView1.BestFitColumns()
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click
        verdetalle()
    End Sub

    Private Sub btnRecuperar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecuperar.ItemClick
        ' Stops here when seguridad() returns True. Otherwise recuperar gets the state list
        ' "32,10,05", the state "03" and a fragment that clears the approval fields.
        If seguridad() Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
            Exit Sub
        End If

        recuperar("32,10,05", "03", " flag_aprobado='N',flag_ppto='N', usuario_aprobacion='',usuario_aprobador_ppto='',idbandeja=NULL, ")
    End Sub

    Private Sub Tran_Orden_Compra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub chkFiltrarAnulados_CheckedChanged(sender As Object, e As EventArgs) Handles chkFiltrarAnulados.CheckedChanged
        Actualizar()
    End Sub

    ''' <summary>
    ''' Clones the focused order into a new order after confirmation. The new order has the current
    ''' emission date, a delivery date equal to the latest detail date, zeroed request links and
    ''' attended quantities, and IdOrden_Origen pointing back to the source.
    ''' </summary>
    Sub clonar()
        Try
            ' Val turns the cell value into a number; zero or a negative value goes to the "select
            ' an order" alert.
            If Val(BandedGridView1.GetFocusedRowCellValue("idorden")) > 0 Then
                ' These locals shadow the class fields of the same names, so cloning leaves the
                ' data loaded by verdetalle untouched.
                Dim BE As New Compra_Orden_BE
                Dim TBDet As New DataTable
                Dim TBDetalleDistribucion As New DataTable
                Dim mensaje As New Mensaje_Confirmacion
                mensaje.Titulo = "Pregunta"
                mensaje.Mensaje = "¿Esta seguro de clonar la OC " & BandedGridView1.GetFocusedRowCellValue("documento") & " ?"
                mensaje.ShowDialog()
                If mensaje.Respuesta Then
                    BE = BusinessLogic.Compra_Orden_BL.Obtener_Cabecera(BandedGridView1.GetFocusedRowCellValue("idorden"))
                    BE.Fecha_Emision = Now

                    TBDet = BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                    TBDetalleDistribucion = BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones_centrocosto(BandedGridView1.GetFocusedRowCellValue("idorden"))
                    Dim lista As New List(Of Compra_Orden_BE.DetalleBE)
                    Dim detalleBE As Compra_Orden_BE.DetalleBE
                    ' fechamayor starts at the default Date, so the first row always wins. Dates
                    ' 10th, 5th and 20th leave Fecha_Entrega at the 20th.
                    Dim fechamayor As Date
                    For Each row As DataRow In TBDet.Rows
                        detalleBE = New Compra_Orden_BE.DetalleBE
                        detalleBE.Codigo_Producto = row.Item("codigo_producto")
                        detalleBE.Descripcion_Articulo = row.Item("producto")
                        detalleBE.Marca = row.Item("marca")
                        detalleBE.Flag_Inafecto = row.Item("flag_inafecto")
                        detalleBE.Flag_acuerdo = row.Item("flag_acuerdo")
                        ' Format rounds each value before it is assigned back: quantity to 4
                        ' decimals, unit price to 8, and discount and total to 2. For example,
                        ' 2.123456 becomes "2.1235".
                        detalleBE.Cantidad = Format(row.Item("cantidad"), "n4")
                        detalleBE.Precio_Unitario = Format(row.Item("precio_unitario"), "n8")
                        detalleBE.Porc_Descuento = Format(row.Item("porc_descuento"), "n")
                        detalleBE.Precio_Total = Format(row.Item("importe_total"), "n")
                        detalleBE.Codigo_UniMed = Trim(row.Item("codigo_unimed"))
                        detalleBE.Obs = row.Item("obs")
                        ' The clone starts with no link to a request or proforma.
                        detalleBE.IdSolicitud = 0
                        detalleBE.IdProforma = 0
                        detalleBE.Numero_solicitud = 0
                        detalleBE.idalmacen = row.Item("idalmacen")
                        ' A DBNull machine, cost center or complementary flag becomes 0 or an
                        ' empty string.
                        detalleBE.Idmquinaria = IIf(IsDBNull(row.Item("idmaquinaria")), 0, row.Item("idmaquinaria"))
                        detalleBE.Centro_costo = IIf(IsDBNull(row.Item("centro_costo")), "", row.Item("centro_costo"))
                        detalleBE.Flag_complementario = IIf(IsDBNull(row.Item("flag_complementarios")), "", row.Item("flag_complementarios"))
                        detalleBE.Cantidad_Atendida = 0
                        ' COMPARAR FECHAS
                        If row.Item("fecha_entrega") > fechamayor Then
                            BE.Fecha_Entrega = row.Item("fecha_entrega")
                            fechamayor = row.Item("fecha_entrega")

                            BE.Fecha_Entrega = row.Item("fecha_entrega")
                        End If

                        detalleBE.fecha_entrega = row.Item("fecha_entrega")
                        detalleBE.Cuenta = IIf(IsDBNull(row.Item("cuenta")), "", row.Item("cuenta"))
                        detalleBE.Partida = IIf(IsDBNull(row.Item("partida")), "", row.Item("partida"))
                        lista.Add(detalleBE)
                        Dim indice As Integer = 0

                        Dim listaDistribuciones As New List(Of Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
                        Dim rowDetallesDistribucion() As DataRow
                        Dim rowDis As Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
                        ' Takes the distributions for the same product and warehouse. Product A01
                        ' in warehouse 3 gives the filter "codigo_producto='A01' and idalmacen=3".
                        rowDetallesDistribucion = TBDetalleDistribucion.Select("codigo_producto='" & row.Item("codigo_producto") & "' and idalmacen=" & row.Item("idalmacen"))
                        For Each rowdistribucion As DataRow In rowDetallesDistribucion
                            rowDis = New Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
                            indice += 1
                            rowDis.Codigo_producto = rowdistribucion.Item("codigo_producto")
                            rowDis.IdAlmacen = rowdistribucion.Item("idalmacen")
                            rowDis.Centro_Costo = rowdistribucion.Item("centro_costo")
                            ' Requested quantity restarts at zero. A missing percentage or amount
                            ' becomes 0.
                            rowDis.Cantidad_Solicitada = 0.0
                            rowDis.Porcentaje = IIf(IsDBNull(rowdistribucion.Item("porcentaje")), 0, rowdistribucion.Item("porcentaje"))
                            rowDis.Importe = IIf(IsDBNull(rowdistribucion.Item("importe")), 0, rowdistribucion.Item("importe"))


                            listaDistribuciones.Add(rowDis)
                        Next
                        detalleBE.Distribuciones = listaDistribuciones
                    Next
                    BE.Detalles = lista

                    ' Audit id, order id and order number are cleared, so none of the source's
                    ' values are carried into the saved record.
                    BE.IdAuditoria = 0

                    BE.IdOrden = 0
                    BE.Numero_Orden = 0
                    ' Asignar los origenes
                    BE.IdOrden_Origen = BandedGridView1.GetFocusedRowCellValue("idorden")

                    ' The clone is saved with state "03", the same state recuperar is given as its
                    ' target.
                    BE.Codigo_Estado = "03"

                    ' The full distribution table is passed along with the per-detail
                    ' distributions. A positive return value is treated as the new order's id.
                    Dim idregistro As Integer = BusinessLogic.Compra_Orden_BL.Nuevo(BE, TBDetalleDistribucion, Nothing)
                    If idregistro > 0 Then
                        Dim BE2 As New Compra_Orden_BE
                        ' The header is read back so the alert can show the order number assigned
                        ' on save.
                        BE2 = BusinessLogic.Compra_Orden_BL.Obtener_Cabecera(idregistro)
                        AlertControl1.Show(Me, "Éxito", "Se creo la OC N° " & BE2.Numero_Orden & ".", "", My.Resources.accept)
                    End If

                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "Tiene que seleccionar una Orden.", "", My.Resources.problema)
                Exit Sub
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnClonar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        clonar()
        ' The list refreshes even when the clone was cancelled or failed.
        Actualizar()
    End Sub
    Private Sub btnAvances_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPorcentajeAvance.ItemClick
        ' Advances apply only to document code "023", and below only to state "25" or "31".
        If BandedGridView1.GetFocusedRowCellValue("codigo_documento") <> "023" Then
            AlertControl1.Show(Me, "Denegado", "Solo puede ingresar un % de Avance a las Ordenes de Servicio.", "", My.Resources.problema)
            Exit Sub
        End If
        If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "25" And BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "31" Then
            AlertControl1.Show(Me, "Denegado", "Los % de Avance solo se pueden aplicar en el estado APROBADO ó PEND. ENTREGA.", "", My.Resources.problema)
            Exit Sub
        End If
        ' The dialog receives the amount in soles, the order id and the audit id. A Tag of "1"
        ' after closing marks a successful update.
        Dim form As New AvanceOrden
        form.importe_total = BandedGridView1.GetFocusedRowCellValue("importe_soles")
        form.Id = Me.BandedGridView1.GetFocusedRowCellValue("idorden")
        form.idauditoria = Me.BandedGridView1.GetFocusedRowCellValue("idauditoria")
        form.ShowDialog()
        If form.Tag = "1" Then
            AlertControl1.Show(Me, "Éxito", "Se actualizo el porcentaje de Avance.", "", My.Resources.ok)
        End If
    End Sub
End Class
