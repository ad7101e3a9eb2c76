' Prints or previews the open movement document by filling a report dataset row by row from the
' form's detail table TB and the header entity BE, then loading a report layout that is stored as
' text in the database. Document code 005 goes to a remission-guide report whose layout comes from
' the selected series or, in print mode 3, from the guide template. Every other code asks the user
' through ParteImprimir for a cost or a quantity report, fills per-row amounts, and writes the
' totals onto the last row. Credential checks decide which columns are filled and which template
' is chosen. Each layout passes through a temporary file that is removed once it is loaded, and
' any exception ends in a single support alert.
Imports System.IO
Imports System.Configuration
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports Reportes.Win
Imports Global_BE = TelviZo.BusinessEntities.General
Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Imprimir"
    ''' <summary>
    ''' vista selects the output: "N" opens a preview and "S" sends the report straight to the
    ''' printer; any other value builds the report but shows nothing. The method reads form
    ''' controls, BE, TB, TBSeries, TB_UM and TB_Partida, so the saved document must already be
    ''' loaded on the form.
    ''' </summary>
    Public Sub Imprimir(ByVal vista As String)
        Try
            ' A zero id means the document has not been saved, so nothing is looked up or printed.
            If IdRegistro = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe grabar el documento antes de la impresión.", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                Exit Sub
            End If
            Dim BE_OrdenCabecera As New Compra_Orden_BE
            Dim Cajas As Integer = 0
            Dim Botellas As Integer = 0
            Dim filtro_nuevo_tb_detalle As String = ""
            ' Codigo_Documento picks the report family: 005 builds the remission guide, and every
            ' other code goes to the parte report in Case Else.
            Select Case Codigo_Documento
                Case "005"
                    Dim rpt_GuiaRemision As New RPTGuiaRemision
                    Dim ds_GuiaRemision As New DataSet
                    Dim tb_empresa As New DataTable
                    Dim hs_empresa As New Hashtable
                    Dim bee_Vendedor As New ClienteVendedor_BE
                    Dim dt_obtener_idsucursal As New DataTable
                    Dim be_sucursal As New Sucursal_BE
                    Dim be_moneda As New Moneda_BE
                    Dim bl_moneda As New Moneda_BL
                    dt_obtener_idsucursal = Nothing
                    be_sucursal = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))
                    ' ds_GuiaRemision supplies the empty table whose columns the loop fills; the
                    ' currency and seller lookups run once here and are copied into every row.
                    ds_GuiaRemision = Kardex_BL.listaGuiaRemision()
                    be_moneda = bl_moneda.traerMonedaPorID(cbMoneda.EditValue)
                    bee_Vendedor = ClienteVendedor_BL.Obtener(BE.Idvendedor)

                    ' In print mode 2 the details are reloaded from the saved kardex by record and
                    ' warehouse, and the form's TB field itself is replaced, so later reads of TB
                    ' on this form see the reloaded rows.
                    If BE.Modo_impresion = 2 Then
                        Dim dt_tb As New DataTable
                        dt_tb = Kardex_BL.ListarDetallesPorPadres(IdRegistro, cbAlmacen.EditValue)
                        Me.TB = dt_tb
                    End If

                    ' The filter is an empty string, so Select returns every detail row; each one
                    ' becomes one row of the guide table.
                    For Each drw_detalle As DataRow In TB.Select(filtro_nuevo_tb_detalle)
                        Dim dr_datasource As DataRow = ds_GuiaRemision.Tables(0).NewRow

                        ' The document number is zero-padded to seven digits, so 45 prints as
                        ' 0000045 after the three-digit series and a dash.
                        dr_datasource("numero_guia") = Format(cboSeries.EditValue, "000") & "-" & Numero_Documento.ToString("0000000")
                        dr_datasource("fecha_emision") = deFechaEmision.EditValue
                        dr_datasource("direccion_salida") = cbAlmacen.GetColumnValue("direccion")
                        dr_datasource("codigo_barras") = drw_detalle("codigo_barras")
                        dr_datasource("fecha_traslado") = BE.Fecha_traslado
                        dr_datasource("comprobante") = BE.comprobante
                        dr_datasource("idreposicion") = BE.idreposicion
                        dr_datasource("almacen_origen") = cbAlmacen.Text
                        dr_datasource("ruc") = ""
                        dr_datasource("motivo_traslado") = cbMovimiento.Text
                        dr_datasource("codigo_producto") = drw_detalle("codigo_producto")
                        dr_datasource("descripcion") = RTrim(drw_detalle("producto"))
                        dr_datasource("descripcion2") = RTrim(drw_detalle("producto2"))
                        dr_datasource("generico") = drw_detalle("generico")
                        dr_datasource("unidad_medida") = drw_detalle("unidad_medida")
                        dr_datasource("idmovimiento") = cbMovimiento.EditValue
                        dr_datasource("folio") = txtFolio.EditValue
                        ' Only a positive production code adds the OT consumption note; zero or
                        ' less leaves the note empty.
                        dr_datasource("obs_ot") = IIf(BE.Codigo_produccion > 0, "CONSUMO DE PRODUCCION OT " & BE.Codigo_produccion, "")

                        dr_datasource("talla") = drw_detalle("talla")
                        dr_datasource("color") = drw_detalle("color")
                        dr_datasource("codigo_padre") = drw_detalle("codigo_padre")
                        dr_datasource("cantidad") = drw_detalle("cantidad")
                        dr_datasource("glosa") = txtObs.EditValue

                        ' For Zalsalix the description carries the barcode. When a machine is set
                        ' and found, obs_det shows its code and description; otherwise obs_det
                        ' falls back to glosa_detalle.
                        If CredencialSistema = Global_BE.eCredencial.Zalsalix Then
                            ' A null machine id counts as 0, which takes the branch without a
                            ' machine lookup.
                            Dim id_maquina As Integer = IIf(IsDBNull(drw_detalle("idmaquinaria")), 0, drw_detalle("idmaquinaria"))
                            If Not id_maquina = 0 Then
                                dr_datasource("descripcion") = drw_detalle("producto") & " / " & drw_detalle("codigo_barras")
                                Dim tb_maquinaria As DataTable = ConsumoMaquinaria_BL.traerMaquinariaPorID(drw_detalle("idmaquinaria"))
                                If Not IsNothing(tb_maquinaria) Then
                                    If tb_maquinaria.Rows.Count > 0 Then
                                        dr_datasource("obs_det") = tb_maquinaria.Rows(0).Item("codigo") & " - " & tb_maquinaria.Rows(0).Item("descripcion")
                                    Else
                                        dr_datasource("obs_det") = drw_detalle("glosa_detalle")
                                    End If
                                Else
                                    dr_datasource("obs_det") = drw_detalle("glosa_detalle")
                                End If
                            Else
                                dr_datasource("descripcion") = RTrim(drw_detalle("producto")) & " / " & drw_detalle("codigo_barras")
                                dr_datasource("obs_det") = drw_detalle("glosa_detalle")
                            End If
                        Else
                            dr_datasource("obs_det") = drw_detalle("glosa_detalle")
                        End If

                        ' Only these four credentials get a subtotal: precio_venta, taken as 0
                        ' when null, times cantidad, so 2.5 × 4 gives 10; every other credential
                        ' leaves importe_subtotal unset.
                        Select Case CredencialSistema
                            Case Global_BE.eCredencial.RenvaVo, Global_BE.eCredencial.R_Zentazo, Global_BE.eCredencial.Food_Express, Global_BE.eCredencial.Jesus
                                dr_datasource("importe_subtotal") = IIf(IsDBNull(drw_detalle("precio_venta")), 0, drw_detalle("precio_venta")) * drw_detalle("cantidad")
                            Case Else


                        End Select

                        ' For Olivar the quantity is split into boxes and loose bottles; Cajas and
                        ' Botellas are reset per row because they are declared outside the loop.
                        If CredencialSistema = Global_BE.eCredencial.Olivar Then
                            Cajas = 0
                            Botellas = 0
                            ' Unit code 04 is reported as whole boxes with no bottles; any other
                            ' unit looks up its presentations, and when it has none the cajas and
                            ' botellas columns stay unset.
                            If Not drw_detalle("codigo_unimed") = "04" Then
                                TBPresentaciones = Unidad_Medida_BL.ListaDetalles(drw_detalle("codigo_unimed"))
                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each drw_presentacion As DataRow In TBPresentaciones.Rows
                                        If Not drw_presentacion("flag_predeterminado") = "S" Then
                                            ' Each non-default presentation adds cantidad divided
                                            ' by its factor to Cajas, while Botellas keeps only
                                            ' the remainder from the last such presentation. With
                                            ' cantidad 25 and factor 12, Cajas becomes 2 and
                                            ' Botellas 1.
                                            Cajas += (drw_detalle("cantidad") / drw_presentacion("factor_alm_multiplica_por"))
                                            Botellas = (drw_detalle("cantidad") Mod drw_presentacion("factor_alm_multiplica_por"))
                                        End If
                                    Next
                                    dr_datasource("cajas") = Fix(Cajas)
                                    dr_datasource("botellas") = Botellas
                                End If
                            Else
                                dr_datasource("cajas") = dr_datasource("cantidad")
                                dr_datasource("botellas") = 0
                            End If

                        End If

                        ' Seller name and phone are filled only when the seller lookup returned an
                        ' entity.
                        If Not IsNothing(bee_Vendedor) Then
                            dr_datasource("vendedor") = bee_Vendedor.Vendedor
                            dr_datasource("vendedor_telefono") = bee_Vendedor.Telefono
                        End If

                        dr_datasource("moneda") = be_moneda.Moneda_reporte
                        dr_datasource("simbolo_moneda") = be_moneda.Abreviado

                        ds_GuiaRemision.Tables(0).Rows.Add(dr_datasource)
                    Next

                    ' GetTempFileName creates an empty file; the code uses that name plus _repx as
                    ' the layout path and deletes the created base file so that no empty file is
                    ' left behind.
                    Dim archivo_base As String = My.Computer.FileSystem.GetTempFileName
                    Dim nombrearchivo As String = archivo_base & "_repx"
                    File.Delete(archivo_base)

                    ' Series rows whose numero_Serie matches the chosen series supply the layout
                    ' text, and a match without a stored file stops printing with an alert. With
                    ' several matches the last one written wins; with no match no layout file is
                    ' written here.
                    For Each dr_tbSerie As DataRow In TBSeries.Select("numero_Serie='" & cboSeries.EditValue & "'")
                        If dr_tbSerie("archivo") = Nothing Then
                            AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                            Exit Sub
                        Else
                            File.WriteAllText(nombrearchivo, dr_tbSerie("archivo"))
                        End If
                    Next

                    ' Modes 0 to 2 use the series layout. Mode 3 overwrites the same temp file
                    ' with the default remission-guide template and also binds the pivot grid to
                    ' the GUIA_REMISION table. Any other mode loads no layout and sets no data
                    ' source.
                    Select Case BE.Modo_impresion
                        Case 0, 1, 2
                            rpt_GuiaRemision.LoadLayout(nombrearchivo)
                            rpt_GuiaRemision.SqlConnection1.ConnectionString = General.Conexion
                            rpt_GuiaRemision.DataSource = ds_GuiaRemision
                        Case 3
                            Dim tb_plantilla_guia As New DataTable
                            tb_plantilla_guia = Plantilla_BL.Lista_CB(Global_BE.eTipoReporte.GuiaRemision, "S")

                            If IsNothing(tb_plantilla_guia) OrElse tb_plantilla_guia.Rows.Count = 0 Then
                                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                                Exit Sub
                            Else
                                File.WriteAllText(nombrearchivo, tb_plantilla_guia.Rows(0).Item("archivo"))

                                rpt_GuiaRemision.LoadLayout(nombrearchivo) ' Cargamos el archivo temporal

                                rpt_GuiaRemision.SqlConnection1.ConnectionString = General.Conexion
                                rpt_GuiaRemision.DataSource = ds_GuiaRemision
                                rpt_GuiaRemision.XrPivotGrid1.DataSource = ds_GuiaRemision
                                rpt_GuiaRemision.XrPivotGrid1.DataMember = "GUIA_REMISION"
                            End If


                    End Select
                    ' The layout is already held by the report object, so the temp file can be
                    ' removed before the report is shown.
                    File.Delete(nombrearchivo)

                    If vista = "N" Then
                        Call DevExpress.XtraReports.UI.XtraReportExtensions.ShowPreview(rpt_GuiaRemision)
                    ElseIf vista = "S" Then
                        Call DevExpress.XtraReports.UI.XtraReportExtensions.Print(rpt_GuiaRemision)
                    End If
                ' Every document other than 005 prints as a parte built from all rows of TB.
                Case Else
                    If _IdRegistro > 0 Then

                        Dim FormImprimir As New ParteImprimir
                        FormImprimir.ShowDialog()
                        ' The dialog confirms through Tag = "1", and its Costos flag later chooses
                        ' between the cost and quantity reports; any other Tag prints nothing.
                        If FormImprimir.Tag = "1" Then
                            Dim ds_Reporte As New DataSet
                            Dim dr_report As DataRow = Nothing
                            Dim item As Integer = 0
                            Dim BE_Producto As New Producto_BE
                            Dim BE_Linea As New Familia_Linea_BE
                            Dim TB_BB As New DataTable
                            Dim Costo_Soles As Decimal = 0, Costo_Dolares As Decimal = 0, PU_Soles As Decimal = 0
                            Dim PU_Dolares As Decimal = 0, IGV_Soles As Decimal = 0, IGV_Dolares As Decimal = 0
                            ' Listar_Parte provides the empty report table; one row is added per
                            ' detail row, and the totals go only onto the last of them.
                            ds_Reporte = Rpt_Logistica_BL.Listar_Parte

                            ' Tasa_IGV is called with the emission date's year and month before
                            ' any tax figure is computed; IGV is read only after this call.
                            Tasa_IGV(CDate(Me.deFechaEmision.EditValue).Year, CDate(Me.deFechaEmision.EditValue).Month)
                            For Each drw As DataRow In TB.Rows
                                Dim Doc_Serie, UM As String

                                dr_report = ds_Reporte.Tables(0).NewRow
                                dr_report("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                                dr_report("ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                                dr_report("movimiento") = cbMovimiento.Text
                                dr_report("documento") = Numero_Documento.ToString("000000")
                                Doc_Serie = Format(cboSeries.EditValue, "000")
                                dr_report("serie") = Doc_Serie
                                dr_report("almacen") = cbAlmacen.Text
                                dr_report("fecha") = deFechaEmision.EditValue
                                dr_report("glosa") = txtObs.EditValue
                                dr_report("usuario_referencia") = ""
                                dr_report("codigo_producto") = drw("codigo_producto")
                                dr_report("producto") = drw("producto")

                                ' Each row does its own product and product-line lookups, and the
                                ' line is found from the product's category and line ids.
                                BE_Producto = Producto_BL.Obtener(drw("codigo_producto"))
                                BE_Linea = FamiliaLinea_BL.Obtener(BE_Producto.Idcategoria, BE_Producto.Idlinea, False)
                                dr_report("linea") = BE_Linea.Linea
                                dr_report("codigo_referencia") = BE_Producto.Codigo_Barras

                                ' A machine is looked up only for a non-null, positive
                                ' idmaquinaria, and it is shown as code - description when found.
                                If Not IsDBNull(drw("idmaquinaria")) Then
                                    If drw("idmaquinaria") > 0 Then
                                        TB_BB = ConsumoMaquinaria_BL.traerMaquinariaPorID(IIf(IsDBNull(drw("idmaquinaria")), 0, drw("idmaquinaria")))
                                        If TB_BB.Rows.Count > 0 Then
                                            dr_report("maquinaria") = TB_BB.Rows(0)("codigo") & " - " & TB_BB.Rows(0)("descripcion")
                                        End If
                                    End If
                                End If

                                ' Only the first unit matching the trimmed unit code is used; with
                                ' no match, um stays unset.
                                For Each drwum In TB_UM.Select("codigo_unimed='" & Trim(drw("codigo_unimed")) & "'")
                                    dr_report("um") = (drwum("abreviado"))
                                    Exit For
                                Next
                                dr_report("cantidad") = (drw("cantidad"))
                                If CredencialSistema = Global_BE.eCredencial.Olivar Then
                                    Cajas = 0
                                    Botellas = 0
                                    If Not drw("codigo_unimed") = "04" Then
                                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(drw("codigo_unimed"))
                                        If TBPresentaciones.Rows.Count > 0 Then
                                            For Each drw_presentacion As DataRow In TBPresentaciones.Rows
                                                If Not drw_presentacion("flag_predeterminado") = "S" Then
                                                    Cajas += (drw("cantidad") / drw_presentacion("factor_alm_multiplica_por"))
                                                    Botellas = (drw("cantidad") Mod drw_presentacion("factor_alm_multiplica_por"))
                                                End If
                                            Next
                                            dr_report("cajas") = Fix(Cajas)
                                            dr_report("botellas") = Botellas
                                        End If
                                    Else
                                        dr_report("cajas") = dr_report("cantidad")
                                        dr_report("botellas") = 0
                                    End If

                                End If

                                ' An empty partida table writes an empty string. A non-empty table
                                ' with no matching partida leaves the column unset, and the first
                                ' match shows as partida - name.
                                If Not TB_Partida.Rows.Count = 0 Then
                                    For Each drw_Partida In TB_Partida.Select("partida='" & Trim(drw("partida")) & "'")
                                        dr_report("partida") = drw_Partida("partida") & " - " & drw_Partida("partida_nombre")
                                        Exit For
                                    Next
                                Else
                                    dr_report("partida") = ""
                                End If

                                ' item numbers the rows from 1 in the order of TB.Rows.
                                item += 1
                                dr_report("item") = (item)

                                dr_report("razon_social") = ""
                                dr_report("ruc_auxiliar") = ""

                                dr_report("tipo_cambio") = txtTipoCambio.EditValue
                                dr_report("moneda") = cbMoneda.Text
                                ' The order header is fetched for each row, and orden_compra shows
                                ' blank when the order number is 0. BE_OrdenCabecera keeps the
                                ' last row's order for the discount and Local_Exterior checks
                                ' after the loop.
                                BE_OrdenCabecera = Compra_Orden_BL.Obtener_Cabecera(IIf(drw("idorden") = 0, 0, drw("idorden")))
                                dr_report("orden_compra") = IIf(BE_OrdenCabecera.Numero_Orden = 0, "", BE_OrdenCabecera.Numero_Orden)

                                dr_report("documento_referencia") = Documento_Referencia



                                ' Amounts are filled only when the warehouse exchange rate is
                                ' positive; otherwise the price columns stay unset and the running
                                ' sums stay at 0.
                                If Not BE.Tipo_Cambio_Almacen <= 0 Then
                                    ' Currency 01 treats costo_movimiento and the order's global
                                    ' discount as soles and gets dollars by dividing by the
                                    ' exchange rate, so a cost of 350 at rate 3.5 shows 100
                                    ' dollars.
                                    If cbMoneda.EditValue = "01" Then
                                        Costo_Dolares = BE_OrdenCabecera.Importe_descuento_global / txtTipoCambio.EditValue
                                        Costo_Soles = BE_OrdenCabecera.Importe_descuento_global
                                        dr_report("pu_soles") = drw("precio_unitario")
                                        ' PU_Soles and PU_Dolares are running sums of row totals
                                        ' across all rows, not unit prices. Costo_Soles and
                                        ' Costo_Dolares are overwritten on every row, so the last
                                        ' row's order discount is the one subtracted later.
                                        PU_Soles += drw("costo_movimiento")
                                        dr_report("total_soles") = drw("costo_movimiento")
                                        dr_report("pu_dolares") = drw("precio_unitario") / txtTipoCambio.EditValue
                                        PU_Dolares += (drw("costo_movimiento") / txtTipoCambio.EditValue)
                                        dr_report("total_dolares") = drw("costo_movimiento") / txtTipoCambio.EditValue
                                    Else

                                        ' Any other currency takes the discount as dollars and
                                        ' multiplies it by the rate for soles, uses
                                        ' costo_movimientod directly for dollars, and gets unit
                                        ' prices by dividing each total by cantidad, so 300 over 4
                                        ' gives 75.
                                        Costo_Dolares = BE_OrdenCabecera.Importe_descuento_global
                                        Costo_Soles = BE_OrdenCabecera.Importe_descuento_global * txtTipoCambio.EditValue
                                        dr_report("pu_soles") = drw("costo_movimiento") / drw("cantidad")

                                        PU_Soles += drw("costo_movimiento")
                                        dr_report("total_soles") = drw("costo_movimiento")

                                        dr_report("pu_dolares") = drw("costo_movimientod") / drw("cantidad")
                                        PU_Dolares += drw("costo_movimientod")
                                        dr_report("total_dolares") = drw("costo_movimientod")
                                    End If

                                End If
                                ' Signature captions depend on the document. Codes 007 and 040 get
                                ' the warehouse and reception approvals. Code 008 gets them too,
                                ' except for SOLREBEX and Ralrorex, which name the creating user
                                ' as the one delivering. Other codes leave both captions unset.
                                If Codigo_Documento = "007" Or Codigo_Documento = "040" Then 'Salida Parte 
                                    dr_report("entregado") = "V° B° ALMACEN"
                                    dr_report("recibido") = "V° B° RECEPCIÓN"
                                ElseIf Codigo_Documento = "008" Then 'Devolucion Parte

                                    Select Case CredencialSistema
                                        Case Global_BE.eCredencial.SOLREBEX, Global_BE.eCredencial.Ralrorex
                                            dr_report("entregado") = "RECIBIDO  POR:"
                                            dr_report("recibido") = "ENTREGADO POR ALMACEN: " & BE.Usuario_creador
                                        Case Else
                                            dr_report("entregado") = "V° B° ALMACEN"
                                            dr_report("recibido") = "V° B° RECEPCIÓN"
                                    End Select

                                End If

                                ds_Reporte.Tables(0).Rows.Add(dr_report)

                            Next
                            ' After the loop, dr_report still refers to the last row added, which
                            ' is already in the table, so the header totals land only on that row;
                            ' TB must have at least one row for this.
                            dr_report("importe_descuento_global_dolares") = Costo_Dolares
                            dr_report("importe_descuento_global_soles") = Costo_Soles

                            ' Subtotals are the summed row totals less the last order's global
                            ' discount, so rows totaling 1000 with a 100 discount give 900.
                            PU_Dolares = PU_Dolares - Costo_Dolares
                            PU_Soles = PU_Soles - Costo_Soles

                            Dim IgvDolares2 As Decimal = 0
                            Dim IgvSoles2 As Decimal = 0
                            'Verifica si es Gratuita
                            For Each dr As DataRow In TB.Select("flag_inafecto='S'")
                                ' Rows flagged flag_inafecto accumulate the IGV their cost would
                                ' carry, in soles and dollars, by the same currency rules as the
                                ' row amounts; a currency other than 01 or 02 adds nothing.
                                If cbMoneda.EditValue = "01" Then
                                    IgvSoles2 += dr("costo_movimiento") * (IGV / 100)
                                    IgvDolares2 += (dr("costo_movimiento") / txtTipoCambio.EditValue) * (IGV / 100)

                                ElseIf cbMoneda.EditValue = "02" Then
                                    IgvSoles2 += dr("costo_movimiento") * (IGV / 100)
                                    IgvDolares2 += dr("costo_movimientod") * (IGV / 100)

                                End If
                            Next

                            '---------------- Cálculo IGV -----------------------------------
                            dr_report("importe_subtotal_dolares") = PU_Dolares
                            dr_report("importe_subtotal_soles") = PU_Soles

                            ' Tax is the subtotal times the IGV percent, less the exempt rows'
                            ' share: a 900 subtotal at 18 gives 162, and exempt rows costing 50
                            ' bring it down to 153.
                            dr_report("importe_impuesto_dolares") = PU_Dolares * (IGV / 100)
                            dr_report("importe_impuesto_soles") = PU_Soles * (IGV / 100)

                            dr_report("importe_impuesto_dolares") = dr_report("importe_impuesto_dolares") - IgvDolares2
                            dr_report("importe_impuesto_soles") = dr_report("importe_impuesto_soles") - IgvSoles2
                            ' An order marked E carries no tax: the total equals the subtotal, and
                            ' both tax fields are zeroed, overriding the values just computed.
                            If BE_OrdenCabecera.Local_Exterior = "E" Then
                                dr_report("importe_total_dolares") = PU_Dolares
                                dr_report("importe_total_soles") = PU_Soles

                                dr_report("importe_impuesto_dolares") = 0
                                dr_report("importe_impuesto_soles") = 0
                            Else
                                dr_report("importe_total_dolares") = (PU_Dolares * ((IGV / 100) + 1))
                                dr_report("importe_total_soles") = (PU_Soles * ((IGV / 100) + 1))
                            End If

                            ' This subtraction runs only for a local order. For a local order
                            ' with subtotal 200 and 9 of exempt tax, the total is 236 - 9 = 227,
                            ' which is 200 plus the 27 tax.
                            If Not BE_OrdenCabecera.Local_Exterior = "E" Then
                                dr_report("importe_total_dolares") = dr_report("importe_total_dolares") - IgvDolares2
                                dr_report("importe_total_soles") = dr_report("importe_total_soles") - IgvSoles2
                            End If
                            ' The signature goes on the last row with the totals, and
                            ' AcceptChanges marks every added row as unchanged before the dataset
                            ' is bound.
                            dr_report("firma") = buscarFirma()
                            ds_Reporte.Tables(0).AcceptChanges()
                            Dim TB_Plantilla As New DataTable
                            ' The temp-file handling matches the guide: the base file from
                            ' GetTempFileName is deleted, and only the _repx name is written.
                            Dim archivo_base_Plantilla As String = My.Computer.FileSystem.GetTempFileName
                            Dim nombrearchivo_Plantilla As String = archivo_base_Plantilla & "_repx"
                            File.Delete(archivo_base_Plantilla)
                            ' When the dialog's Costos flag is set, the cost report is built;
                            ' otherwise the quantity report is used.
                            If FormImprimir.Costos = True Then

                                Dim Rpt_Reporte_Costo As New Rpt_Parte_Costo

                                Select Case CredencialSistema
                                    Case Global_BE.eCredencial.Olivar
                                        ' Olivar uses the project cost template for document 040
                                        ' and the general parte template otherwise; other
                                        ' credentials use the large exit template for 007 and the
                                        ' alternate template for every other code.
                                        TB_Plantilla = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "040", Global_BE.ePlantilla.Rpt_ParteProyectoCosto_IMP, Global_BE.ePlantilla.Alm_Parte_ALL), "S")

                                    Case Else


                                        '                                          Documento Salida    Documento Devolucion
                                        TB_Plantilla = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "007", Global_BE.ePlantilla.Alm_Parte_Salida_GRANDE, Global_BE.ePlantilla.ALM_Alternado), "S")


                                End Select


                                ' A missing or empty template list stops with an alert; otherwise
                                ' the archivo text of the first template row becomes the layout.
                                If IsNothing(TB_Plantilla) OrElse TB_Plantilla.Rows.Count = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                                    Exit Sub
                                Else
                                    File.WriteAllText(nombrearchivo_Plantilla, TB_Plantilla.Rows(0).Item("archivo"))
                                    Rpt_Reporte_Costo.LoadLayout(nombrearchivo_Plantilla)
                                    ' The layout file is deleted right after loading, before the
                                    ' connection string and data source are set.
                                    File.Delete(nombrearchivo_Plantilla)
                                    Rpt_Reporte_Costo.SqlConnection1.ConnectionString = General.Conexion
                                    Rpt_Reporte_Costo.DataSource = ds_Reporte

                                    If vista = "N" Then
                                        Call DevExpress.XtraReports.UI.XtraReportExtensions.ShowPreview(Rpt_Reporte_Costo)
                                    ElseIf vista = "S" Then
                                        Call DevExpress.XtraReports.UI.XtraReportExtensions.Print(Rpt_Reporte_Costo)
                                    End If

                                End If
                            Else

                                Dim Rpt_Reporte_Cantidad As New Rpt_Parte_Cantidad


                                Select Case CredencialSistema
                                    Case Global_BE.eCredencial.Olivar
                                        ' Olivar picks the project quantity template for 040 and
                                        ' the general one otherwise; other credentials use the
                                        ' small exit template for 007 and the general one
                                        ' otherwise.
                                        TB_Plantilla = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "040", Global_BE.ePlantilla.Rpt_ParteProyectoCantidad_Imp, Global_BE.ePlantilla.Alm_Parte_ALL), "S")
                                    Case Else

                                        TB_Plantilla = Plantilla_BL.Lista_CB(IIf(BE.Codigo_Documento = "007", Global_BE.ePlantilla.Alm_Parte_Salida_CHICO, Global_BE.ePlantilla.Alm_Parte_ALL), "S")

                                End Select


                                If IsNothing(TB_Plantilla) OrElse TB_Plantilla.Rows.Count = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                                    Exit Sub
                                Else

                                    File.WriteAllText(nombrearchivo_Plantilla, TB_Plantilla.Rows(0).Item("archivo"))
                                    Rpt_Reporte_Cantidad.LoadLayout(nombrearchivo_Plantilla)
                                    File.Delete(nombrearchivo_Plantilla)
                                    Rpt_Reporte_Cantidad.SqlConnection1.ConnectionString = General.Conexion
                                    Rpt_Reporte_Cantidad.DataSource = ds_Reporte


                                    If vista = "N" Then
                                        ' The quantity report opens in the ribbon preview window,
                                        ' while the cost and guide reports use the plain preview.
                                        Call DevExpress.XtraReports.UI.XtraReportExtensions.ShowRibbonPreview(Rpt_Reporte_Cantidad)

                                    ElseIf vista = "S" Then
                                        Call DevExpress.XtraReports.UI.XtraReportExtensions.Print(Rpt_Reporte_Cantidad)
                                    End If

                                End If

                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            ' Any exception from lookups, template loading or row filling ends here with a generic
            ' support message and the exception text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, Global.Mantenimientos.Win.My.Resources.Resources.problema)
        End Try
    End Sub
#End Region


End Class
