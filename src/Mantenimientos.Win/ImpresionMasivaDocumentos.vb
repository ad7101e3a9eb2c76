' Prints a consecutive range of document numbers from one series, either as a preview or straight
' to the printer. On load, inicio fills lookup tables (series, payment forms, persons, currencies,
' warehouses, movements, branches, carriers). The per-document routines then search these with
' DataTable.Select instead of querying for each document. impresion walks the number range and, by
' document code, calls guiaRemision or facturas for each number. Each routine fills the first
' table of a schema DataSet, writes the layout text stored in the database to a temp file, loads
' it into a report, and previews or prints. Changing the document combo updates Codigo_documento
' and reloads the series, so both must stay in step before printing.
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports Reportes.Win
''' <summary>
''' Form state is shared by all calls: the chosen document code, the lookup caches, and TB, which
''' each routine overwrites with the current document's detail rows.
''' </summary>
Public Class ImpresionMasivaDocumentos
    ''' <summary>
    ''' Decides which builder impresion uses and which series list is loaded; it is set by the
    ''' caller before Load or later by the document combo.
    ''' </summary>
    Property Codigo_documento As String
    Dim TB As New DataTable, TBSeries As New DataTable, TBFormaPago As New DataTable, TBMonedas As New DataTable,
       TBPersonas As New DataTable, TBAlmacenes As New DataTable, TBAlmacenMovimiento As New DataTable, TBSucursales As New DataTable,
       TBTransportista As New DataTable

    ''' <summary>
    ''' Runs once on Load and must precede any printing, because the builders read the caches filled
    ''' here rather than reloading them.
    ''' </summary>
    Sub inicio()
        ' Series are filtered by a SQL fragment built from the idsucursal app setting, so only
        ' this branch's series are offered; the combo is bound only when at least one comes back.
        TBSeries = Documento_Serie_BL.Lista_CB(_codigo_documento, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
        TBFormaPago = FormaPagoBL.listarTodos()
        TBPersonas = Persona_BL.ListarTodosLight()
        Dim monedaBL As New Moneda_BL
        TBMonedas = monedaBL.traerMonedas
        TBAlmacenes = Almacen_BL.Listar_Todos()
        TBAlmacenMovimiento = Almacen_Movimiento_BL.Listar_Todos()
        TBSucursales = Sucursal_BL.traerTodos2
        TBTransportista = Transportista_BL.traerTransportistas
        ' The date defaults to one day after now and is only used by guiaRemision while chkFecha
        ' is checked, which starts unchecked.
        deFecha.EditValue = DateAdd(DateInterval.Day, 1, Now)
        chkFecha.Checked = False
        If TBSeries.Rows.Count > 0 Then
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If
        cboDocumento.Codigo = Codigo_documento
    End Sub

    ''' <summary>
    ''' vistaPrevia "S" shows a preview and "N" prints; the range is inclusive, so Desde 10 and
    ''' Hasta 12 handle 10, 11 and 12, and Desde greater than Hasta handles nothing.
    ''' </summary>
    Sub impresion(ByVal vistaPrevia As String)
        Dim inicio As Integer = txtDesde.EditValue
        Dim termino As Integer = txtHasta.EditValue
        ' Codes other than "005", "001", "003" and "004" match no case, and the buttons then do
        ' nothing.
        Select Case Codigo_documento
            Case "005"
                For index As Integer = inicio To termino
                    guiaRemision(cboSeries.EditValue, index, vistaPrevia)
                Next
            Case "001", "003", "004"
                For index As Integer = inicio To termino
                    facturas(cboSeries.EditValue, index, vistaPrevia)
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Reads the header by series, number and code "005", narrowed to the chosen day when the date
    ''' filter is on; an IdKardex of 0 means no such document, and the method returns quietly so
    ''' gaps in the range don't stop the loop.
    ''' </summary>
    Sub guiaRemision(ByVal numero_serie As Integer, ByVal numero_documento As Integer, ByVal vistaPrevia As String)
        Dim kar As New Kardex_BE
        If chkFecha.Checked Then
            kar = Kardex_BL.Obtener_Cabecera_Por_Dia(numero_serie, numero_documento, "005", deFecha.EditValue)
        Else
            kar = Kardex_BL.Obtener_Cabecera(numero_serie, numero_documento, "005")
        End If

        If kar.IdKardex = 0 Then
            Return
        End If
        ' One report row is produced per detail line of this kardex and warehouse.
        TB = Kardex_BL.Listar_Todos_Detalles(kar.IdKardex, kar.IdAlmacen)

        Dim documento As New Compra_Orden_BE
        Dim r As New RPTGuiaRemision
        Dim dsr As New DataSet
        Dim index As Integer = 0, ref As Integer = 0
        Dim dtGastosOperativos As New DataTable, TB2 As New DataTable
        Dim DAT As New Hashtable
        Dim ClienteVendedor As New ClienteVendedor_BE, TBProyectoCliente As New DataTable,
    sucursal As New Sucursal_BE, almacen As New Almacen_BE, cliente As New Persona_BE,
    movimiento As New Almacen_Movimiento_BE, proyecto As New Proyecto_BE,
    transportista As New Transportista_BE, sucursalReferencia As New Sucursal_BE
        TBProyectoCliente = Nothing
        ' The DataSet returned here supplies the table schema in Tables(0) that the layout's
        ' fields bind to.
        dsr = Kardex_BL.listaGuiaRemision
        ' Each lookup keeps the last matching row; with no match the entity stays a fresh empty
        ' instance, so its fields print as blank.
        Dim prs As DataRow() = TBPersonas.Select("idpersona='" & CStr(kar.IdPersona) & "'")
        For Each r2 As DataRow In prs
            cliente = New Persona_BE With {.Numero_Identidad = r2("numero_identidad"), .Direccion = r2("direccion")}
        Next
        Dim almacenes As DataRow() = TBAlmacenes.Select("idalmacen='" & CStr(kar.IdAlmacen) & "'")
        For Each r4 As DataRow In almacenes
            almacen = New Almacen_BE With {.Direccion = r4("direccion"), .Almacen = r4("almacen")}
        Next

        Dim movimientos As DataRow() = TBAlmacenMovimiento.Select("idmovimiento='" & CStr(kar.IdMovimiento) & "'")
        For Each r5 As DataRow In movimientos
            movimiento = New Almacen_Movimiento_BE With {.Movimiento_Almacen = r5("movimiento_almacen")}
        Next

        Dim sucursales As DataRow() = TBSucursales.Select("idsucursal='" & CStr(kar.Idsucursal_referencia) & "'")
        For Each r6 As DataRow In sucursales
            sucursalReferencia = New Sucursal_BE With {.sucursal = r6("sucursal")}
        Next

        Dim sucursales2 As DataRow() = TBSucursales.Select("idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'")
        For Each r7 As DataRow In sucursales2
            sucursal = New Sucursal_BE With {.sucursal = r7("sucursal")}
        Next

        Dim transportistas As DataRow() = TBTransportista.Select("codigo_transportista='" & CStr(kar.Codigo_Transportista) & "'")
        For Each r8 As DataRow In transportistas
            transportista = New Transportista_BE With {.Transportista = r8("transportista"),
                                                      .Numero_identidad = r8("numero_identidad"),
                                                      .Placa = r8("placa"), .Vehiculo = r8("vehiculo"),
                                                      .Numero_licencia = r8("numero_licencia"),
                                                      .Conductor = r8("conductor"),
                                                      .Constancia_inscripcion = r8("constancia_inscripcion")}
        Next

        ' Header values are copied onto every detail row, so the report can group by guide while
        ' listing each product.
        For Each r1 As DataRow In TB.Rows
            Dim row_hijo As DataRow
            row_hijo = dsr.Tables(0).NewRow
            row_hijo("idreposicion") = kar.idreposicion
            row_hijo("almacen_origen") = almacen.Almacen
            ' Built from the combo value, which equals numero_serie here since impresion passes
            ' it; series 1 and number 45 give "001-0000045".
            row_hijo("numero_guia") = Format(cboSeries.EditValue, "000") & "-" & numero_documento.ToString("0000000")
            row_hijo("fecha_emision") = kar.Fecha
            row_hijo("destinatario") = kar.Nombre
            ' InStr equal to 1 means the usuario_id setting starts with VENTAS or ECOMMERCE; those
            ' users get the client's address as delivery address, all others get the kardex
            ' delivery address.
            If InStr(ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 Or InStr(ConfigurationManager.AppSettings("usuario_id"), "ECOMMERCE") = 1 Then
                row_hijo("direccion_entrega") = cliente.Direccion
                row_hijo("DireccionCliente") = cliente.Direccion
            Else
                row_hijo("direccion_entrega") = kar.Direccion_entrega
            End If

            row_hijo("direccion_salida") = almacen.Direccion
            row_hijo("fecha_traslado") = kar.Fecha_traslado
            row_hijo("ruc") = cliente.Numero_Identidad
            row_hijo("motivo_traslado") = movimiento.Movimiento_Almacen
            row_hijo("codigo_producto") = r1("codigo_producto")
            row_hijo("descripcion") = RTrim(r1("producto"))
            row_hijo("generico") = r1("generico")
            row_hijo("unidad_medida") = r1("unidad_medida")
            row_hijo("idmovimiento") = kar.IdMovimiento
            row_hijo("proyecto") = ""
            row_hijo("direccion_sucursal") = sucursal.sucursal
            row_hijo("sucursal_destino") = sucursalReferencia.sucursal
            ' A production code of 37 yields "CONSUMO DE PRODUCCION OT 37"; zero or less leaves it
            ' empty.
            row_hijo("obs_ot") = IIf(kar.Codigo_produccion > 0, "CONSUMO DE PRODUCCION OT " & kar.Codigo_produccion, "")
            row_hijo("talla") = r1("talla")
            row_hijo("color") = r1("color")
            row_hijo("codigo_padre") = r1("codigo_padre")
            row_hijo("cantidad") = r1("cantidad")
            row_hijo("glosa") = kar.Glosa
            row_hijo("obs_det") = r1("glosa_detalle")

            ' Val gives 0 for an empty or non-numeric carrier code, and then the carrier columns
            ' stay unset.
            If Val(kar.Codigo_Transportista) <> 0 Then
                row_hijo("transportista") = transportista.Transportista
                row_hijo("ruc_transportista") = transportista.Numero_identidad
                row_hijo("placa_transportista") = transportista.Placa
                row_hijo("vehiculo_transportista") = transportista.Vehiculo
                row_hijo("brevete_transportista") = transportista.Numero_licencia
                row_hijo("conductor_transportista") = transportista.Conductor
                row_hijo("constancia_inscripcion_transportista") = transportista.Constancia_inscripcion
            End If

            dsr.Tables(0).Rows.Add(row_hijo)
        Next

        ' GetTempFileName creates an empty file; it is deleted, and a sibling name with the
        ' "_repx" suffix holds the layout text.
        Dim archivoBase As String = My.Computer.FileSystem.GetTempFileName
        Dim archivoTemporal As String = archivoBase & "_repx"
        System.IO.File.Delete(archivoBase)
        ' The layout text comes from the cached series row matching the selected series; the file
        ' is written only when such a row exists.
        For Each s As DataRow In TBSeries.Select("numero_Serie='" & cboSeries.EditValue & "'")
            System.IO.File.WriteAllText(archivoTemporal, s("archivo"))
        Next
        ' Modes 0 to 2 use the series layout; mode 3 overwrites the file with the first template
        ' returned by Plantilla_BL and binds the pivot grid to the GUIA_REMISION table.
        Select Case kar.Modo_impresion
            Case 0, 1, 2
                r.LoadLayout(archivoTemporal)
                r.SqlConnection1.ConnectionString = Conexion()
                r.DataSource = dsr
            Case 3
                Dim TBReportePlantilla As New DataTable
                TBReportePlantilla = Plantilla_BL.Lista_CB(5008, "S")
                ' With no template, the alert is shown, the temp file is removed and only this
                ' document is skipped; impresion goes on with the next number.
                If IsNothing(TBReportePlantilla) OrElse TBReportePlantilla.Rows.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                    System.IO.File.Delete(archivoTemporal)
                    Return
                End If
                System.IO.File.WriteAllText(archivoTemporal, TBReportePlantilla.Rows(0).Item("archivo"))
                r.LoadLayout(archivoTemporal)
                r.SqlConnection1.ConnectionString = Conexion()
                r.DataSource = dsr
                r.XrPivotGrid1.DataSource = dsr
                r.XrPivotGrid1.DataMember = "GUIA_REMISION"
                r.XrPivotGrid1.BestFit()
        End Select
        ' LoadLayout has already read the file into the report, so it can be removed before
        ' showing or printing.
        System.IO.File.Delete(archivoTemporal)
        If vistaPrevia = "S" Then
            r.ShowPreview()
        ElseIf vistaPrevia = "N" Then
            ' The margins warning is switched off so a batch print isn't stopped by a dialog for
            ' each document.
            r.ShowPrintMarginsWarning = False
            r.Print()
        End If
    End Sub
    ''' <summary>
    ''' The transaction id comes from code, series and number, and 0 means none exists, so that
    ''' number is skipped. Any exception is caught here and shown as an alert, so one bad document
    ''' doesn't stop the range.
    ''' </summary>
    Sub facturas(ByVal numero_serie As Integer, ByVal numero_documento As Integer, ByVal vistaPrevia As String)
        Dim tablaMarcas As New DataTable
        Try
            Dim ds As New DataSet, index As Integer = 0, documento As Documento_Transaccion_BE,
            persona As New Persona_BE, tmoneda As String, monedaEmpresa As New Moneda_BE, p As New Producto_BE, disp = New DataTable
            ' Only the schema of Tables(0) from this DataSet is used; rows are appended below.
            ds = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()
            Dim IdTransaccion As Integer = Documento_Transaccion_BL.Obener_Id_Transaccion(Codigo_documento, numero_serie, numero_documento)
            If IdTransaccion = 0 Then
                Return
            End If
            documento = Documento_Transaccion_BL.Obtener_Cabecera(IdTransaccion)
            TB = Documento_Transaccion_BL.Listar_Todos_Detalles(IdTransaccion)

            For Each DOCTrans As DataRow In TBPersonas.Select("idpersona='" & CStr(documento.IdPersona) & "'")
                persona = New Persona_BE With {.Persona = DOCTrans("persona"),
                                               .Numero_Identidad = DOCTrans("numero_identidad"),
                                               .Direccion = DOCTrans("direccion")}
            Next

            ' tmoneda is the currency's report name appended to the amounts in words; it stays
            ' Nothing when the code isn't found, leaving only the trailing space.
            For Each TmonedaTotal As DataRow In TBMonedas.Select("codigo_moneda='" & documento.Codigo_Moneda & "'")
                tmoneda = TmonedaTotal("moneda_reporte")
            Next
            ' When Idliqconripley is above zero, the details are folded into one row per brand.
            ' Brand A with lines of quantity 2 and 3 and subtotals 10 and 15 becomes one row of
            ' quantity 5 and subtotal 25, with price and total set to 0.
            If documento.Idliqconripley > 0 Then
                tablaMarcas = Marca_BL.Listar_Todos("")
                Dim dt As New DataTable
                dt.Columns.Add("codigo_producto", GetType(String))
                dt.Columns.Add("codigo_unimed", GetType(String))
                dt.Columns.Add("producto", GetType(String))
                dt.Columns.Add("importe_impuesto", GetType(Decimal))
                dt.Columns.Add("descuento", GetType(Decimal))
                dt.Columns.Add("porc_descuento", GetType(Decimal))
                dt.Columns.Add("glosa", GetType(String))
                dt.Columns.Add("unidad_medida", GetType(String))
                dt.Columns.Add("numero_guia", GetType(String))
                dt.Columns.Add("codigo_padre", GetType(String))
                dt.Columns.Add("producto2", GetType(String))
                dt.Columns.Add("codigo_color", GetType(String))
                dt.Columns.Add("talla", GetType(String))
                dt.Columns.Add("cantidad", GetType(Integer))
                dt.Columns.Add("precio_unitario", GetType(Decimal))
                dt.Columns.Add("importe_subtotal_item", GetType(Decimal))
                dt.Columns.Add("importe_total", GetType(Decimal))
                dt.AcceptChanges()
                For Each r1 As DataRow In tablaMarcas.Rows
                    ' The inner loop only checks that the brand has at least one detail line; Exit
                    ' For stops after the first, and the sums come from Compute over all lines of
                    ' that brand.
                    For Each r11 As DataRow In TB.Select("codigo_marca='" & r1("codigo_marca") & "'")
                        Dim row As DataRow
                        row = dt.NewRow
                        row("codigo_producto") = ""
                        row("codigo_unimed") = "01"
                        row("producto") = r1("marca") & " " & documento.Glosa
                        row("cantidad") = TB.Compute("sum(cantidad)", "codigo_marca='" & r1("codigo_marca") & "'")
                        row("importe_subtotal_item") = TB.Compute("sum(importe_subtotal_item)", "codigo_marca='" & r1("codigo_marca") & "'")
                        row("importe_total") = 0
                        row("precio_unitario") = 0
                        dt.Rows.Add(row)
                        Exit For
                    Next
                Next
                dt.AcceptChanges()
                ' The real detail rows are kept in disp and put back in TB once the report is
                ' bound.
                disp = TB.Copy
                TB = dt
            End If
            For Each r1 As DataRow In TB.Rows
                Dim row As DataRow
                row = ds.Tables(0).NewRow
                row("fecha") = documento.Fecha_Documento
                row("cliente") = persona.Persona
                row("cliente_direccion") = persona.Direccion
                row("cliente_ruc") = persona.Numero_Identidad
                row("cantidad") = r1("cantidad")

                row("descripcion") = r1("producto")
                row("codigo_producto") = r1("codigo_producto")
                ' The unit price is stored as text with two decimals, while the amounts are copied
                ' as they are.
                row("pu") = FormatNumber(r1("precio_unitario"), 2)
                row("importe") = r1("importe_total")
                row("importe_subtotal_item") = r1("importe_subtotal_item")
                row("importe_impuesto_item") = r1("importe_impuesto")
                row("importe_total_item") = r1("importe_total")
                row("importe_descuento_item") = r1("descuento")
                row("porc_dscto") = r1("porc_descuento")

                row("total_descuento") = documento.Importe_Descuento
                row("total_inafecto") = documento.Importe_Inafecto
                row("total_afecto") = documento.Importe_SubTotal
                row("total_igv") = documento.Importe_IGV
                row("total") = documento.Importe_Total
                row("porcentaje_percepcion") = documento.porc_percepcion
                row("importe_percepcion") = documento.importe_percepcion
                row("glosa_det") = r1("glosa")

                row("unidad_medida") = r1("unidad_medida")
                ' The total is formatted with group separators and the commas are stripped before
                ' the words conversion, so 1,234.50 becomes "1234.50"; the words are uppercased
                ' and followed by the currency name.
                row("total_letras") = Definiciones.Numeros_Letras(Format(documento.Importe_Total, "n").Replace(",", "")).ToUpper & " " & tmoneda
                row("subtotal_letras") = Definiciones.Numeros_Letras(Format(documento.Importe_SubTotal, "n").Replace(",", "")).ToUpper & " " & tmoneda
                row("nro_documento") = Format(numero_documento, "0000000")
                row("nro_serie") = Format(numero_serie, "000")
                ' "001" maps to "FT" and "003" to "NC"; every other code prints empty.
                row("tipo_documento") = IIf(documento.Codigo_Documento = "001", "FT", IIf(documento.Codigo_Documento = "003", "NC", ""))
                row("porcentaje_igv") = Fix(documento.Porc_Impuesto).ToString & "%"
                ' Currency code "01" prints "S/."; every other code prints "US$".
                row("simbolo_moneda") = If(documento.Codigo_Moneda = "01", "S/.", "US$")
                row("glosa") = documento.Glosa

                row("documento_referencia") = ""

                ' For an origin document, the reference reads prefix, three-digit series and
                ' seven-digit number, e.g. "FT 001-0000045"; only origin codes "003" and "001"
                ' fill it.
                If Not IsDBNull(documento.IdTransaccion_Origen) Or documento.IdTransaccion_Origen > 0 Then
                    Dim doc_ref As Documento_Transaccion_BE = Documento_Transaccion_BL.Obtener_Cabecera_Light(documento.IdTransaccion_Origen)
                    If doc_ref.Codigo_Documento = "003" Then
                        row("documento_referencia") = IIf(doc_ref.Codigo_Documento = "003", "NC ", "ND ") & doc_ref.Numero_Serie.ToString("000") & "-" & doc_ref.Numero_Documento.ToString("0000000")
                    ElseIf doc_ref.Codigo_Documento = "001" Then
                        row("documento_referencia") = IIf(doc_ref.Codigo_Documento = "001", "FT ", IIf(documento.Codigo_Documento = "002", "BV ", "ND ")) & doc_ref.Numero_Serie.ToString("000") & "-" & doc_ref.Numero_Documento.ToString("0000000")
                    End If
                End If
                row("forma_pago") = ""
                ' Stays empty when the payment form code has no match in the cache.
                For Each row_forPag As DataRow In TBFormaPago.Select("codigo_forpag='" & documento.Codigo_ForPag & "'")
                    row("forma_pago") = row_forPag("forma_pago")
                Next

                ' The detail's guide number is kept only when it contains "GR"; DBNull counts as
                ' empty.
                row("numero_guia_detalle") = IIf(InStr(IIf(IsDBNull(r1("numero_guia")), "", r1("numero_guia")), "GR") <> 0, r1("numero_guia"), "")
                row("codigo_padre") = IIf(IsDBNull(r1("codigo_padre")), "", r1("codigo_padre"))
                row("producto2") = IIf(IsDBNull(r1("producto2")), "", r1("producto2"))
                row("codigo_color") = IIf(IsDBNull(r1("codigo_color")), "", r1("codigo_color"))
                row("talla") = IIf(IsDBNull(r1("talla")), "", r1("talla"))

                ' In the folded mode each row looks up its product's brand and writes the brand
                ' name into marca.
                If documento.Idliqconripley > 0 Then
                    p = Producto_BL.Obtener(r1("codigo_producto"))
                    For Each r11 As DataRow In tablaMarcas.Select("codigo_marca='" & p.Codigo_Marca & "'")
                        row("marca") = r11("marca")
                    Next
                End If

                ds.Tables(0).Rows.Add(row)
            Next
            ds.Tables(0).AcceptChanges()
            Dim tablaSeries As New DataTable
            ' The series list is read again from the database, and poss counts rows until
            ' numero_serie equals the selected series, giving the index of its layout.
            tablaSeries = Documento_Serie_BL.Lista_CB(Codigo_documento, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            Dim poss As Integer = 0
            For Each r3 As DataRow In tablaSeries.Rows
                If r3("numero_serie") = cboSeries.EditValue Then
                    Exit For
                End If
                poss += 1
            Next
            ' A null or empty layout shows the alert and skips just this document.
            If IsDBNull(tablaSeries.Rows(poss)("archivo")) OrElse tablaSeries.Rows(poss)("archivo") = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                Return
            End If

            Dim r As New RptDocumentoVenta
            Dim archivoBase As String = My.Computer.FileSystem.GetTempFileName
            Dim archivoTemporal As String = archivoBase & "_repx"
            IO.File.Delete(archivoBase)
            IO.File.WriteAllText(archivoTemporal, tablaSeries.Rows(poss)("archivo"))
            ' The layout is loaded before the temp file is deleted, because LoadLayout reads from
            ' the file.
            r.LoadLayout(archivoTemporal)
            IO.File.Delete(archivoTemporal)
            r.SqlConnection1.ConnectionString = Conexion()
            r.DataSource = ds
            ' The pivot grid gets the same DataSet, bound to its TB_DOCUMENTO_VENTA table.
            r.pgVentas.DataSource = ds
            r.pgVentas.DataMember = "TB_DOCUMENTO_VENTA"
            r.pgVentas.BestFit()

            ' Puts the original details back in TB after the folded rows have been bound to the
            ' report.
            If documento.Idliqconripley > 0 Then
                TB = disp
                TB.AcceptChanges()
                disp = Nothing
            End If

            If vistaPrevia = "S" Then
                r.ShowPreview()
            ElseIf vistaPrevia = "N" Then
                r.ShowPrintMarginsWarning = False
                r.Print()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the whole range straight to the printer.
    ''' </summary>
    Private Sub btnImpresionDirecta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImpresionDirecta.ItemClick
        impresion("N")
    End Sub

    ''' <summary>
    ''' Shows each document of the range in its own preview.
    ''' </summary>
    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        impresion("S")
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub ImpresionMasivaDocumentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Keeps Codigo_documento in step with the combo and reloads that code's series for this
    ''' branch; with no series, the previous data source is left in place.
    ''' </summary>
    Private Sub cboDocumento_Cambiando_Valor() Handles cboDocumento.Cambiando_Valor
        Codigo_documento = cboDocumento.Codigo
        TBSeries = Documento_Serie_BL.Lista_CB(cboDocumento.Codigo, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
        If TBSeries.Rows.Count > 0 Then
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The date editor is enabled only while the filter is on; guiaRemision reads chkFecha to
    ''' decide whether to filter by day.
    ''' </summary>
    Private Sub chkFecha_CheckedChanged(sender As Object, e As EventArgs) Handles chkFecha.CheckedChanged
        If chkFecha.Checked Then
            deFecha.Enabled = True
        Else
            deFecha.Enabled = False
        End If

    End Sub
End Class
