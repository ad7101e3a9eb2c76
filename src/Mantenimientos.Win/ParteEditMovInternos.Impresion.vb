' Builds the printout of a saved stock movement on this form and either previews or prints it.
' Code "005" fills the remission-guide DataSet with one row per detail in TB, taking header values
' from the form's controls and BE. Every other code goes through a parts report whose rows carry
' per-line amounts in soles and dollars, and whose last row also carries the discount, tax and
' total fields. Both paths write a layout template to a temporary .repx path, load it into the
' report, and then remove the temp files through BorrarTemporales. Any exception ends in a support
' alert.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports Notificaciones
Imports SPM
Imports DevExpress.XtraReports.UI
Imports System.Speech.Synthesis
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports TelviZo.BusinessLogic

Partial Public Class ParteEditMovInternos
    Inherits XtraForm

#Region "Documentos"

    ''' <summary>
    ''' vista "N" opens a preview and "S" sends the report straight to the printer; any other value
    ''' builds the data but shows nothing.
    ''' </summary>
    Public Sub Imprimir(vista As String)
        Try

            ' An unsaved record has IdRegistro 0, so the method stops with an alert before any
            ' report data is built.
            If IdRegistro = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe grabar el documento antes de la impresión.", "", My.Resources.problema)
                Exit Sub
            End If

            ' OC is reassigned for each detail row in the parts branch. After the loop it holds
            ' the order of the last row, so the discount and the local or foreign flag read from
            ' it come from that order.
            Dim OC As New TelviZo.BusinessEntities.Compra_Orden_BE
            ' intContB and intContK are the box and remainder counters for the PELRIREN_PERU split
            ' and are reset for every detail row in both branches. strC stays empty, so
            ' TB.Select(strC) returns every row of TB.
            Dim intContB As Integer = 0
            Dim intContK As Integer = 0
            Dim strC As String = ""

            ' Code "005" prints the remission guide with its own layout; every other code falls to
            ' the parts report in Case Else.
            Select Case Codigo_Documento
                Case "005"
                    '#Region "Guia de Remisión"

                    Dim RPT As New Reportes.Win.RPTGuiaRemision
                    Dim ds As New DataSet
                    Dim dt As New DataTable
                    Dim hs As New Hashtable
                    Dim vendedor As New ClienteVendedor_BE
                    Dim dtTraer As New DataTable
                    Dim Sucursal As New Sucursal_BE
                    Dim moneda As New Moneda_BE
                    Dim monedaBL As New Moneda_BL
                    Dim dr As DataRow


                    dtTraer = Nothing
                    Sucursal = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))
                    ' ds supplies the guide's table structure, and each detail adds one row to
                    ' ds.Tables(0), which the layout reads.
                    ds = Kardex_BL.listaGuiaRemision()
                    moneda = monedaBL.traerMonedaPorID(cbMoneda.EditValue)

                    ' Contact phones are fetched only when the person type is 1. For other types
                    ' dtTraer stays Nothing and the client phone fields are left unset.
                    If rgTPersona.EditValue = 1 Then
                        dtTraer = Persona_BL.Listar_Todos_Contactos(BE.IdPersona, "", "S")
                    End If

                    ' The seller is read once before the loop, and its name and phone are copied
                    ' onto every row when the lookup returns an object.
                    vendedor = ClienteVendedor_BL.Obtener(BE.Idvendedor)

                    ' In print mode 2 the form's TB field is replaced with the details grouped by
                    ' parent for the selected warehouse, so the loop below, and anything that
                    ' reads TB afterwards, sees the grouped rows rather than the previous
                    ' contents.
                    If BE.Modo_impresion = 2 Then
                        Dim tbdetAgrupado As New DataTable
                        tbdetAgrupado = Kardex_BL.ListarDetallesPorPadres(IdRegistro, cbAlmacen.EditValue)
                        TB = tbdetAgrupado
                    End If

                    ' One guide row is built per detail row, and header values such as number,
                    ' dates, addressee and addresses are copied onto every row.
                    For Each dr In TB.Select(strC)

                        Dim drGR As DataRow
                        drGR = ds.Tables(0).NewRow

                        ' The series is padded to three digits and the number to seven, so a
                        ' numeric series of 1 and number 42 give "001-0000042".
                        drGR("numero_guia") = Format(cboSeries.EditValue, "000") & "-" & Numero_Documento.ToString("0000000")
                        drGR("fecha_emision") = deFechaEmision.EditValue
                        ' Addressee and address come from the first row of the auxiliary lookup's
                        ' table, so that lookup must have a loaded row before printing.
                        drGR("destinatario") = busAuxiliar.Tabla.Rows(0).Item("persona")
                        drGR("DireccionCliente") = busAuxiliar.Tabla.Rows(0).Item("direccion")
                        drGR("direccion_entrega") = txtDireccionEntrega.EditValue
                        drGR("direccion_salida") = cbAlmacen.GetColumnValue("direccion")
                        drGR("codigo_barras") = dr.Item("codigo_barras")
                        drGR("fecha_traslado") = BE.Fecha_traslado
                        drGR("comprobante") = BE.comprobante
                        drGR("idreposicion") = BE.idreposicion
                        drGR("almacen_origen") = cbAlmacen.Text


                        ' Val turns an empty or non-numeric code into 0, which leaves the RUC
                        ' blank.
                        If Val(busAuxiliar.Codigo) > 0 Then
                            drGR("ruc") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                        Else
                            drGR("ruc") = ""
                        End If


                        drGR("motivo_traslado") = cbMovimiento.Text
                        drGR("codigo_producto") = dr.Item("codigo_producto")
                        drGR("descripcion") = RTrim(dr.Item("producto"))
                        drGR("descripcion2") = RTrim(dr.Item("producto2"))

                        drGR("generico") = dr.Item("generico")
                        drGR("unidad_medida") = dr.Item("unidad_medida")
                        drGR("idmovimiento") = cbMovimiento.EditValue

                        ' A project code that is empty or not a positive number leaves the project
                        ' blank.
                        drGR("proyecto") = IIf(Val(cboObra.Codigo) = 0, "", cboObra.Descripcion)

                        drGR("folio") = txtFolio.EditValue

                        ' With no branch code or code "0" the branch address is empty; otherwise
                        ' it comes from the lookup's first row, with DBNull mapped to "".
                        If cboSucursal.Codigo = Nothing OrElse cboSucursal.Codigo = "0" Then

                            drGR("direccion_sucursal") = ""

                        Else

                            drGR("direccion_sucursal") = IIf(IsDBNull(cboSucursal.Tabla.Rows(0).Item("direccion_sucursal")), "", cboSucursal.Tabla.Rows(0).Item("direccion_sucursal"))

                        End If

                        drGR("sucursal_destino") = cboSucursal.Descripcion

                        ' A production code above zero adds a note, so 15 gives "CONSUMO DE
                        ' PRODUCCION OT 15"; otherwise the note is empty.
                        drGR("obs_ot") = IIf(BE.Codigo_produccion > 0, "CONSUMO DE PRODUCCION OT " & BE.Codigo_produccion, "")
                        drGR("talla") = dr.Item("talla")
                        drGR("color") = dr.Item("color")

                        drGR("codigo_padre") = dr.Item("codigo_padre")

                        ' For person type 1 the unit price is looked up from the auxiliary's price
                        ' list and price id for this product, but only when the list id is above
                        ' zero, and it is set only when the lookup returns entries. Other person
                        ' types print a price of 0.
                        If rgTPersona.EditValue = 1 Then

                            If busAuxiliar.Tabla.Rows(0).Item("idlista") > 0 Then
                                hs = ListaPrecio_BL.traerPrecioPorProducto(busAuxiliar.Tabla.Rows(0).Item("idlista"), busAuxiliar.Tabla.Rows(0).Item("idprecio"), dr.Item("codigo_producto"))
                            End If

                            If hs.Count > 0 Then
                                drGR("precio_unitario") = hs("precio")
                            End If

                        Else

                            drGR("precio_unitario") = 0

                        End If

                        ' The quantity is copied as is; the box split further down reads it back
                        ' from the guide row when the unit is "04".
                        drGR("cantidad") = dr.Item("cantidad")

                        drGR("glosa") = txtObs.EditValue

                        ' Under CS_DRATATO the description gets the barcode appended. The line
                        ' note shows the machine's code and description when the row names a
                        ' machine that is found, and otherwise falls back to the line's own note.
                        ' Other credentials always take the line's note.
                        Select Case General.CredencialSistema

                            Case General.eCredencial.CS_DRATATO

                                ' A DBNull machine id is read as 0, meaning the row names no
                                ' machine.
                                Dim idmaquinaria As Integer = IIf(IsDBNull(dr.Item("idmaquinaria")), 0, dr.Item("idmaquinaria"))

                                If idmaquinaria <> 0 Then

                                    drGR("descripcion") = dr.Item("producto") & " / " & dr.Item("codigo_barras")

                                    dt = ConsumoMaquinaria_BL.traerMaquinariaPorID(dr.Item("idmaquinaria"))

                                    If Not IsNothing(dt) Then

                                        If dt.Rows.Count > 0 Then

                                            drGR("obs_det") = dt.Rows(0).Item("codigo") & " - " & dt.Rows(0).Item("descripcion")
                                        Else

                                            drGR("obs_det") = dr.Item("glosa_detalle")

                                        End If

                                    Else

                                        drGR("obs_det") = dr.Item("glosa_detalle")

                                    End If

                                Else

                                    drGR("descripcion") = RTrim(dr.Item("producto")) & " / " & dr.Item("codigo_barras")
                                    drGR("obs_det") = dr.Item("glosa_detalle")

                                End If


                            Case Else

                                drGR("obs_det") = dr.Item("glosa_detalle")

                        End Select

                        ' Only these four credentials fill importe_subtotal, as sale price times
                        ' quantity with a missing price counted as 0; for example 12.5 by 4 gives
                        ' 50.
                        Select Case General.CredencialSistema

                            Case General.eCredencial.CYREREL, General.eCredencial.BRIBERA, General.eCredencial.CS_RALLADOR, General.eCredencial.IXRARIX

                                drGR("importe_subtotal") = IIf(IsDBNull(dr.Item("precio_venta")), 0, dr.Item("precio_venta")) * dr.Item("cantidad")

                        End Select

                        If TelviZo.BusinessEntities.General.CredencialSistema = General.eCredencial.PELRIREN_PERU Then

                            ' The counters are reset per row so one product's boxes are not
                            ' carried into the next.
                            intContB = 0
                            intContK = 0

                            ' Unit code "04" skips the split, so the whole quantity counts as
                            ' boxes with no bottles.
                            If dr.Item("codigo_unimed") <> "04" Then

                                ' TBPresentaciones is a form field and is overwritten with this
                                ' unit's presentations on every row.
                                TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(dr.Item("codigo_unimed"))

                                ' With no presentations, the box and bottle fields stay unset for
                                ' this row.
                                If TBPresentaciones.Rows.Count > 0 Then

                                    For Each fila As DataRow In TBPresentaciones.Rows

                                        If fila("flag_predeterminado") <> "S" Then

                                            ' For PELRIREN_PERU, each non-default presentation
                                            ' divides the quantity into boxes, with the remainder
                                            ' as bottles. For example, 30 with a factor of 12
                                            ' gives 2 boxes and 6 bottles. Boxes add up across
                                            ' presentations, while bottles keep only the last
                                            ' remainder.
                                            intContB += Fix(dr.Item("cantidad") / fila("factor_alm_multiplica_por"))
                                            intContK = dr.Item("cantidad") Mod fila("factor_alm_multiplica_por")

                                        End If

                                    Next

                                    drGR("cajas") = Fix(intContB)
                                    drGR("botellas") = intContK

                                End If

                            Else

                                drGR("cajas") = drGR("cantidad")
                                drGR("botellas") = 0

                            End If


                        End If


                        ' Carrier details are copied from the first row of the carrier lookup, but
                        ' only when its code is non-zero and its table is loaded.
                        If Val(busTransportista.Codigo) <> 0 Then

                            If Not IsNothing(busTransportista.Tabla) Then

                                drGR("transportista") = busTransportista.Tabla.Rows(0).Item("transportista")
                                drGR("ruc_transportista") = busTransportista.Tabla.Rows(0).Item("numero_identidad")
                                drGR("placa_transportista") = busTransportista.Tabla.Rows(0).Item("placa")
                                drGR("vehiculo_transportista") = busTransportista.Tabla.Rows(0).Item("vehiculo")
                                drGR("brevete_transportista") = busTransportista.Tabla.Rows(0).Item("numero_licencia")
                                drGR("conductor_transportista") = busTransportista.Tabla.Rows(0).Item("conductor")
                                drGR("constancia_inscripcion_transportista") = busTransportista.Tabla.Rows(0).Item("constancia_inscripcion")

                            End If

                        End If


                        If Not IsNothing(vendedor) Then

                            drGR("vendedor") = vendedor.Vendedor
                            drGR("vendedor_telefono") = vendedor.Telefono

                        End If

                        ' Phones come from the first contact found, with DBNull turned into an
                        ' empty string.
                        If rgTPersona.EditValue = 1 Then

                            If Not IsNothing(dtTraer) Then

                                If dtTraer.Rows.Count > 0 Then

                                    drGR("cliente_telefono_fijo") = IIf(IsDBNull(dtTraer.Rows(0).Item("telefono")), "", dtTraer.Rows(0).Item("telefono"))
                                    drGR("cliente_telefono_movil") = IIf(IsDBNull(dtTraer.Rows(0).Item("celular")), "", dtTraer.Rows(0).Item("celular"))

                                End If

                            End If

                        End If


                        ' Currency name and abbreviation come from the currency selected on the
                        ' form and are the same on every row.
                        drGR("moneda") = moneda.Moneda_reporte
                        drGR("simbolo_moneda") = moneda.Abreviado


                        ds.Tables(0).Rows.Add(drGR)

                    Next


                    '#Region "Plantillas en Listado"

                    Dim ptTmp As String = My.Computer.FileSystem.GetTempFileName
                    ' GetTempFileName creates an empty file at ptTmp, and the layout is written to
                    ' a second path with "_repx" added, so both paths are deleted afterwards.
                    Dim pt As String = ptTmp & "_repx"

                    ' The template text comes from the series rows matching the chosen series; if
                    ' several match, the last one written wins. An empty or missing template
                    ' aborts with an alert after removing the temp files, and when no row matches,
                    ' nothing is written at pt.
                    For Each x In TBSeries.Select("numero_Serie='" & cboSeries.EditValue & "'")

                        If x.Item("archivo") = Nothing Then
                            AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                            BorrarTemporales(ptTmp, pt)
                            Exit Sub
                        End If

                        System.IO.File.WriteAllText(pt, x.Item("archivo"))

                    Next



                    ' Modes 0 to 2 use the series template. Mode 3 replaces it with the guide
                    ' listing template and also binds the pivot grid to the GUIA_REMISION table of
                    ' the same DataSet. Any other mode loads no layout.
                    Select Case BE.Modo_impresion

                        Case 0, 1, 2

                            RPT.LoadLayout(pt)
                            ' The report's own SQL connection is pointed at the application's
                            ' connection string before the DataSet is bound.
                            RPT.SqlConnection1.ConnectionString = General.Conexion
                            RPT.DataSource = ds

                        Case 3

                            Dim tbl As New DataTable

                            tbl = Plantilla_BL.Lista_CB(eGuiaTraslados.ListadoGuiaRemision, "S")

                            If IsNothing(tbl) OrElse tbl.Rows.Count = 0 Then
                                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                                BorrarTemporales(ptTmp, pt)
                                Exit Sub
                            Else
                                System.IO.File.WriteAllText(pt, tbl.Rows(0)("archivo"))
                            End If

                            RPT.LoadLayout(pt)
                            RPT.SqlConnection1.ConnectionString = General.Conexion
                            RPT.DataSource = ds
                            RPT.XrPivotGrid1.DataSource = ds
                            RPT.XrPivotGrid1.DataMember = "GUIA_REMISION"

                    End Select

                    If vista = "N" Then

                        RPT.ShowPreview()

                    ElseIf vista = "S" Then

                        RPT.Print()

                    End If

                    ' The temp files are removed once the report has been previewed or printed.
                    BorrarTemporales(ptTmp, pt)


                    '#End Region

                    '#End Region

            Case Else

                    If _IdRegistro > 0 Then

                        Dim fi As New ParteImprimir
                        ' Tag is set to "1" and Costos to False right here, so the block below
                        ' always runs and the quantity report is the one produced.
                        fi.Tag = "1"
                        fi.Costos = False

                        If fi.Tag = "1" Then

                            Dim ds As New DataSet, dr As DataRow = Nothing
                            Dim n As Integer = 0
                            Dim Producto As New Producto_BE
                            Dim linea As New Familia_Linea_BE
                            Dim maq_tb As New DataTable

                            ' The importe_total variables are running totals over all detail rows,
                            ' and the cf_ variables hold the order's global discount in both
                            ' currencies.
                            Dim importe_total_soles, importe_total_dolares As Decimal

                            Dim cf_soles, cf_dolares As Decimal

                            Dim filas() As DataRow, filasP() As DataRow

                            ds = Rpt_Logistica_BL.Listar_Parte()

                            ' Tasa_IGV receives the year and month of the issue date before any
                            ' use of IGV in the totals below.
                            Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)

                            ' One report row is built per row of TB, numbered from 1 in the item
                            ' field.
                            For Each r As DataRow In TB.Rows

                                dr = ds.Tables(0).NewRow

                                ' Company name and tax id come from the application configuration
                                ' and are repeated on every row.
                                dr("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                dr("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                                dr("movimiento") = cbMovimiento.Text
                                ' Here the number is padded to six digits, so 42 prints as
                                ' "000042", unlike the seven-digit guide number.
                                dr("documento") = Numero_Documento.ToString("000000")

                                Dim serie As String = Format(cboSeries.EditValue, "000")

                                dr("serie") = serie
                                dr("almacen") = cbAlmacen.Text
                                dr("fecha") = deFechaEmision.EditValue
                                dr("glosa") = txtObs.EditValue

                                ' The reference user is the first row of that lookup's table when
                                ' the table is loaded, and blank otherwise.
                                If Not IsNothing(cboUsuarioReferencia.Tabla) Then
                                    dr("usuario_referencia") = cboUsuarioReferencia.Tabla.Rows(0).Item("persona")
                                Else
                                    dr("usuario_referencia") = ""
                                End If


                                dr("codigo_producto") = r("codigo_producto")
                                dr("producto") = r("producto")

                                ' Each row fetches its product, then the product's line from its
                                ' category and line ids. The reference code printed is the
                                ' product's barcode.
                                Producto = Producto_BL.Obtener(r("codigo_producto"))
                                linea = FamiliaLinea_BL.Obtener(Producto.Idcategoria, Producto.Idlinea, False)

                                dr("linea") = linea.Linea
                                dr("codigo_referencia") = Producto.Codigo_Barras


                                ' Machine text is set only when the row's machine id is present
                                ' and above zero and the machine is found.
                                If Not IsDBNull(r("idmaquinaria")) Then
                                    If r("idmaquinaria") > 0 Then
                                        maq_tb = ConsumoMaquinaria_BL.traerMaquinariaPorID(IIf(IsDBNull(r("idmaquinaria")), 0, r("idmaquinaria")))

                                        If maq_tb.Rows.Count > 0 Then
                                            dr("maquinaria") = maq_tb.Rows(0).Item("codigo") & " - " & maq_tb.Rows(0).Item("descripcion")
                                        End If

                                    End If

                                End If


                                ' The unit abbreviation is taken from the first TB_UM row whose
                                ' code matches the trimmed unit code; with no match the field
                                ' stays unset.
                                filas = TB_UM.Select("codigo_unimed='" & Trim(r("codigo_unimed")) & "'")

                                For Each F In filas
                                    dr("um") = F("abreviado")
                                    Exit For
                                Next

                                dr("cantidad") = r("cantidad")


                                ' This applies the same box and bottle split as the guide, using
                                ' this row's quantity.
                                If TelviZo.BusinessEntities.General.CredencialSistema = General.eCredencial.PELRIREN_PERU Then

                                    intContB = 0
                                    intContK = 0

                                    If r("codigo_unimed") <> "04" Then

                                        TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(r("codigo_unimed"))

                                        If TBPresentaciones.Rows.Count > 0 Then

                                            For Each fila As DataRow In TBPresentaciones.Rows

                                                If fila("flag_predeterminado") <> "S" Then

                                                    intContB += Fix(r("cantidad") / fila("factor_alm_multiplica_por"))
                                                    intContK = r("cantidad") Mod fila("factor_alm_multiplica_por")

                                                End If

                                            Next

                                            dr("cajas") = Fix(intContB)
                                            dr("botellas") = intContK


                                        End If

                                    Else

                                        dr("cajas") = dr("cantidad")
                                        dr("botellas") = 0

                                    End If


                                End If

                                ' With an empty TB_Partida the partida is blank. Otherwise the
                                ' first match shows code and name, and no match leaves the field
                                ' unset.
                                If TB_Partida.Rows.Count > 0 Then
                                    filasP = TB_Partida.Select("partida='" & Trim(r("partida")) & "'")

                                    For Each F In filasP
                                        dr("partida") = F("partida") & " - " & F("partida_nombre")
                                        Exit For
                                    Next
                                Else
                                    dr("partida") = ""
                                End If

                                n += 1

                                dr("item") = n

                                If Val(busAuxiliar.Codigo) > 0 Then
                                    dr("razon_social") = busAuxiliar.Tabla.Rows(0).Item("persona")
                                    dr("ruc_auxiliar") = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
                                Else
                                    dr("razon_social") = ""
                                    dr("ruc_auxiliar") = ""
                                End If

                                dr("tipo_cambio") = txtTipoCambio.EditValue
                                dr("moneda") = cbMoneda.Text

                                ' The order header is loaded for each row, and the IIf passes
                                ' idorden through unchanged. An order number of 0 prints as blank.
                                OC = Compra_Orden_BL.Obtener_Cabecera(IIf(r("idorden") = 0, 0, r("idorden")))
                                dr("orden_compra") = IIf(OC.Numero_Orden = 0, "", OC.Numero_Orden)

                                ' The invoice reference joins the document abbreviation with
                                ' series and number, so series "F001" and number "123" give
                                ' "F001-123" after the abbreviation. With an empty series only the
                                ' number is shown.
                                If busDocumentoFactura.Codigo <> Nothing Then
                                    dr("documento_factura") = busDocumentoFactura.Tabla.Rows(0).Item("abreviado") & " " & IIf(txtSerieDocumentoFactura.EditValue = "", txtNumeroDocumentoFactura.Text, txtSerieDocumentoFactura.Text & "-" & txtNumeroDocumentoFactura.Text)
                                End If

                                dr("documento_referencia") = Documento_Referencia


                                ' Amounts are filled only when Tipo_Cambio_Almacen is above zero.
                                ' With currency "01" the dollar figures are the soles figures
                                ' divided by the exchange rate, so a cost of 370 at 3.7 gives 100.
                                ' Otherwise unit prices are cost divided by quantity, so 500 for 4
                                ' gives 125, and the dollar side uses costo_movimientod.
                                If BE.Tipo_Cambio_Almacen > 0 Then

                                    If cbMoneda.EditValue = "01" Then
                                        cf_soles = OC.Importe_descuento_global
                                        cf_dolares = OC.Importe_descuento_global / txtTipoCambio.EditValue

                                        dr("pu_soles") = r("precio_unitario")

                                        importe_total_soles += r("costo_movimiento")
                                        dr("total_soles") = r("costo_movimiento")

                                        dr("pu_dolares") = r("precio_unitario") / txtTipoCambio.EditValue

                                        importe_total_dolares += r("costo_movimiento") / txtTipoCambio.EditValue
                                        dr("total_dolares") = r("costo_movimiento") / txtTipoCambio.EditValue

                                    Else

                                        cf_dolares = OC.Importe_descuento_global
                                        cf_soles = OC.Importe_descuento_global * txtTipoCambio.EditValue

                                        dr("pu_soles") = r("costo_movimiento") / r("cantidad")
                                        importe_total_soles += r("costo_movimiento")
                                        dr("total_soles") = r("costo_movimiento")

                                        dr("pu_dolares") = r("costo_movimientod") / r("cantidad")
                                        importe_total_dolares += r("costo_movimientod")
                                        dr("total_dolares") = r("costo_movimientod")

                                    End If

                                End If

                                ' Codes "007" and "040" share captions and "008" has its own.
                                ' LANDERIO and RENROBEX show the auxiliary or the creating user,
                                ' while other credentials get fixed approval captions. Any other
                                ' document code leaves both captions unset.
                                If Codigo_Documento = "007" Or Codigo_Documento = "040" Then

                                    Select Case TelviZo.BusinessEntities.General.CredencialSistema
                                        Case General.eCredencial.LANDERIO
                                            dr("entregado") = "ENTREGADO POR: " & vbCrLf & busAuxiliar.Tabla.Rows(0).Item("persona")
                                            dr("recibido") = "RECIBIDO POR ALMACEN: " & BE.Usuario_creador
                                        Case General.eCredencial.RENROBEX
                                            dr("entregado") = "ENTREGADO POR: " & vbCrLf & busAuxiliar.Tabla.Rows(0).Item("persona")
                                            dr("recibido") = "RECIBIDO POR ALMACEN: " & BE.Usuario_creador
                                        Case Else
                                            dr("entregado") = "V° B° ALMACEN"
                                            dr("recibido") = "V° B° RECEPCIÓN"
                                    End Select

                                ElseIf Codigo_Documento = "008" Then

                                    Select Case TelviZo.BusinessEntities.General.CredencialSistema

                                        Case General.eCredencial.RENROBEX, General.eCredencial.LANDERIO

                                            dr("entregado") = "RECIBIDO  POR:"
                                            dr("recibido") = "ENTREGADO POR ALMACEN: " & BE.Usuario_creador

                                        Case Else

                                            dr("entregado") = "V° B° ALMACEN"
                                            dr("recibido") = "V° B° RECEPCIÓN"

                                    End Select



                                End If


                                ds.Tables(0).Rows.Add(dr)

                            Next

                            ' dr still refers to the last row added, so the discount, tax and
                            ' total fields land only on that row. An empty TB leaves dr as
                            ' Nothing, and the Catch alert is shown.
                            dr("importe_descuento_global_dolares") = cf_dolares
                            dr("importe_descuento_global_soles") = cf_soles

                            ' Subtotals are net of the global discount; for example 1100 less 100
                            ' gives 1000.
                            importe_total_dolares -= cf_dolares
                            importe_total_soles -= cf_soles

                            Dim igv_soles As Decimal = 0, igv_dolares As Decimal = 0

                            Dim Filas2() As DataRow

                            ' Rows with flag_inafecto 'S' add up their share of IGV, so with IGV
                            ' at 18, flagged costs of 200 give 36. Currency "02" takes the dollar
                            ' share from costo_movimientod, and other currency codes add nothing.
                            Filas2 = TB.Select("flag_inafecto='S'")

                            For Each rf In Filas2

                                If cbMoneda.EditValue = "01" Then

                                    igv_soles += rf("costo_movimiento") * (IGV / 100)
                                    igv_dolares += (rf("costo_movimiento") / txtTipoCambio.EditValue) * (IGV / 100)

                                ElseIf cbMoneda.EditValue = "02" Then


                                    igv_soles += rf("costo_movimiento") * (IGV / 100)
                                    igv_dolares += rf("costo_movimientod") * (IGV / 100)

                                End If
                            Next

                            dr("importe_subtotal_dolares") = importe_total_dolares
                            dr("importe_subtotal_soles") = importe_total_soles


                            ' Tax is first computed on the whole subtotal and then reduced by the
                            ' flagged share, so 1000 at 18 gives 180, less 36 gives 144.
                            dr("importe_impuesto_dolares") = importe_total_dolares * (IGV / 100)
                            dr("importe_impuesto_soles") = importe_total_soles * (IGV / 100)

                            dr("importe_impuesto_dolares") = dr("importe_impuesto_dolares") - igv_dolares
                            dr("importe_impuesto_soles") = dr("importe_impuesto_soles") - igv_soles

                            ' For an order marked "E" the totals equal the subtotals and both
                            ' taxes are set to zero. Otherwise the totals add IGV on the whole
                            ' subtotal.
                            If OC.Local_Exterior = "E" Then
                                dr("importe_total_dolares") = importe_total_dolares
                                dr("importe_total_soles") = importe_total_soles

                                dr("importe_impuesto_dolares") = 0
                                dr("importe_impuesto_soles") = 0

                            Else

                                dr("importe_total_dolares") = importe_total_dolares * ((IGV / 100) + 1)
                                dr("importe_total_soles") = importe_total_soles * ((IGV / 100) + 1)

                            End If


                            ' The flagged rows' tax share also comes off the total of a local
                            ' order. For the example above, 1000 * 1.18 = 1180, minus 36, gives 1144.
                            If OC.Local_Exterior <> "E" Then
                                dr("importe_total_dolares") = dr("importe_total_dolares") - igv_dolares
                                dr("importe_total_soles") = dr("importe_total_soles") - igv_soles
                            End If

                            ' The signature comes from buscarFirma and, like the totals, is set on
                            ' the last row only.
                            dr("firma") = buscarFirma()

                            ' AcceptChanges marks the added rows as unchanged before the DataSet
                            ' is bound to the report.
                            ds.Tables(0).AcceptChanges()

                            Dim plant As New DataTable
                            ' This uses the same pair of temp paths as the guide branch, and both
                            ' are removed by BorrarTemporales.
                            Dim ptTmp As String = My.Computer.FileSystem.GetTempFileName
                            Dim pt As String = ptTmp & "_repx"

                            If fi.Costos = True Then

                                Dim rpt As New Reportes.Win.Rpt_Parte_Costo

                                ' PELRIREN_PERU picks its template by code "040". Other credentials
                                ' pick the detailed template only for code "007".
                                If General.CredencialSistema = General.eCredencial.PELRIREN_PERU Then
                                    plant = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "040", TelviZo.BusinessEntities.General.ePlantilla.ParteSinDetalleKIPUPERU, TelviZo.BusinessEntities.General.ePlantilla.ParteSinDetalleSinCosto), "S")
                                Else
                                    plant = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "007", TelviZo.BusinessEntities.General.ePlantilla.ParteConDetalleCosto, TelviZo.BusinessEntities.General.ePlantilla.ParteSinDetalleCosto), "S")
                                End If

                                ' A missing or empty template list aborts with an alert after
                                ' removing the temp files; otherwise the first template row is
                                ' written out as the layout.
                                If IsNothing(plant) OrElse plant.Rows.Count = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                                    BorrarTemporales(ptTmp, pt)
                                    Exit Sub
                                Else
                                    System.IO.File.WriteAllText(pt, plant.Rows(0)("archivo"))
                                End If

                                rpt.LoadLayout(pt)
                                rpt.SqlConnection1.ConnectionString = General.Conexion
                                rpt.DataSource = ds


                                If vista = "N" Then

                                    rpt.ShowPreview()

                                ElseIf vista = "S" Then

                                    rpt.Print()

                                End If


                            Else

                                Dim rpt As New Reportes.Win.Rpt_Parte_Cantidad

                                ' Template choice mirrors the cost report. PELRIREN_PERU takes the
                                ' stock-less template for code "040", other credentials take the
                                ' detailed template for code "007", and the rest use the template
                                ' without detail or cost.
                                If General.CredencialSistema = General.eCredencial.PELRIREN_PERU Then
                                    plant = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "040", TelviZo.BusinessEntities.General.ePlantilla.ParteSinDetalleSinStockKIPUPERU, TelviZo.BusinessEntities.General.ePlantilla.ParteSinDetalleSinCosto), "S")
                                Else
                                    plant = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "007", TelviZo.BusinessEntities.General.ePlantilla.ParteConDetalleSinCosto, TelviZo.BusinessEntities.General.ePlantilla.ParteSinDetalleSinCosto), "S")
                                End If

                                If IsNothing(plant) OrElse plant.Rows.Count = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                                    BorrarTemporales(ptTmp, pt)
                                    Exit Sub
                                Else
                                    System.IO.File.WriteAllText(pt, plant.Rows(0)("archivo"))
                                End If

                                rpt.LoadLayout(pt)
                                rpt.SqlConnection1.ConnectionString = General.Conexion
                                rpt.DataSource = ds

                                If vista = "N" Then

                                    ' This report opens in the ribbon preview rather than the
                                    ' standard preview used by the cost report.
                                    rpt.ShowRibbonPreview()

                                ElseIf vista = "S" Then

                                    rpt.Print()

                                End If

                            End If

                            BorrarTemporales(ptTmp, pt)

                        End If

                    End If

            End Select


        Catch ex As Exception
            ' Any failure while building or showing a report ends here with a support alert that
            ' carries the exception message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every path given. File.Delete raises no error for a file that does not exist, so a
    ''' path that was never written, such as pt after an early exit, causes no failure.
    ''' </summary>
    Private Sub BorrarTemporales(ParamArray rutas() As String)
        For Each ruta As String In rutas
            System.IO.File.Delete(ruta)
        Next
    End Sub

#End Region


End Class
