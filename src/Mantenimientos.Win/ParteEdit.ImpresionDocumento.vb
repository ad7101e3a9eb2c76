' Turns the record open in this form into a printed or previewed DevExpress report. Imprimir first
' requires a saved record. It then branches on the document code. For "005" it builds one guía row
' per detail row of TB from form controls and business-layer lookups. For any other code, after
' confirmation in ParteImprimir, it builds one parte row per detail row and puts the document
' totals on the last row. In both paths the report layout is stored as text, written to a
' temporary .repx-style file, loaded into the report and deleted, and the report is then bound to
' the filled DataSet. The method reads and sometimes replaces form-level tables such as TB and
' TBPresentaciones, and any exception ends in a single support alert.
Imports TelviZo.BusinessEntities.General
Imports System.IO
Imports System.Configuration
Imports DevExpress.XtraReports.UI

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds and outputs the report for the current record: vista "N" opens a preview and "S"
    ''' sends it straight to the printer. Any other value still builds the report, and on the "005"
    ''' path still runs the module 5008 updates, but shows nothing.
    ''' </summary>
    Sub Imprimir(ByVal vista As String)
        Try

            ' An IdRegistro of zero means the record has not been saved yet, so there are no
            ' detail rows to read. The method warns and leaves before anything is built.
            If IdRegistro = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe grabar el documento antes de la impresión.", "", My.Resources.problema)
                Exit Sub
            End If

            ' Filled per detail row in the parte path from the row's idorden. After the loop it
            ' still holds the last row's order, which decides the Local_Exterior branch for the
            ' totals.
            Dim BEOT As New TelviZo.BusinessEntities.Compra_Orden_BE
            Dim p1 As Integer = 0
            Dim p2 As Integer = 0
            Dim codigo_producto_nuevo As String = ""


            ' Document code "005" produces the guía report bound to ds. Every other code goes
            ' through the parte dialog and dsParte.
            Select Case Codigo_Documento

                Case "005"
                    Dim rpt As New Reportes.Win.RPTGuiaRemision
                    Dim ds As New DataSet
                    Dim Lista As New DataTable
                    Dim precios_productos_lista As New Hashtable
                    Dim BEClienteVendedor As New TelviZo.BusinessEntities.ClienteVendedor_BE
                    Dim representante As New DataTable
                    Dim beSucursal As New TelviZo.BusinessEntities.Sucursal_BE
                    Dim be_moneda As New TelviZo.BusinessEntities.Moneda_BE
                    Dim bl_moneda As New TelviZo.BusinessLogic.Moneda_BL
                    representante = Nothing
                    beSucursal = TelviZo.BusinessLogic.Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))

                    ' Supplies the empty guía schema. Every row built below is added to its first
                    ' table, and the report reads that table.
                    ds = TelviZo.BusinessLogic.Kardex_BL.listaGuiaRemision

                    be_moneda = bl_moneda.traerMonedaPorID(cbMoneda.EditValue)

                    ' Contacts are only loaded for rgTPersona 1; otherwise representante stays
                    ' Nothing and the phone columns below are skipped.
                    If rgTPersona.EditValue = 1 Then
                        representante = TelviZo.BusinessLogic.Persona_BL.Listar_Todos_Contactos(BE.IdPersona, "", "S")
                    End If

                    BEClienteVendedor = TelviZo.BusinessLogic.ClienteVendedor_BL.Obtener(Me.BE.Idvendedor)

                    ' In print mode 2 the detail rows come from ListarDetallesPorPadres for this
                    ' record and warehouse. They are assigned to the form-level TB, so the form
                    ' keeps this replaced table after printing.
                    Select Case BE.Modo_impresion
                        Case 2

                            Dim tb2 As New DataTable
                            tb2 = TelviZo.BusinessLogic.Kardex_BL.ListarDetallesPorPadres(IdRegistro, cbAlmacen.EditValue)
                            TB = tb2


                    End Select



                    ' Each row of TB chosen by this filter becomes one row of the guía table.
                    ' Header values such as number, dates, addresses and currency are repeated on
                    ' every row so the layout can read them from any detail line.
                    For Each item In TB.Select(codigo_producto_nuevo)
                        Dim dr As DataRow = ds.Tables(0).NewRow
                        ' Builds the guía number as series, dash, document number. The document
                        ' number is zero-padded to seven digits, so 45 prints as 0000045.
                        dr("numero_guia") = Format(cboSeries.EditValue, "000") & "-" & Numero_Documento.ToString("0000000")
                        dr("fecha_emision") = deFechaEmision.EditValue
                        dr("destinatario") = busAuxiliar.Tabla.Rows(0)("persona")
                        dr("DireccionCliente") = busAuxiliar.Tabla.Rows(0)("direccion")
                        dr("direccion_entrega") = txtDireccionEntrega.EditValue
                        dr("direccion_salida") = cbAlmacen.GetColumnValue("direccion")
                        dr("codigo_barras") = item("codigo_barras")
                        dr("fecha_traslado") = BE.Fecha_traslado
                        dr("comprobante") = BE.comprobante
                        dr("idreposicion") = BE.idreposicion
                        dr("almacen_origen") = cbAlmacen.Text

                        ' The identity number of the auxiliary party is only printed when its code
                        ' evaluates to a positive number; otherwise the column gets an empty
                        ' string.
                        If Val(busAuxiliar.Codigo) > 0 Then
                            dr("ruc") = busAuxiliar.Tabla.Rows(0)("numero_identidad")
                        Else
                            dr("ruc") = ""
                        End If

                        dr("motivo_traslado") = cbMovimiento.Text
                        dr("codigo_producto") = item("codigo_producto")
                        dr("descripcion") = RTrim(item("producto"))
                        dr("descripcion2") = RTrim(item("producto2"))
                        dr("generico") = item("generico")
                        dr("unidad_medida") = item("unidad_medida")
                        dr("idmovimiento") = cbMovimiento.EditValue
                        dr("proyecto") = IIf(Val(cboObra.Codigo) = 0, "", cboObra.Descripcion)
                        dr("folio") = txtFolio.EditValue
                        ' The branch address is taken only when a branch code is set and is not
                        ' "0". A DBNull address is printed as an empty string.
                        If cboSucursal.Codigo <> Nothing AndAlso cboSucursal.Codigo <> "0" Then
                            dr("direccion_sucursal") = IIf(IsDBNull(cboSucursal.Tabla.Rows(0)("direccion_sucursal")), "", cboSucursal.Tabla.Rows(0)("direccion_sucursal"))
                        Else
                            dr("direccion_sucursal") = ""
                        End If
                        dr("sucursal_destino") = cboSucursal.Descripcion
                        ' Rows linked to a production code above zero get a fixed consumption note
                        ' with that code appended; all others get an empty note.
                        dr("obs_ot") = IIf(BE.Codigo_produccion > 0, "CONSUMO DE PRODUCCION OT " & CStr(BE.Codigo_produccion), "")
                        dr("talla") = item("talla")
                        dr("color") = item("color")
                        dr("codigo_padre") = item("codigo_padre")
                        ' With rgTPersona 1 the unit price comes from the client's price list.
                        ' idlista is read from the same auxiliary row for every item, so either
                        ' each row is looked up or none is. With no lookup the Hashtable stays
                        ' empty and precio_unitario is left unset. For other person types the
                        ' price is forced to 0.
                        If rgTPersona.EditValue = 1 Then
                            If busAuxiliar.Tabla.Rows(0)("idlista") > 0 Then
                                precios_productos_lista = TelviZo.BusinessLogic.ListaPrecio_BL.traerPrecioPorProducto(busAuxiliar.Tabla.Rows(0)("idlista"), busAuxiliar.Tabla.Rows(0)("idprecio"), item("codigo_producto"))
                            End If
                            If precios_productos_lista.Count > 0 Then
                                dr("precio_unitario") = precios_productos_lista("precio")
                            End If
                        Else
                            dr("precio_unitario") = 0
                        End If

                        dr("cantidad") = item("cantidad")
                        dr("glosa") = txtObs.EditValue

                        ' Credential 130 appends the barcode to the description. When the row has
                        ' machinery, the machinery code and description go into obs_det, falling
                        ' back to the row's glosa_detalle if the lookup returns nothing or no
                        ' rows. Every other credential just copies glosa_detalle.
                        Select Case TelviZo.BusinessEntities.General.CredencialSistema
                            Case 130
                                Dim idmaquinaria As Integer
                                idmaquinaria = IIf(IsDBNull(item("idmaquinaria")), 0, item("idmaquinaria"))
                                If idmaquinaria <> 0 Then

                                    dr("descripcion") = item("producto") & " / " & item("codigo_barras")
                                    Lista = TelviZo.BusinessLogic.ConsumoMaquinaria_BL.traerMaquinariaPorID(item("idmaquinaria"))
                                    If Not IsNothing(Lista) Then
                                        If Lista.Rows.Count > 0 Then
                                            dr("obs_det") = Lista.Rows(0)("codigo") & " - " & Lista.Rows(0)("descripcion")
                                        Else
                                            dr("obs_det") = item("glosa_detalle")
                                        End If
                                    Else
                                        dr("obs_det") = item("glosa_detalle")
                                    End If

                                Else
                                    dr("descripcion") = RTrim(item("producto")) & " / " & item("codigo_barras")
                                    dr("obs_det") = item("glosa_detalle")
                                End If
                            Case Else
                                dr("obs_det") = item("glosa_detalle")
                        End Select

                        ' For these four credentials the line subtotal is sale price times
                        ' quantity, with a DBNull price counted as 0.
                        Select Case TelviZo.BusinessEntities.General.CredencialSistema
                            Case 131, 136, 138, 144
                                dr("importe_subtotal") = IIf(IsDBNull(item("precio_venta")), 0, item("precio_venta")) * item("cantidad")
                        End Select
                        ' Credential 111 splits the quantity into cajas and botellas using each
                        ' non-default presentation factor. For example, quantity 25 with factor 12
                        ' gives cajas 2 and botellas 1. cajas adds up across presentations, but
                        ' botellas keeps only the remainder from the last one processed. Unit code
                        ' "04" skips the lookup and prints the whole quantity as cajas with 0
                        ' botellas.
                        If TelviZo.BusinessEntities.General.CredencialSistema = 111 Then
                            p1 = 0
                            p2 = 0
                            If item("codigo_unimed") <> "04" Then
                                TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(item("codigo_unimed"))
                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each row As DataRow In TBPresentaciones.Rows
                                        If row("flag_predeterminado") <> "S" Then
                                            p1 = p1 + Fix(item("cantidad") / row("factor_alm_multiplica_por"))
                                            p2 = item("cantidad") Mod row("factor_alm_multiplica_por")
                                        End If
                                    Next
                                    dr("cajas") = Fix(p1)
                                    dr("botellas") = p2
                                End If
                            Else
                                dr("cajas") = dr("cantidad")
                                dr("botellas") = 0
                            End If

                        End If

                        ' Carrier columns are filled only when a carrier code is chosen and its
                        ' lookup table is loaded. All of them come from the first row of that
                        ' table.
                        If Val(busTransportista.Codigo) <> 0 Then
                            If Not IsNothing(busTransportista.Tabla) Then
                                dr("transportista") = busTransportista.Tabla.Rows(0)("transportista")
                                dr("ruc_transportista") = busTransportista.Tabla.Rows(0)("numero_identidad")
                                dr("placa_transportista") = busTransportista.Tabla.Rows(0)("placa")
                                dr("vehiculo_transportista") = busTransportista.Tabla.Rows(0)("vehiculo")
                                dr("brevete_transportista") = busTransportista.Tabla.Rows(0)("numero_licencia")
                                dr("conductor_transportista") = busTransportista.Tabla.Rows(0)("conductor")
                                dr("constancia_inscripcion_transportista") = busTransportista.Tabla.Rows(0)("constancia_inscripcion")
                            End If
                        End If

                        ' Seller name and phone are taken from the ClienteVendedor loaded once
                        ' before the loop, and are skipped when that lookup returned Nothing.
                        If Not IsNothing(BEClienteVendedor) Then
                            dr("vendedor") = BEClienteVendedor.Vendedor
                            dr("vendedor_telefono") = BEClienteVendedor.Telefono
                        End If

                        ' Client phones come from the first contact only, with DBNull values
                        ' printed as empty strings.
                        If rgTPersona.EditValue = 1 Then

                            If Not IsNothing(representante) Then
                                If representante.Rows.Count > 0 Then
                                    dr("cliente_telefono_fijo") = IIf(IsDBNull(representante.Rows(0)("telefono")), "", representante.Rows(0)("telefono"))
                                    dr("cliente_telefono_movil") = IIf(IsDBNull(representante.Rows(0)("celular")), "", representante.Rows(0)("celular"))
                                End If
                            End If
                        End If

                        ' Currency name and symbol come from the Moneda entity loaded once for the
                        ' currency selected in cbMoneda.
                        dr("moneda") = be_moneda.Moneda_reporte
                        dr("simbolo_moneda") = be_moneda.Abreviado


                        ds.Tables(0).Rows.Add(dr)
                    Next
                    'Fin For

                    Dim doc_temp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & "_repx")

                    ' The layout text is taken from the series rows matching the selected series.
                    ' Each match overwrites the temp file, so the last one wins. An empty archivo
                    ' aborts with an alert after removing any temp file already written.
                    For Each rowplantilla In TBSeries.Select("numero_Serie='" & cboSeries.EditValue & "'")
                        If IsDBNull(rowplantilla("archivo")) OrElse rowplantilla("archivo") = Nothing Then
                            AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                            File.Delete(doc_temp)
                            Exit Sub
                        End If
                        File.WriteAllText(doc_temp, rowplantilla("archivo"))
                    Next

                    ' Modes 0, 1 and 2 use the series template just written. Mode 3 replaces it
                    ' with the template from list 5008 and also binds the pivot grid to the
                    ' GUIA_REMISION member of ds. Any other mode loads no layout and binds no
                    ' data.
                    Select Case BE.Modo_impresion
                        Case 0, 1, 2
                            rpt.LoadLayout(doc_temp)
                            rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion()
                            rpt.DataSource = ds
                        Case 3


                            Dim plantilla As New DataTable
                            plantilla = TelviZo.BusinessLogic.Plantilla_BL.Lista_CB(5008, "S")
                            If IsNothing(plantilla) OrElse plantilla.Rows.Count = 0 Then
                                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                                File.Delete(doc_temp)
                                Exit Sub
                            End If
                            File.WriteAllText(doc_temp, plantilla.Rows(0)("archivo"))
                            rpt.LoadLayout(doc_temp)
                            rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion()
                            rpt.DataSource = ds
                            rpt.XrPivotGrid1.DataSource = ds
                            rpt.XrPivotGrid1.DataMember = "GUIA_REMISION"
                    End Select
                    ' The layout has already been loaded into the report, so the temp file is no
                    ' longer needed before preview or print.
                    File.Delete(doc_temp)


                    If vista = "N" Then
                        rpt.ShowPreview()
                    ElseIf vista = "S" Then
                        rpt.Print()
                    End If

                    ' Only in module 5008, and only after the report has been previewed or
                    ' printed, the record is flagged as printed externally and the current folio
                    ' value is stored for it.
                    If Idmodulo = 5008 Then

                        Dim rpta As Boolean = False
                        Dim rpta2 As Boolean = False

                        rpta = TelviZo.BusinessLogic.Kardex_BL.Actualiza_Imprimir_Externo(IdRegistro)

                        rpta2 = TelviZo.BusinessLogic.Kardex_BL.Actualiza_Folio_Externo(IdRegistro, txtFolio.EditValue)

                    End If



                Case Else
                    ' Only a saved record goes on. The ParteImprimir dialog is modal, and building
                    ' continues only when it sets its Tag to "1"; its Costos flag later picks the
                    ' cost or the quantity report.
                    If _IdRegistro > 0 Then
                        Dim ok As New ParteImprimir
                        ok.ShowDialog()
                        If ok.Tag = "1" Then
                            Dim dsParte As New DataSet
                            Dim dr3 As DataRow = Nothing
                            Dim ig As Integer = 0
                            Dim beProducto As New TelviZo.BusinessEntities.Producto_BE
                            Dim fl As New TelviZo.BusinessEntities.Familia_Linea_BE
                            Dim tbMaquinaria As New DataTable
                            Dim total1 As Decimal
                            Dim total2 As Decimal
                            Dim total3 As Decimal
                            Dim total4 As Decimal
                            Dim subtotal1 As Decimal
                            Dim subtotal2 As Decimal
                            Dim subtotal3 As Decimal
                            Dim subtotal4 As Decimal

                            ' dsParte supplies the parte schema. total3 and total4 build up cost
                            ' in the two currency columns, and total1 and subtotal1 hold the
                            ' order's global discount.
                            dsParte = TelviZo.BusinessLogic.Rpt_Logistica_BL.Listar_Parte()
                            ' Called with the year and month of the emission date before the loop,
                            ' ahead of the totals further down that read IGV.
                            Tasa_IGV(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month)
                            ' Each detail row of TB becomes one parte row. The header fields are
                            ' repeated on every row, and dr3 is left pointing at the last row
                            ' added so the totals can be written to it afterwards.
                            For Each dr As DataRow In TB.Rows

                                dr3 = dsParte.Tables(0).NewRow
                                dr3("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                dr3("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                                dr3("movimiento") = cbMovimiento.Text
                                ' The parte prints the document number padded to six digits, while
                                ' the guía above pads it to seven.
                                dr3("documento") = Numero_Documento.ToString("000000")
                                Dim lg As String = Format(cboSeries.EditValue, "000")
                                dr3("serie") = lg
                                dr3("almacen") = cbAlmacen.Text
                                dr3("fecha") = deFechaEmision.EditValue
                                dr3("glosa") = txtObs.EditValue
                                If Not IsNothing(cboUsuarioReferencia.Tabla) Then
                                    dr3("usuario_referencia") = cboUsuarioReferencia.Tabla.Rows(0)("persona")
                                Else
                                    dr3("usuario_referencia") = ""
                                End If
                                dr3("codigo_producto") = dr("codigo_producto")
                                dr3("producto") = dr("producto")

                                ' The product is loaded for each row to get its family line name
                                ' and barcode, which fill linea and codigo_referencia.
                                beProducto = TelviZo.BusinessLogic.Producto_BL.Obtener(dr("codigo_producto"))
                                fl = TelviZo.BusinessLogic.FamiliaLinea_BL.Obtener(beProducto.Idcategoria, beProducto.Idlinea, False)

                                dr3("linea") = fl.Linea
                                dr3("codigo_referencia") = beProducto.Codigo_Barras

                                ' Machinery text is added only when idmaquinaria is present and
                                ' positive and the lookup returns at least one row; otherwise the
                                ' column stays unset.
                                If Not IsDBNull(dr("idmaquinaria")) Then
                                    If dr("idmaquinaria") > 0 Then
                                        tbMaquinaria = TelviZo.BusinessLogic.ConsumoMaquinaria_BL.traerMaquinariaPorID(IIf(IsDBNull(dr("idmaquinaria")), 0, dr("idmaquinaria")))
                                        If tbMaquinaria.Rows.Count > 0 Then
                                            dr3("maquinaria") = tbMaquinaria.Rows(0)("codigo") & " - " & tbMaquinaria.Rows(0)("descripcion")
                                        End If
                                    End If
                                End If

                                ' Only the first unit-of-measure match gives the abbreviation,
                                ' because of the Exit For. With no match um stays unset.
                                Dim rows() As DataRow = TB_UM.Select("codigo_unimed='" & Trim(dr("codigo_unimed")) & "'")
                                For Each row In rows
                                    dr3("um") = row("abreviado")
                                    Exit For
                                Next

                                dr3("cantidad") = dr("cantidad")

                                ' Same cajas/botellas split as in the guía path. With quantity 25
                                ' and factor 12 it gives 2 and 1, and unit "04" prints all as
                                ' cajas.
                                If TelviZo.BusinessEntities.General.CredencialSistema = 111 Then
                                    p1 = 0
                                    p2 = 0
                                    If dr("codigo_unimed") <> "04" Then
                                        TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(dr("codigo_unimed"))
                                        If TBPresentaciones.Rows.Count > 0 Then
                                            For Each row As DataRow In TBPresentaciones.Rows
                                                If row("flag_predeterminado") <> "S" Then
                                                    p1 = p1 + Fix(dr("cantidad") / row("factor_alm_multiplica_por"))
                                                    p2 = dr("cantidad") Mod row("factor_alm_multiplica_por")
                                                End If
                                            Next
                                            dr3("cajas") = Fix(p1)
                                            dr3("botellas") = p2
                                        End If
                                    Else
                                        dr3("cajas") = dr3("cantidad")
                                        dr3("botellas") = 0
                                    End If

                                End If

                                ' When partidas are loaded, the first partida matching the row is
                                ' printed as code and name. With no match the column stays unset,
                                ' and with an empty table it is blank.
                                If TB_Partida.Rows.Count > 0 Then
                                    Dim ggrow As DataRow() = TB_Partida.Select("partida='" & Trim(dr("partida")) & "'")
                                    For Each row In ggrow
                                        dr3("partida") = row("partida") & " - " & row("partida_nombre")
                                        Exit For
                                    Next
                                Else
                                    dr3("partida") = ""
                                End If

                                ' Items are numbered 1, 2, 3… in the order TB returns its rows.
                                ig = ig + 1
                                dr3("item") = ig

                                If Val(busAuxiliar.Codigo) > 0 Then
                                    dr3("razon_social") = busAuxiliar.Tabla.Rows(0)("persona")
                                    dr3("ruc_auxiliar") = busAuxiliar.Tabla.Rows(0)("numero_identidad")
                                Else
                                    dr3("razon_social") = ""
                                    dr3("ruc_auxiliar") = ""
                                End If

                                dr3("tipo_cambio") = txtTipoCambio.EditValue
                                dr3("moneda") = cbMoneda.Text

                                ' Reads the purchase order header for the row's idorden. An order
                                ' number of 0 prints as an empty string.
                                BEOT = TelviZo.BusinessLogic.Compra_Orden_BL.Obtener_Cabecera(IIf(dr("idorden") = 0, 0, dr("idorden")))
                                dr3("orden_compra") = IIf(BEOT.Numero_Orden = 0, "", BEOT.Numero_Orden)
                                ' Prints the invoice type abbreviation followed by the number, or
                                ' by series-number when a series is entered. For example, series
                                ' F001 with number 123 shows the abbreviation then "F001-123".
                                If busDocumentoFactura.Codigo <> Nothing Then
                                    dr3("documento_factura") = busDocumentoFactura.Tabla.Rows(0)("abreviado") & " " & IIf(txtSerieDocumentoFactura.EditValue = "", txtNumeroDocumentoFactura.Text, txtSerieDocumentoFactura.Text & "-" & txtNumeroDocumentoFactura.Text)
                                End If

                                dr3("documento_referencia") = Documento_Referencia


                                ' Prices and costs are filled, and the totals grow, only when the
                                ' record's warehouse exchange rate is positive. For currency "01"
                                ' the dollar columns divide the stored cost by the rate, so cost
                                ' 370 at rate 3.7 gives 100. For other currencies the row's own
                                ' costo_movimientod is used. total1 and subtotal1 are assigned
                                ' rather than added, so they end as the last row's order discount.
                                If BE.Tipo_Cambio_Almacen > 0 Then
                                    If cbMoneda.EditValue = "01" Then
                                        total1 = BEOT.Importe_descuento_global / txtTipoCambio.EditValue
                                        subtotal1 = BEOT.Importe_descuento_global
                                        dr3("pu_soles") = dr("precio_unitario")
                                        total3 = total3 + dr("costo_movimiento")
                                        dr3("total_soles") = dr("costo_movimiento")
                                        dr3("pu_dolares") = dr("precio_unitario") / txtTipoCambio.EditValue
                                        total4 = total4 + (dr("costo_movimiento") / txtTipoCambio.EditValue)
                                        dr3("total_dolares") = dr("costo_movimiento") / txtTipoCambio.EditValue

                                    Else
                                        total1 = BEOT.Importe_descuento_global
                                        subtotal1 = BEOT.Importe_descuento_global * txtTipoCambio.EditValue
                                        dr3("pu_soles") = dr("costo_movimiento") / dr("cantidad")
                                        total3 = total3 + dr("costo_movimiento")
                                        dr3("total_soles") = dr("costo_movimiento")
                                        dr3("pu_dolares") = dr("costo_movimientod") / dr("cantidad")
                                        total4 = total4 + dr("costo_movimientod")
                                        dr3("total_dolares") = dr("costo_movimientod")
                                    End If
                                End If

                                ' Signature captions depend on document code and credential. For
                                ' "007" and "040", credentials 15 and 140 name the auxiliary party
                                ' and the creating user. "008" swaps the roles into received-by
                                ' and delivered-by-warehouse.
                                If Codigo_Documento = "007" Or Codigo_Documento = "040" Then
                                    Select Case TelviZo.BusinessEntities.General.CredencialSistema

                                        Case 15

                                            dr3("entregado") = "ENTREGADO POR: " & vbCrLf & busAuxiliar.Tabla.Rows(0)("persona")
                                            dr3("recibido") = "RECIBIDO POR ALMACEN: " & BE.Usuario_creador

                                        Case 140

                                            dr3("entregado") = "ENTREGADO POR: " & vbCrLf & busAuxiliar.Tabla.Rows(0)("persona")
                                            dr3("recibido") = "RECIBIDO POR ALMACEN: " & BE.Usuario_creador

                                        Case Else
                                            dr3("entregado") = "V° B° ALMACEN"
                                            dr3("recibido") = "V° B° RECEPCIÓN"

                                    End Select

                                ElseIf Codigo_Documento = "008" Then

                                    Select Case TelviZo.BusinessEntities.General.CredencialSistema

                                        Case 15, 140

                                            dr3("entregado") = "RECIBIDO  POR:"
                                            dr3("recibido") = "ENTREGADO POR ALMACEN: " & BE.Usuario_creador

                                        Case Else
                                            dr3("entregado") = "V° B° ALMACEN"
                                            dr3("recibido") = "V° B° RECEPCIÓN"

                                    End Select

                                End If

                                dsParte.Tables(0).Rows.Add(dr3)
                            Next
                            ' The discount and all totals are written only to the last row added.
                            ' If TB has no rows, dr3 is still Nothing and this line raises, which
                            ' the Catch turns into the support alert.
                            dr3("importe_descuento_global_dolares") = total1
                            dr3("importe_descuento_global_soles") = subtotal1
                            ' The global discount is taken off the subtotals before tax is
                            ' computed, so tax applies to the discounted amount.
                            total4 = total4 - total1
                            total3 = total3 - subtotal1
                            Dim subtotal5 As Decimal = 0
                            Dim total5 As Decimal = 0


                            ' For every exempt row (flag_inafecto 'S') the tax that the full-rate
                            ' formula would charge is collected. For example, cost 100 with IGV 18
                            ' adds 18, in soles and dollars, to the amount taken off tax and
                            ' total.
                            For Each le As DataRow In TB.Select("flag_inafecto='S'")
                                If cbMoneda.EditValue = "01" Then
                                    subtotal5 = subtotal5 + (le("costo_movimiento") * (IGV / 100))
                                    total5 = total5 + ((le("costo_movimiento") / txtTipoCambio.EditValue) * (IGV / 100))
                                ElseIf cbMoneda.EditValue = "02" Then
                                    subtotal5 = subtotal5 + (le("costo_movimiento") * (IGV / 100))
                                    total5 = total5 + (le("costo_movimientod") * (IGV / 100))
                                End If
                            Next

                            dr3("importe_subtotal_dolares") = total4
                            dr3("importe_subtotal_soles") = total3

                            ' Tax is first computed on the whole subtotal and then reduced by the
                            ' exempt share. A subtotal of 1000 with 100 of exempt cost gives 180 −
                            ' 18 = 162.
                            dr3("importe_impuesto_dolares") = total4 * (IGV / 100)
                            dr3("importe_impuesto_soles") = total3 * (IGV / 100)

                            dr3("importe_impuesto_dolares") = dr3("importe_impuesto_dolares") - total5
                            dr3("importe_impuesto_soles") = dr3("importe_impuesto_soles") - subtotal5


                            ' An "E" order zeroes the tax and keeps the totals at subtotal level.
                            ' Otherwise total = subtotal × (1 + IGV/100): 1000 with IGV 18 gives
                            ' 1180. The tax-exempt share is taken off only in the second case.
                            If BEOT.Local_Exterior = "E" Then
                                dr3("importe_total_dolares") = total4
                                dr3("importe_total_soles") = total3
                                dr3("importe_impuesto_dolares") = 0
                                dr3("importe_impuesto_soles") = 0
                                total5 = 0
                                subtotal5 = 0

                            Else
                                dr3("importe_total_dolares") = total4 * ((IGV / 100) + 1)
                                dr3("importe_total_soles") = total3 * ((IGV / 100) + 1)
                            End If

                            ' Continuing that example, the total becomes 1180 − 18 = 1162, which
                            ' equals subtotal plus adjusted tax.
                            dr3("importe_total_dolares") = dr3("importe_total_dolares") - total5
                            dr3("importe_total_soles") = dr3("importe_total_soles") - subtotal5

                            ' The signature is placed on the last row only, and AcceptChanges then
                            ' commits every added row.
                            dr3("firma") = buscarFirma()
                            dsParte.Tables(0).AcceptChanges()


                            Dim tbm As New DataTable
                            Dim doc_temp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & "_repx")
                            ' The Costos choice decides between the cost report and the quantity
                            ' report. The template list depends on credential 111 versus any other
                            ' credential and on the document code.
                            If ok.Costos = True Then
                                Dim rom As New Reportes.Win.Rpt_Parte_Costo
                                Select Case TelviZo.BusinessEntities.General.CredencialSistema
                                    Case 111
                                        tbm = TelviZo.BusinessLogic.Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "040", ePlantilla.Parte_LogisticaCosto, ePlantilla.Logistica), "S")
                                    Case Else
                                        tbm = TelviZo.BusinessLogic.Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "007", ePlantilla.ParteCosto, ePlantilla.LogisticaCosto), "S")
                                End Select

                                ' Without a template the method warns and returns before any
                                ' layout is loaded, so nothing is previewed or printed.
                                If IsNothing(tbm) OrElse tbm.Rows.Count = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                                    Exit Sub
                                End If

                                ' The layout text goes through a temp file because LoadLayout
                                ' reads from a path. The file is deleted as soon as the layout is
                                ' in memory.
                                File.WriteAllText(doc_temp, tbm.Rows(0)("archivo"))
                                rom.LoadLayout(doc_temp)
                                File.Delete(doc_temp)
                                rom.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion()
                                rom.DataSource = dsParte
                                ' "N" previews and "S" prints, the same convention as the guía
                                ' path.
                                If vista = "N" Then
                                    rom.ShowPreview()
                                ElseIf vista = "S" Then
                                    rom.Print()
                                End If

                            Else
                                ' The quantity report follows the same template, temp-file and
                                ' binding steps as the cost report.
                                Dim rom As New Reportes.Win.Rpt_Parte_Cantidad
                                Select Case TelviZo.BusinessEntities.General.CredencialSistema
                                    Case 111
                                        tbm = TelviZo.BusinessLogic.Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "040", ePlantilla.Parte_Logistica, ePlantilla.Logistica), "S")
                                    Case Else
                                        tbm = TelviZo.BusinessLogic.Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "007", ePlantilla.Parte, ePlantilla.Logistica), "S")
                                End Select

                                If IsNothing(tbm) OrElse tbm.Rows.Count = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                                    Exit Sub
                                End If

                                File.WriteAllText(doc_temp, tbm.Rows(0)("archivo"))

                                rom.LoadLayout(doc_temp)
                                File.Delete(doc_temp)
                                rom.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion()
                                rom.DataSource = dsParte
                                If vista = "N" Then
                                    ' Unlike the other previews, this one opens in the
                                    ' ribbon-style preview window.
                                    rom.ShowRibbonPreview()
                                ElseIf vista = "S" Then
                                    rom.Print()
                                End If

                            End If



                        End If

                    End If

            End Select

        Catch ex As Exception
            ' Any failure while building or printing ends here. The user sees a support message
            ' with the exception text, and nothing is rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub


End Class
