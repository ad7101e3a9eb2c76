' Builds and outputs the printed documents for a quick retail sale, using sale state already held
' by the form (the header entity, the item and payment tables, and the customer fields). The sale
' document and the remission guide each follow the same path. Rows are copied into the first table
' of a DataSet fetched from the business layer, and a stored report layout is written to a temp
' file, loaded and deleted. Each report is then bound to that DataSet and previewed or printed.
' The fiscal ticket path instead writes a sectioned text file into a configured folder, with
' amounts scaled by 1000.
Imports System.IO
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills one flat report row per line item in Tabla, repeating the header, customer and totals
    ''' values on every row so the layout can read them from any row. It then prints through the
    ''' template linked to the document's series.
    ''' </summary>
    Public Sub preImpreso(ByVal id As Integer)
        Try
            Dim D As DataSet
            Dim Fila As DataRow
            D = New DataSet
            Dim NumeroControl As Integer = 0
            Dim BEUM As New Unidad_Medida_BE
            Dim Total_impuesto, descuento As Decimal
            Total_impuesto = 0
            descuento = 0

            ' The returned DataSet supplies the table whose schema is used as the row template;
            ' new rows are appended to its first table.
            D = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()

            For Each fil As DataRow In Tabla.Rows
                Fila = D.Tables(0).NewRow
                Fila("fecha") = BE.Fecha
                Fila("cliente") = Aux_Desc
                Fila("cliente_direccion") = Aux_Direccion
                Fila("cliente_ruc") = BE.Identidad
                Fila("cantidad") = fil.Item("cantidad")
                Fila("descripcion") = fil.Item("producto")

                ' A null unit code gives an empty unit; otherwise the abbreviation is looked up
                ' once per item.
                If IsDBNull(fil.Item("codigo_unimed")) Then
                    Fila("unidad_medida") = ""
                Else
                    BEUM = Unidad_Medida_BL.Obetener(fil.Item("codigo_unimed"))
                    Fila("unidad_medida") = BEUM.Abreviado
                End If

                Fila("codigo_producto") = fil.Item("codigo_producto")
                Fila("pu") = fil.Item("precio_unitario")
                ' A null discount counts as 0, so pu_con_descuento and the percentage columns stay
                ' unset for undiscounted items.
                descuento = IIf(IsDBNull(fil.Item("porc_descuento")) = True, 0, fil.Item("porc_descuento"))
                If descuento > 0 Then
                    Fila("porc_dscto") = Format(descuento, "0.00") & " %"
                    Fila("porc_dscto_negativo") = Format(descuento * -1, "0.00") & " %"
                    ' Example: unit price 100 with a 10% discount gives 100 - 10 = 90.
                    Fila("pu_con_descuento") = fil.Item("precio_unitario") - (fil.Item("precio_unitario") * (descuento / 100))
                Else
                End If
                Fila("importe") = fil.Item("importe_total")

                If descuento > 0 Then
                    ' Example: price 100, quantity 3, discount 10% gives 300 - 30 = "270.00".
                    Fila("importe_subtotal_item") = Format(((fil.Item("precio_unitario") * fil.Item("cantidad")) - ((fil.Item("precio_unitario") * (descuento / 100)) * fil.Item("cantidad"))), "0.00")
                Else
                    Fila("importe_subtotal_item") = Format(((fil.Item("precio_unitario") * fil.Item("cantidad"))), "0.00")
                End If

                ' This is a running sum, so total_igv on each row holds the tax accumulated up to
                ' that row; only the last row carries the full sum.
                Total_impuesto = Total_impuesto + fil.Item("importe_impuesto")
                Fila("nro_documento") = Format(BE.Numero_Documento, "000000")
                Fila("porcentaje_igv") = Fix(BE.Porc_impuesto).ToString & "%"
                ' Only code "01" gives "S/"; any other code gives "US$".
                Fila("simbolo_moneda") = IIf(BE.Codigo_Moneda = "01", "S/", "US$")
                ' For code "02" every total is divided by the tipo_cambio app setting; any code
                ' other than "01" or "02" leaves the total columns unset.
                If BE.Codigo_Moneda = "01" Then
                    Fila("total_inafecto") = BE.Importe_InAfecto
                    Fila("total_afecto") = BE.Importe_SubTotal
                    Fila("total_igv") = Total_impuesto
                    Fila("total") = BE.Importe_Total

                ElseIf BE.Codigo_Moneda = "02" Then
                    Fila("total_inafecto") = Convert.ToDouble(BE.Importe_InAfecto) / ConfigurationManager.AppSettings("tipo_cambio")
                    Fila("total_afecto") = Convert.ToDouble(BE.Importe_SubTotal) / ConfigurationManager.AppSettings("tipo_cambio")
                    Fila("total_igv") = Convert.ToDouble(Total_impuesto) / ConfigurationManager.AppSettings("tipo_cambio")
                    Fila("total") = Convert.ToDouble(BE.Importe_Total) / ConfigurationManager.AppSettings("tipo_cambio")
                End If

                ' Reads the already converted total from the row. It formats the total with "n"
                ' and strips commas before spelling it out, so 1,234.50 becomes "1234.50".
                Fila("total_letras") = Definiciones.Numeros_Letras(Format(Fila("total"), "n").Replace(",", "")) & " " & IIf(BE.Codigo_Moneda = "01", "NUEVOS SOLES", "DOLARES AMERICANOS")

                'verificando si es guia de remisio
                If chkGuiaRemision.EditValue = True Then
                    Dim dt As New DataTable
                    dt = Kardex_BL.traerDetallePorDocVenta(id)
                    If dt.Rows.Count > 0 Then
                        Fila("documento_referencia") = Format(dt.Rows(0).Item("numero_serie"), "000") & "-" & Format(dt.Rows(0).Item("numero_documento"), "000000")
                    Else
                        Fila("documento_referencia") = ""
                    End If
                Else
                    Fila("documento_referencia") = ""
                End If

                D.Tables(0).Rows.Add(Fila)
            Next

            ' Marks the added rows as unchanged before the DataSet is handed to the report.
            D.Tables(0).AcceptChanges()

            Dim rpt As New Reportes.Win.RptDocumentoVenta

            Dim myTempFile As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "_repx"

            Dim serieActiva As New Documento_Serie_BE
            Dim plantillaActiva As New Plantilla_BE

            ' The series must have a template; Idplantilla 0 stops here with a warning, before
            ' anything is printed.
            serieActiva = Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)

            If serieActiva.Idplantilla = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro una plantilla de impresión para este documento.", "", My.Resources.warning)
                Exit Sub
            Else
                plantillaActiva = Plantilla_BL.Obtener(serieActiva.Idplantilla)
            End If
            ' The layout is stored as text, so it goes through a temp file because LoadLayout is
            ' given a path; the file is removed right after loading.
            File.WriteAllText(myTempFile, plantillaActiva.Archivo)
            rpt.LoadLayout(myTempFile)
            File.Delete(myTempFile)
            rpt.SqlConnection1.ConnectionString = General.Conexion

            rpt.DataSource = D

            ' flagPreImpreso chooses an on-screen preview; otherwise the report goes straight to
            ' the printer without the margins prompt.
            If flagPreImpreso = True Then
                rpt.ShowPreview()
            Else
                rpt.ShowPrintMarginsWarning = False
                rpt.Print()
            End If
        Catch ex As Exception
            ' Any failure in building rows, loading the layout or printing ends up in this alert
            ' with the exception message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike preImpreso, this method has no Try, so any exception goes to the caller. It always
    ''' opens a preview.
    ''' </summary>
    Public Sub preImpresoGuia(ByVal ID As Integer)
        Dim rpt As New Reportes.Win.Rpt_Letra_x_Cobrar
        Dim DS As DataSet
        Dim Fila As DataRow
        DS = New DataSet
        Dim NumeroControl As Integer = 0
        Dim linea As Integer = 0

        Dim DTGuia As New DataTable
        ' The same kardex detail used for the sale's guide reference supplies the guide header and
        ' item rows.
        DTGuia = Kardex_BL.traerDetallePorDocVenta(ID)

        DS = Kardex_BL.listaGuiaRemision()

        For Each fil As DataRow In DTGuia.Rows
            Fila = DS.Tables(0).NewRow
            ' The guide number uses seven digits here, so series 1 and number 45 give
            ' "001-0000045".
            Fila("numero_guia") = Format(fil.Item("numero_serie"), "000") & "-" & Format(fil.Item("numero_documento"), "0000000")
            Fila("fecha_emision") = fil.Item("fecha")
            Fila("destinatario") = Aux_Desc
            Fila("direccion_entrega") = Aux_Direccion
            Fila("direccion_salida") = fil.Item("almacen_direccion")
            Fila("ruc") = Aux_Identidad
            Fila("motivo_traslado") = fil.Item("movimiento_almacen")

            Fila("codigo_producto") = fil.Item("codigo_producto")
            Fila("descripcion") = fil.Item("producto")
            Fila("unidad_medida") = fil.Item("unidad_medida")
            Fila("precio_unitario") = fil.Item("precio_venta")

            Fila("cantidad") = fil.Item("cantidad")
            Fila("obs_det") = ""
            Fila("simbolo_moneda") = IIf(BE.Codigo_Moneda = "01", "S/", "US$")

            ' importe_subtotal is filled only for the CyveVik credential; for every other
            ' credential it stays empty.
            Select Case General.CredencialSistema
                Case General.eCredencial.CyveVik
                    Fila("importe_subtotal") = fil.Item("precio_venta") * fil.Item("cantidad")
                Case Else

            End Select

            DS.Tables(0).Rows.Add(Fila)
        Next


        Dim Temp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "_repx"

        ' The layout comes from the "archivo" column of the first row of TBSeries, so that table
        ' must hold at least one row.
        File.WriteAllText(Temp, TBSeries.Rows(0).Item("archivo"))
        rpt.LoadLayout(Temp)
        File.Delete(Temp)
        rpt.SqlConnection1.ConnectionString = General.Conexion

        rpt.DataSource = DS
        rpt.ShowPreview()
    End Sub

    ''' <summary>
    ''' Writes the fiscal ticket as a text file of bracketed sections and &lt;Key&gt;=value lines.
    ''' The order runs header, items, discounts, payments and then the closing footer.
    ''' </summary>
    Public Sub Imprimir_Fiscal(ByVal NroDoc As String)
        Dim sw As StreamWriter = Nothing
        Try
            Dim NumeroControl As Integer = 40
            ' The file name is "D", the characters of NroDoc from index 7 on, and "01.txt". For
            ' "ABCDEFG12345" that is "D1234501.txt". A NroDoc shorter than 7 characters throws,
            ' and the Catch handles it.
            Dim aux_nro_ticket As String = "D" & NroDoc.Substring(7) & "01.txt"

            ' The folder setting is joined by plain concatenation, so it must end with a path
            ' separator. CreateText overwrites a file of the same name.
            sw = File.CreateText(ConfigurationManager.AppSettings("ruta_impresion_fiscal_pos") & aux_nro_ticket)

            ' Escribe encabezados (solo 10 lineas)
            sw.WriteLine("[BOLETA DE VENTA]")
            sw.WriteLine("[Encabezado]")
            sw.WriteLine("<Encabezado_01>=" & ConfigurationManager.AppSettings("nombre_tienda_pos"))
            sw.WriteLine("<Encabezado_02>=")
            sw.WriteLine("<Encabezado_03>=")
            sw.WriteLine("<Encabezado_04>=")
            sw.WriteLine("<Encabezado_05>=")
            sw.WriteLine("<Encabezado_06>=")
            sw.WriteLine("<Encabezado_07>=")
            sw.WriteLine("<Encabezado_08>=")
            sw.WriteLine("<Encabezado_09>=")
            sw.WriteLine("<Encabezado_10>=TICKET  " & NroDoc)
            sw.WriteLine("[Item]")

            ' Escribe los items
            Dim contador As Integer = 0
            Dim precio_uni As Decimal
            For Each filas As DataRow In Tabla.Rows
                ' With "S" the discounted price is rounded to cents first. For 9.99 at 5% that is
                ' 9.4905 → 9.49 → written as 9490. Unrounded, 9490.5 is rounded to even and also
                ' gives 9490.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    precio_uni = Math.Round(filas.Item("precio_unitario") - ((filas.Item("porcentaje_descuento") / 100) * filas.Item("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    precio_uni = filas.Item("precio_unitario") - ((filas.Item("porcentaje_descuento") / 100) * filas.Item("precio_unitario"))
                End If

                ' Items are numbered from 001 in the order of Tabla.
                contador = contador + 1
                sw.WriteLine("TIPOITEM=" & contador.ToString("000"))
                sw.WriteLine("IMPUESTO=0")
                sw.WriteLine("<Descripcionextra1>=" & filas.Item("producto"))
                sw.WriteLine("<Descripcionextra2>=")
                sw.WriteLine("<Descripcionextra3>=")
                sw.WriteLine("<Descripcionextra4>=")
                sw.WriteLine("<Descripcionextra5>=")
                sw.WriteLine("<Descripcion>=" & filas.Item("codigo_producto"))
                sw.WriteLine("<Cantidad>=" & filas.Item("cantidad"))
                ' The price is written with three implied decimals, so 12.50 gives "12500".
                sw.WriteLine("<PrecioUnitario>=" & Math.Round(precio_uni * 1000))
                ' The tax rate is rounded to a whole number and followed by "00", so 18 is written
                ' as "1800".
                sw.WriteLine("<TasadeImpuestos>=" & Math.Round(IGV) & "00")
                ' Each item block ends with a line of 40 spaces.
                sw.WriteLine(StrDup(NumeroControl, " "))
            Next

            ' Escribe descuentos
            sw.WriteLine("[Descuentos]")
            sw.WriteLine("<DetalleDescuento>=")
            sw.WriteLine("<MontoDescuento>=")

            ' Escribe pagos
            sw.WriteLine("[Pagos]")

            ' The payment totals are form fields, so they are reset here to keep earlier tickets
            ' from adding into this one.
            P_Efectivo = 0 : P_NC = 0 : P_Gift = 0 : P_TC = 0 : P_Cheque = 0 : P_Personal = 0 : P_Vale = 0

            If Tabla_FPV.Rows.Count > 0 Then
                For Each fpv As DataRow In Tabla_FPV.Rows
                    ' Each payment row goes into the first bucket it matches. Codes "001" and
                    ' "004" are checked before the flags, so a row with code "001" counts as cash
                    ' whatever its flags say.
                    If fpv.Item("codigo_forma_pagoventa") = "001" Then
                        P_Efectivo = P_Efectivo + fpv.Item("importe_total")
                    ElseIf fpv.Item("codigo_forma_pagoventa") = "004" Then
                        P_NC = P_NC + fpv.Item("importe_total")
                    ElseIf fpv.Item("flag_gift_card") = "S" Then
                        P_Gift = P_Gift + fpv.Item("importe_total")
                    ElseIf fpv.Item("flag_credito") = "S" Then
                        P_TC = P_TC + fpv.Item("importe_total")
                    ElseIf fpv.Item("flag_cheque") = "S" Then
                        P_Cheque = P_Cheque + fpv.Item("importe_total")
                    ElseIf fpv.Item("flag_venta_personal") = "S" Then
                        P_Personal = P_Personal + fpv.Item("importe_total")
                    ElseIf fpv.Item("flag_vale") = "S" Then
                        P_Vale = P_Vale + fpv.Item("importe_total")
                    End If
                Next
            End If

            ' The slots are fixed: 1 cash, 2 cheque, 3 card credit, 4 always empty, 5 gift card. A
            ' slot whose total is zero or less is written with empty values.
            If P_Efectivo > 0 Then
                sw.WriteLine("<Pago_01>=1")
                sw.WriteLine("<MontoPago_01>=" & Math.Round(P_Efectivo * 1000))
            Else
                sw.WriteLine("<Pago_01>=")
                sw.WriteLine("<MontoPago_01>=")
            End If

            If P_Cheque > 0 Then
                sw.WriteLine("<Pago_02>=2")
                sw.WriteLine("<MontoPago_02>=" & Math.Round(P_Cheque * 1000))
            Else
                sw.WriteLine("<Pago_02>=")
                sw.WriteLine("<MontoPago_02>=")
            End If

            If P_TC > 0 Then
                sw.WriteLine("<Pago_03>=3")
                sw.WriteLine("<MontoPago_03>=" & Math.Round(P_TC * 1000))
            Else
                sw.WriteLine("<Pago_03>=")
                sw.WriteLine("<MontoPago_03>=")
            End If

            sw.WriteLine("<Pago_04>=")
            sw.WriteLine("<MontoPago_04>=")

            If P_Gift > 0 Then
                sw.WriteLine("<Pago_05>=5")
                sw.WriteLine("<MontoPago_05>=" & Math.Round(P_Gift * 1000))
            Else
                sw.WriteLine("<Pago_05>=")
                sw.WriteLine("<MontoPago_05>=")
            End If

            ' Mensaje de salida
            sw.WriteLine("[Cerrar Boleta]")
            sw.WriteLine("<Cortapapel>=1")
            sw.WriteLine("<NumerolineaPieboleta_01>=1")
            ' The comment is split on "|" into up to three footer lines, and any pieces past the
            ' third are dropped. An empty comment writes only the first footer line number.
            If BEDocumento.Comentario <> "" Then
                Dim arreglo() As String = BEDocumento.Comentario.Split("|")
                If arreglo.Length >= 3 Then
                    sw.WriteLine("<Descripciondereemplazo_01>=" & arreglo(0))
                    sw.WriteLine("<NumerolineaPieboleta_02>=2")
                    sw.WriteLine("<Descripciondereemplazo_02>=" & arreglo(1))
                    sw.WriteLine("<NumerolineaPieboleta_03>=3")
                    sw.WriteLine("<Descripciondereemplazo_03>= " & arreglo(2))
                ElseIf arreglo.Length = 2 Then
                    sw.WriteLine("<Descripciondereemplazo_01>=" & arreglo(0))
                    sw.WriteLine("<NumerolineaPieboleta_02>=2")
                    sw.WriteLine("<Descripciondereemplazo_02>=" & arreglo(1))
                    sw.WriteLine("<NumerolineaPieboleta_03>=3")
                    sw.WriteLine("<Descripciondereemplazo_03>=")
                ElseIf arreglo.Length = 1 Then
                    sw.WriteLine("<Descripciondereemplazo_01>=" & arreglo(0))
                    sw.WriteLine("<NumerolineaPieboleta_02>=2")
                    sw.WriteLine("<Descripciondereemplazo_02>=")
                    sw.WriteLine("<NumerolineaPieboleta_03>=3")
                    sw.WriteLine("<Descripciondereemplazo_03>=")
                End If
            End If


            '      <Fin>   marca el final del documento
            sw.WriteLine("<Fin>")
            ' Closing flushes the buffered text, so the file holds the full ticket only after this
            ' call.
            sw.Close()

        Catch ex As Exception
            ' On failure the writer is closed, but the partly written file stays in the folder.
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
