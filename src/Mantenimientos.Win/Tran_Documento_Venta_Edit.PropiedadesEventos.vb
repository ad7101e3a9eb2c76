' Drives the editing form for a sales document. It exposes the properties that callers set, and it
' routes toolbar, grid and editor events to routines such as Inicio, Grabar, productos, Serie and
' Actualizar_Labels. Choosing a document type loads its series and next number, sets up the
' reference-document search and reloads the reasons. The reason's flags then decide how detail
' lines are added, either through the product picker or by copying guide lines from the kardex
' into the shared table TB, priced from the client's price list. While Id_Registro is 0, changes
' to the date, payment form and reference document recalculate values; otherwise they are left
' alone.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports SPM.Reporte
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property padre As Object

#Region "propiedades Adicionales"
    Public Property seguridad As Boolean
        Get
            Return _seguridad
        End Get
        Set(value As Boolean)
            _seguridad = value
        End Set
    End Property

    Public Property codigo_motivo As String
        Get
            Return _codigo_motivo
        End Get
        Set(value As String)
            _codigo_motivo = value
        End Set
    End Property

    ''' <summary>
    ''' Read by Serie to preselect a series; when it is 0 the first series in the list is chosen
    ''' instead.
    ''' </summary>
    Public Property Numero_serie As Integer
        Get
            Return _numero_serie
        End Get
        Set(value As Integer)
            _numero_serie = value
        End Set
    End Property

    Public Property FlagMueveInventarios As String
        Get
            Return _flagMueveInventarios
        End Get
        Set(value As String)
            _flagMueveInventarios = value
        End Set
    End Property

    Public Property Idcliente As Integer
        Get
            Return _idcliente
        End Get
        Set(value As Integer)
            _idcliente = value
        End Set
    End Property

    Public Property Codigo_moneda As String
        Get
            Return _codigo_moneda
        End Get
        Set(value As String)
            _codigo_moneda = value
        End Set
    End Property

    Public Property Flag_consignacion As String
        Get
            Return _flag_consignacion
        End Get
        Set(value As String)
            _flag_consignacion = value
        End Set
    End Property

    Public Property Detalles As DataTable
        Get
            Return _detalles
        End Get
        Set(value As DataTable)
            _detalles = value
        End Set
    End Property

    Public Property Codigo_documento As String
        Get
            Return _codigo_documento
        End Get
        Set(value As String)
            _codigo_documento = value
        End Set
    End Property

    Public Property IdordenDistribucion As Integer
        Get
            Return _idordenDistribucion
        End Get
        Set(value As Integer)
            _idordenDistribucion = value
        End Set
    End Property

    Public Property Idvendedor As Integer
        Get
            Return _idvendedor
        End Get
        Set(value As Integer)
            _idvendedor = value
        End Set
    End Property

    ''' <summary>
    ''' The event handlers below use a value of 0 as the condition for recalculating the series,
    ''' payment form, exchange rate, tax rate and reference details.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property
#End Region

#Region "Eventos Heredados"
    ''' <summary>
    ''' All form setup is delegated to Inicio when the form loads.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub chIncluyeIGV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chIncluyeIGV.CheckedChanged
        Actualizar_Labels()
    End Sub

    Private Sub btnAgregar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        ' Nothing is added unless the header passes validation.
        If Validar_Cabecera() = False Then
            Exit Sub
        End If
        ' For document code "003", the product picker opens only when FLAG_DESCUENTO or
        ' FLAG_REQUIERE_FACTURA is "N". Otherwise the click does nothing. VB's Or evaluates both
        ' column lookups.
        If busDocumento.Codigo = "003" Then
            If cboMotivo.GetColumnValue("FLAG_DESCUENTO") = "N" Or cboMotivo.GetColumnValue("FLAG_REQUIERE_FACTURA") = "N" Then
                productos()
            End If

        Else
            ' Stock- or distribution-order-controlled reasons, and reasons with none of the three
            ' control flags set to "S", both use the product picker. Only reasons whose
            ' FLAG_CONTRA_GUIA is "S" reach the guide-import branch.
            If (cboMotivo.GetColumnValue("FLAG_CONTRA_STOCK") = "S" Or cboMotivo.GetColumnValue("FLAG_CONTRA_OD") = "S") Then 'TIENE CONTROL DE STOCK
                productos()
            Else

                If (cboMotivo.GetColumnValue("FLAG_CONTRA_STOCK") = "N" And cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "N" And cboMotivo.GetColumnValue("FLAG_CONTRA_OD") = "N") Then 'NO tiene control manual
                    productos()
                Else
                    If cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "S" Then
                        ' In VB a string compared with Nothing is treated as empty, so an empty
                        ' client code is also rejected here.
                        If busCliente.Codigo = Nothing Then
                            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Cliente.", "", My.Resources.problema)
                            Exit Sub
                        Else
                            Dim frm As New VisorGuias
                            frm.idpersona = CInt(busCliente.Codigo)

                            frm.ShowDialog()

                            ' Rows are added only when the guide viewer leaves its Tag as "1"
                            ' after closing.
                            If frm.Tag = "1" Then
                                Dim ht As New Hashtable
                                Dim detalle As New DataTable
                                Dim TR As DataRow = Nothing

                                ' Each entry of the viewer's list pairs a kardex id with the text
                                ' stored as numero_guia. Every detail row of that kardex becomes
                                ' one new row appended to TB, so lines already in the grid are
                                ' kept.
                                For Each kvp As KeyValuePair(Of Integer, String) In frm.lista
                                    detalle = Kardex_BL.Listar_Todos_Detalles(kvp.Key, 0)
                                    For Each row As DataRow In detalle.Rows
                                        TR = TB.NewRow
                                        TR("codigo_producto") = row("codigo_producto")
                                        TR("producto") = row("producto")
                                        TR("cantidad") = row("cantidad")
                                        TR("numero_guia") = kvp.Value
                                        TR("codigo_unimed") = row("codigo_unimed")
                                        TR("unidad_medida") = row("unidad_medida")
                                        TR("codigo_unimed_sunat") = row("codigo_unimed_sunat")

                                        ' The price and discount percentage come from the price
                                        ' list and price ids in the first row of the client's
                                        ' table. Subtotal and total are left at zero at this
                                        ' point.
                                        ht = ListaPrecio_BL.traerPrecioPorProducto(CInt(busCliente.Tabla.Rows(0).Item("idlista")), CInt(busCliente.Tabla.Rows(0).Item("idprecio")), row("codigo_producto"))
                                        TR("precio_unitario") = ht("precio")
                                        TR("porc_descuento") = ht("porc_descuento")
                                        TR("importe_subtotal") = 0
                                        TR("importe_total") = 0

                                        TR("flag_titulo") = "N"
                                        TR("flag_inafecto") = row("flag_inafecto")
                                        TR("glosa") = row("glosa_detalle")

                                        TR("cuenta") = ""
                                        TR("partida") = ""
                                        TR("codigo_concepto") = 0
                                        TR("descuento") = 0
                                        ' idkardex ties each imported line back to the kardex
                                        ' entry it was copied from.
                                        TR("idkardex") = kvp.Key
                                        TR("flag_promocion") = "N"
                                        TB.Rows.Add(TR)
                                    Next

                                Next
                                ' Labels are recalculated before the grid is rebound to TB and the
                                ' columns are resized to the new content.
                                Actualizar_Labels()
                                gcDetalle.DataSource = TB
                                gvDetalle.BestFitColumns()
                            End If
                        End If
                    End If
                End If
            End If
        End If


    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' agregarVarios is cleared before editar runs, so editing works on a single line.
        agregarVarios = False
        editar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcDetalle.DoubleClick
        ' A document that already has a voucher (IdVoucher other than 0) cannot be edited from the
        ' grid.
        If IdVoucher <> 0 Then
            AlertControl1.Show(Me, "Documento Sin Modificar", "Documento con Voucher generado no puede ser modificado", "Ok", My.Resources.warning)
        Else
            ' A double-click opens No_Registrado only for a focused row whose secuencia is above
            ' zero. Any other row shows the error instead.
            If gvDetalle.GetFocusedRowCellValue("secuencia") > 0 Then
                No_Registrado(True)
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If


    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub


    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick

        ' When the IsFacElectronica app setting is "1" and the document code is 067 to 070, the
        ' sale is saved first and marked as electronic before its print data is fetched. Codes 067
        ' and 068 print with RptFactura, and 069 and 070 with RptNotas; both reports are bound to
        ' the same DataSet. All other cases go to Imprimir.
        If ConfigurationManager.AppSettings.Item("IsFacElectronica").ToString.Equals("1") And (BE.Codigo_Documento = "067" Or BE.Codigo_Documento = "068" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = "070") Then

            Grabar_Venta()
            BE.isFacturaElectronica = "1"
            Dim Mitabla As DataSet
            Dim RF As New RptFactura
            Dim RF2 As New RptNotas
            Dim ds As New DataSet
            Dim Printtool As DevExpress.XtraReports.UI.ReportPrintTool = Nothing
            Mitabla = Documento_Transaccion_BL.ImprimirFacturaElectronica(BE)
            RF.DataSource = Mitabla
            RF2.DataSource = Mitabla

            If Codigo_documento = "067" Or Codigo_documento = "068" Then
                Printtool = New DevExpress.XtraReports.UI.ReportPrintTool(RF)
            ElseIf Codigo_documento = "069" Or Codigo_documento = "070" Then
                Printtool = New DevExpress.XtraReports.UI.ReportPrintTool(RF2)
            End If
            Printtool.ShowRibbonPreview()

        Else
            Imprimir()
        End If

    End Sub

    Private Sub btnVerAsiento_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick

        Ver_Asiento()
    End Sub

#End Region

#Region "Eventos Editors"
    ''' <summary>
    ''' Runs only while Id_Registro is 0 and the date really changed. The payment form is
    ''' recomputed, and the exchange rate for "02" and the IGV rate for the date's year and month
    ''' are reloaded. For a date in March the call is Tasa_IGV(year, 3).
    ''' </summary>
    Private Sub deFechaEmision_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles deFechaEmision.EditValueChanged
        If _Id_Registro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            Foma_Pago()
            If busDocumento.Codigo = Nothing Then

                Tipo_Cambio("02", deFechaEmision.EditValue)
                Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)

            ElseIf busDocumento.Tabla.Rows(0).Item("flag_notacredito") <> "S" Then
                Tipo_Cambio("02", deFechaEmision.EditValue)
                Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
            End If
        End If
    End Sub

    Private Sub busDocRef_Actualizado(Valor As String) Handles busDocRef.Actualizado
        ' For credit notes or code "004", the referenced document's exchange rate and tax
        ' percentage are copied. TB is replaced by that document's details, discarding any lines
        ' entered before.
        If busDocRef.Codigo <> "" And _Id_Registro = 0 Then
            If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Or busDocumento.Codigo = "004" Then
                txtTipoCambio.EditValue = busDocRef.Tabla.Rows(0).Item("tipo_cambio")
                cbIGV.EditValue = busDocRef.Tabla.Rows(0).Item("porc_impuesto")

                TB = Documento_Transaccion_BL.Listar_Todos_Detalles(busDocRef.Codigo)

                gcDetalle.DataSource = TB
                gvDetalle.BestFitColumns()
            End If
        End If
    End Sub

    Private Sub btnCliente_Click(sender As Object, e As EventArgs) Handles btnCliente.Click
        Cliente()
    End Sub

    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        ' The payment form is recalculated only when the value actually changes and Id_Registro is
        ' 0.
        If cbFormaPago.EditValue <> cbFormaPago.OldEditValue And _Id_Registro = 0 Then
            Foma_Pago()
        End If
    End Sub


    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        ' An empty code exits early. Past this point Tabla.Rows(0) is read, so the search table
        ' must hold a row.
        If busDocumento.Codigo = "" Then
            Exit Sub
        End If
        ' The series and next number are loaded only while Id_Registro is 0, so an existing
        ' document keeps its number.
        If _Id_Registro = 0 Then
            Serie()
        End If


        If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Or busDocumento.Tabla.Rows(0).Item("flag_notadebito") = "S" Then

            busCliente.Enabled = True

            ' Limits references to documents that are neither credit nor debit notes, have person
            ' type 1 and belong to the currently selected client. Single quotes are doubled to
            ' keep the SQL literal intact, so a'b becomes a''b.
            busDocRef.Filtro = "ISNULL(b.flag_notacredito,'N')<>'S' AND ISNULL(b.flag_notadebito,'N')<>'S' AND D.tipo_persona=1 AND a.idpersona='" & Replace(busCliente.Codigo, "'", "''") & "'"


            busDocRef.Enabled = True
            busDocRef.Focus()
        ElseIf busDocumento.Codigo <> "" Then

            busCliente.Enabled = True

            ' Any other document type clears and disables the reference search so that no stale
            ' reference remains.
            busDocRef.Codigo = ""
            busDocRef.popTexto.EditValue = ""
            busDocRef.Filtro = ""
            busDocRef.Enabled = False

        End If

        ' Labels and the reason list are refreshed after every non-empty document change.
        Actualizar_Labels()
        traerMotivos()

    End Sub

    Private Sub chAfectaInventario_CheckedChanged(sender As Object, e As EventArgs) Handles chAfectaInventario.CheckedChanged
        ' Changes raised while the form is initializing are ignored.
        If IsInitializing Then
            Exit Sub
        End If

        ' The warehouse search is enabled only when the value is "S". Otherwise it is disabled and
        ' emptied.
        If chAfectaInventario.EditValue = "S" Then
            busAlmacen.Enabled = True

        Else
            busAlmacen.Enabled = False
            busAlmacen.EditValue = Nothing

        End If
    End Sub
#End Region

#Region "Series"
    ''' <summary>
    ''' Loads the series for the selected document at the branch given by the idsucursal app
    ''' setting, selects one and proposes the next document number.
    ''' </summary>
    Public Sub Serie()
        'Note que las series se listan si el documento selecionado filtra por su id

        Try

            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings.Item("idsucursal"), "'", "''") & "'", 0)

            If TB_Serie.Rows.Count > 0 Then

                cbSerie.Properties.DataSource = TB_Serie

                ' For an Integer, comparing with Nothing means comparing with 0. A nonzero
                ' Numero_serie is converted to Int16, which throws above 32767 and is then
                ' reported by the Catch below.
                If Numero_serie <> Nothing Then

                    cbSerie.EditValue = Convert.ToInt16(Numero_serie)

                Else

                    cbSerie.ItemIndex = 0

                End If
                Dim rows As DataRow()

                ' Looks up the selected series row, using 0 when nothing is selected. If no row
                ' matches, numero_actual keeps its previous value.
                rows = TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))


                For Each row As DataRow In rows
                    ' The proposed number is the stored current number plus one; a numero_actual
                    ' of 125 shows 126.
                    numero_actual = row("numero_actual") + 1
                Next

                txtNumero.EditValue = numero_actual
            Else
                ' With no series found, only an alert is shown, and the series and number fields
                ' are left as they were.
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.problema)


            End If
        Catch ex As Exception
            ' Any failure while loading series is reported through the alert, with the exception
            ' message as its detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
