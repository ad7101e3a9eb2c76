' Builds the printed output of a sale from the form's current state. preImpreso turns each line of
' Tabla into a row of a report dataset. It loads the layout template stored for the document
' series and then previews or prints it. preImpresoGuia does the same for shipping-guide lines
' read from kardex, taking its layout from the first row of TBSeries. Imprimir_Fiscal writes a
' bracketed text file holding the header, items, payments and footer, so a fiscal printer can read
' it. All three read form fields such as Tabla, BE, Aux_Desc, Aux_Direccion, Tabla_FPV and
' BEDocumento, so those must be filled before any of them is called.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Drawing.Printing


Imports System.IO



Imports System.Security.Cryptography
Imports System.ComponentModel.Design
Imports System.Configuration


Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    'guia

    Public Sub preImpreso(ByVal id As Integer)

        Try

            Dim dsDatos As New DataSet
            Dim filaImporte As DataRow

            Dim CantidadDet As Integer = 0

            Dim uBE As New Unidad_Medida_BE

            Dim unimed As String
            Dim total_igv As Decimal
            Dim descuento As Decimal

            total_igv = 0
            descuento = 0

            ' The dataset's schema comes from this call, and every column name assigned below must
            ' exist in its first table.
            dsDatos = Rpt_Cuenta_Por_Cobrar_BL.Listar_Documento_Venta()

            ' Each sale line becomes one report row, and the header values (date, client, totals)
            ' are copied onto every row so the layout can read them from any row.
            For Each row As DataRow In Tabla.Rows

                filaImporte = dsDatos.Tables(0).NewRow()

                filaImporte.Item("fecha") = BE.Fecha
                filaImporte.Item("cliente") = Aux_Desc
                filaImporte.Item("cliente_direccion") = Aux_Direccion
                filaImporte.Item("cliente_ruc") = BE.Identidad
                filaImporte.Item("cantidad") = row.Item("cantidad")
                filaImporte.Item("descripcion") = row.Item("producto")


                ' A null unit code prints an empty unit instead of triggering a lookup; otherwise
                ' one lookup is made per line.
                If IsDBNull(row.Item("codigo_unimed")) Then
                    filaImporte.Item("unidad_medida") = ""
                Else
                    uBE = Unidad_Medida_BL.Obetener(row.Item("codigo_unimed"))
                    filaImporte.Item("unidad_medida") = uBE.Abreviado
                End If

                filaImporte.Item("codigo_producto") = row.Item("codigo_producto")
                filaImporte.Item("pu") = row.Item("precio_unitario")

                ' This assignment resets descuento on every line, so one line's discount never
                ' carries over to the next; a null discount counts as 0.
                descuento = IIf(IsDBNull(row.Item("porc_descuento")), 0, row.Item("porc_descuento"))

                ' With no discount, porc_dscto, porc_dscto_negativo and pu_con_descuento stay
                ' unset on that row. For example, price 10 with 15 gives "15.00 %", "-15.00 %" and
                ' 8.5.
                If descuento > 0 Then

                    filaImporte.Item("porc_dscto") = Format(descuento, "0.00") & " %"
                    filaImporte.Item("porc_dscto_negativo") = Format(descuento * -1, "0.00") & " %"

                    filaImporte.Item("pu_con_descuento") = row.Item("precio_unitario") - (row.Item("precio_unitario") * (descuento / 100))
                Else

                End If

                filaImporte.Item("importe") = row.Item("importe_total")

                If descuento > 0 Then
                    ' The subtotal is price times quantity minus the discounted share, stored as
                    ' formatted text: price 10, quantity 3 and 15% give 30 - 4.5 = "25.50".
                    filaImporte.Item("importe_subtotal_item") = Format((row.Item("precio_unitario") * row.Item("cantidad")) - (row.Item("precio_unitario") * (descuento / 100) * row.Item("cantidad")), "0.00")
                Else
                    filaImporte.Item("importe_subtotal_item") = Format(row.Item("precio_unitario") * row.Item("cantidad"), "0.00")
                End If


                ' total_igv is a running sum, so each row carries the tax accumulated up to that
                ' line, and only the last row holds the sum over all lines.
                total_igv = total_igv + row.Item("importe_impuesto")

                ' For a numeric number the result is padded to six digits, so 123 becomes
                ' "000123"; Fix in the next line truncates the rate, so 18.5 becomes "18%".
                filaImporte.Item("nro_documento") = Format(BE.Numero_Documento, "000000")
                filaImporte.Item("porcentaje_igv") = Fix(BE.Porc_impuesto).ToString & "%"
                ' Only code "01" gets the soles symbol; any other currency code shows US$.
                filaImporte.Item("simbolo_moneda") = IIf(BE.Codigo_Moneda = "01", "S/ ", "US$")
                ' Code "01" copies the stored totals as they are. Code "02" divides each one by
                ' the tipo_cambio setting, so 354 at 3.54 gives 100. Any other code leaves the
                ' total fields unset.
                If BE.Codigo_Moneda = "01" Then
                    filaImporte.Item("total_inafecto") = BE.Importe_InAfecto
                    filaImporte.Item("total_afecto") = BE.Importe_SubTotal
                    filaImporte.Item("total_igv") = total_igv
                    filaImporte.Item("total") = BE.Importe_Total

                ElseIf BE.Codigo_Moneda = "02" Then
                    filaImporte.Item("total_inafecto") = Convert.ToDouble(BE.Importe_InAfecto) / configurationmanager.AppSettings("tipo_cambio")
                    filaImporte.Item("total_afecto") = Convert.ToDouble(BE.Importe_SubTotal) / configurationmanager.AppSettings("tipo_cambio")
                    filaImporte.Item("total_igv") = Convert.ToDouble(total_igv) / configurationmanager.AppSettings("tipo_cambio")
                    filaImporte.Item("total") = Convert.ToDouble(BE.Importe_Total) / configurationmanager.AppSettings("tipo_cambio")
                End If

                ' The "n" format adds group commas, which are stripped before the words
                ' conversion, so 1,234.50 is passed as "1234.50".
                filaImporte.Item("total_letras") = Definiciones.Numeros_Letras(Format(filaImporte.Item("total"), "n").Replace(",", "")) & " " & IIf(BE.Codigo_Moneda = "01", "NUEVOS SOLES", "DOLARES AMERICANOS")

                ' When the guide box is checked, the reference is taken from the first kardex row
                ' for this sale, so series 1 and number 45 give "001-000045". The query runs again
                ' for every line.
                If chkGuiaRemision.EditValue = True Then
                    Dim dt As New DataTable
                    dt = Kardex_BL.traerDetallePorDocVenta(id)
                    If dt.Rows.Count > 0 Then

                        filaImporte.Item("documento_referencia") = Format(dt.Rows(0).Item("numero_serie"), "000") & "-" & Format(dt.Rows(0).Item("numero_documento"), "000000")
                    Else
                        filaImporte.Item("documento_referencia") = ""
                    End If

                Else
                    filaImporte.Item("documento_referencia") = ""
                End If

                dsDatos.Tables(0).Rows.Add(filaImporte)


            Next

            dsDatos.Tables(0).AcceptChanges()


            Dim report As New Reportes.Win.RptDocumentoVenta
            ' LoadLayout reads from a file, so the template text goes to a temporary file with a
            ' random name and a "_repx" suffix.
            Dim archivoReporte As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"

            Dim be_doc_serie As New Documento_Serie_BE
            Dim be_plantilla As New Plantilla_BE

            be_doc_serie = Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)

            ' Idplantilla 0 means the series has no template, so the user is alerted and nothing
            ' is printed.
            If be_doc_serie.Idplantilla = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro una plantilla de impresión para este documento.", "", My.Resources.warning)
                Return
            Else
                be_plantilla = Plantilla_BL.Obtener(be_doc_serie.Idplantilla)
            End If

            ' The template is stored as text, written out, loaded into the report, and then the
            ' temporary file is deleted.
            System.IO.File.WriteAllText(archivoReporte, be_plantilla.Archivo)

            report.LoadLayout(archivoReporte)
            System.IO.File.Delete(archivoReporte)

            report.SqlConnection1.ConnectionString = General.Conexion
            report.DataSource = dsDatos

            ' flagPreImpreso chooses between an on-screen preview and direct printing with the
            ' margins warning suppressed.
            If flagPreImpreso = True Then
                report.ShowPreview()
            Else
                report.ShowPrintMarginsWarning = False
                report.Print()
            End If

        Catch ex As Exception
            ' Any failure above ends in this alert showing the exception message, and nothing is
            ' rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' This method has no exception handling, so errors from kardex, the dataset or the layout
    ''' reach the caller.
    ''' </summary>
    Public Sub preImpresoGuia(ByVal ID As Int32)

        Dim report As New Reportes.Win.Rpt_Letra_x_Cobrar
        Dim ds As New DataSet
        Dim filaRow As DataRow
        Dim CantidadDet As Integer = 0
        Dim CantidadRegistros As Integer = 0
        Dim tablaKardex As New DataTable

        ' Each kardex row for the sale becomes one guide row in the dataset whose schema comes
        ' from listaGuiaRemision.
        tablaKardex = Kardex_BL.traerDetallePorDocVenta(ID)

        ds = Kardex_BL.listaGuiaRemision()

        For Each row As DataRow In tablaKardex.Rows

            filaRow = ds.Tables(0).NewRow

            ' The guide number uses seven digits, so series 1 and number 45 give "001-0000045",
            ' unlike the six-digit reference in preImpreso.
            filaRow.Item("numero_guia") = Format(row.Item("numero_serie"), "000") & "-" & Format(row.Item("numero_documento"), "0000000")
            filaRow.Item("fecha_emision") = row.Item("fecha")
            filaRow.Item("destinatario") = Aux_Desc
            filaRow.Item("direccion_entrega") = Aux_Direccion
            filaRow.Item("direccion_salida") = row.Item("almacen_direccion")
            filaRow.Item("ruc") = Aux_Identidad
            filaRow.Item("motivo_traslado") = row.Item("movimiento_almacen")
            filaRow.Item("codigo_producto") = row.Item("codigo_producto")
            filaRow.Item("descripcion") = row.Item("producto")
            filaRow.Item("unidad_medida") = row.Item("unidad_medida")
            filaRow.Item("precio_unitario") = row.Item("precio_venta")
            filaRow.Item("cantidad") = row.Item("cantidad")
            filaRow.Item("obs_det") = ""
            filaRow.Item("simbolo_moneda") = IIf(BE.Codigo_Moneda = "01", "S/ ", "US$")

            ' importe_subtotal is filled only under the RALRABEX credential and stays unset for
            ' the others.
            Select Case General.CredencialSistema
                Case General.eCredencial.RALRABEX
                    filaRow.Item("importe_subtotal") = row.Item("precio_venta") * row.Item("cantidad")

            End Select

            ds.Tables(0).Rows.Add(filaRow)

        Next


        Dim archivoReporte As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_repx"

        ' The layout text is read from the "archivo" column of TBSeries's first row, so TBSeries
        ' needs at least one row.
        System.IO.File.WriteAllText(archivoReporte, CStr(TBSeries.Rows(0).Item("archivo")))

        report.LoadLayout(archivoReporte)
        System.IO.File.Delete(archivoReporte)
        report.SqlConnection1.ConnectionString = General.Conexion

        report.DataSource = ds

        ' The guide is always previewed and never sent straight to the printer.
        report.ShowPreview()
    End Sub

    Public Sub Imprimir_Fiscal(ByVal NroDoc As String)

        Const TAMANO_LINEA = 40
        Dim lineas As Integer

        Dim archivo As System.IO.StreamWriter = Nothing
        Try


            ' The file name keeps NroDoc from index 7 onward, so "B001-0000123" gives
            ' "D0012301.txt". A NroDoc shorter than 7 characters throws and ends in the alert.
            Dim NombreArchivo As String = "D" & NroDoc.Substring(7) & "01.txt"


            ' The setting is joined by plain concatenation, so the configured folder must end with
            ' a path separator.
            archivo = System.IO.File.CreateText(ConfigurationManager.AppSettings("ruta_impresion_fiscal_pos") & NombreArchivo)

            'Cabecera
            archivo.WriteLine("[BOLETA DE VENTA]")
            archivo.WriteLine("[Encabezado]")

            ' Of the ten header slots, only the first (store name) and the tenth (ticket number)
            ' carry text.
            archivo.WriteLine("<Encabezado_01>=" & ConfigurationManager.AppSettings("nombre_tienda_pos"))
            archivo.WriteLine("<Encabezado_02>=")
            archivo.WriteLine("<Encabezado_03>=")
            archivo.WriteLine("<Encabezado_04>=")
            archivo.WriteLine("<Encabezado_05>=")
            archivo.WriteLine("<Encabezado_06>=")
            archivo.WriteLine("<Encabezado_07>=")
            archivo.WriteLine("<Encabezado_08>=")
            archivo.WriteLine("<Encabezado_09>=")
            archivo.WriteLine("<Encabezado_10>=" & "TICKET  " & NroDoc)

            archivo.WriteLine("[Item]")

            Dim Contador As Integer = 0
            Dim PrecioImprimir As Decimal

            For Each row As DataRow In Tabla.Rows

                ' With "S", the discounted price is rounded to two decimals away from zero before
                ' scaling: 10.99 at 10% gives 9.891, then 9.89, then "9890". Without it the result
                ' is 9891. porcentaje_descuento must not be null here.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then

                    PrecioImprimir = Math.Round(row.Item("precio_unitario") - ((row.Item("porcentaje_descuento") / 100) * row.Item("precio_unitario")), 2, MidpointRounding.AwayFromZero)

                Else
                    PrecioImprimir = row.Item("precio_unitario") - ((row.Item("porcentaje_descuento") / 100) * row.Item("precio_unitario"))
                End If

                Contador = Contador + 1

                ' Items are numbered 001, 002 and so on in Tabla order.
                archivo.WriteLine("TIPOITEM=" & Contador.ToString("000"))
                archivo.WriteLine("IMPUESTO=0")

                archivo.WriteLine("<Descripcionextra1>=" & row.Item("producto"))
                archivo.WriteLine("<Descripcionextra2>=")
                archivo.WriteLine("<Descripcionextra3>=")
                archivo.WriteLine("<Descripcionextra4>=")
                archivo.WriteLine("<Descripcionextra5>=")
                archivo.WriteLine("<Descripcion>=" & row.Item("codigo_producto"))
                archivo.WriteLine("<Cantidad>=" & row.Item("cantidad"))
                ' The price is written with three implied decimals, so 12.49 becomes "12490".
                archivo.WriteLine("<PrecioUnitario>=" & Math.Round(PrecioImprimir * 1000))

                ' The rate is rounded and "00" is appended, so an IGV of 18 is written as "1800".
                archivo.WriteLine("<TasadeImpuestos>=" & Math.Round(IGV) & "00")

                ' A line of 40 spaces separates one item block from the next.
                archivo.WriteLine(StrDup(TAMANO_LINEA, " "))
            Next

            'Descuentos
            archivo.WriteLine("[Descuentos]")

            archivo.WriteLine("<DetalleDescuento>=")
            archivo.WriteLine("<MontoDescuento>=")

            'Pagos
            archivo.WriteLine("[Pagos]")

            ' The payment totals are form fields, so they are zeroed here to keep amounts from an
            ' earlier call from adding up again.
            P_Efectivo = 0
            P_NC = 0
            P_Gift = 0
            P_TC = 0
            P_Cheque = 0
            P_Personal = 0
            P_Vale = 0

            If Tabla_FPV.Rows.Count() > 0 Then
                For Each row As DataRow In Tabla_FPV.Rows
                    ' Code "001" counts as cash and "004" as a credit note. Any other code goes to
                    ' the first flag set to "S", checked in the order gift, credit, cheque,
                    ' personal, vale; a row with none of them set adds nothing.
                    Select Case row.Item("codigo_forma_pagoventa")
                        Case "001"
                            P_Efectivo = P_Efectivo + row.Item("importe_total")

                        Case "004"
                            P_NC = P_NC + row.Item("importe_total")
                        Case Else
                            If row.Item("flag_gift_card") = "S" Then
                                P_Gift = P_Gift + row.Item("importe_total")
                            ElseIf row.Item("flag_credito") = "S" Then
                                P_TC = P_TC + row.Item("importe_total")
                            ElseIf row.Item("flag_cheque") = "S" Then
                                P_Cheque = P_Cheque + row.Item("importe_total")
                            ElseIf row.Item("flag_venta_personal") = "S" Then
                                P_Personal = P_Personal + row.Item("importe_total")
                            ElseIf row.Item("flag_vale") = "S" Then
                                P_Vale = P_Vale + row.Item("importe_total")
                            End If
                    End Select
                Next
            End If

            '001   Efectivo                 Efectivo
            If P_Efectivo > 0 Then
                ' Each payment slot pairs a type number with an amount scaled by 1000, so 50.5 in
                ' cash becomes 50500. A zero or negative total leaves both keys empty.
                archivo.WriteLine("<Pago_01>=1")
                archivo.WriteLine("<MontoPago_01>=" & Math.Round(P_Efectivo * 1000))
            Else
                archivo.WriteLine("<Pago_01>=")
                archivo.WriteLine("<MontoPago_01>=")
            End If

            If P_Cheque > 0 Then
                archivo.WriteLine("<Pago_02>=2")
                archivo.WriteLine("<MontoPago_02>=" & Math.Round(P_Cheque * 1000))
            Else
                archivo.WriteLine("<Pago_02>=")
                archivo.WriteLine("<MontoPago_02>=")
            End If

            If P_TC > 0 Then
                archivo.WriteLine("<Pago_03>=3")
                archivo.WriteLine("<MontoPago_03>=" & Math.Round(P_TC * 1000))
            Else
                archivo.WriteLine("<Pago_03>=")
                archivo.WriteLine("<MontoPago_03>=")
            End If

            ' Slot 04 is always written empty.
            archivo.WriteLine("<Pago_04>=")
            archivo.WriteLine("<MontoPago_04>=")

            If P_Gift > 0 Then
                archivo.WriteLine("<Pago_05>=5")
                archivo.WriteLine("<MontoPago_05>=" & Math.Round(P_Gift * 1000))
            Else
                archivo.WriteLine("<Pago_05>=")
                archivo.WriteLine("<MontoPago_05>=")
            End If

            archivo.WriteLine("[Cerrar Boleta]")
            archivo.WriteLine("<Cortapapel>=1")
            archivo.WriteLine("<NumerolineaPieboleta_01>=1")

            If Not BEDocumento.Comentario = "" Then
                Dim parametros As String() = BEDocumento.Comentario.Split("|")
                If parametros.Length >= 3 Then
                    archivo.WriteLine("<Descripciondereemplazo_01>=" & parametros(0))
                    archivo.WriteLine("<NumerolineaPieboleta_02>=2")
                    archivo.WriteLine("<Descripciondereemplazo_02>=" & parametros(1))
                    archivo.WriteLine("<NumerolineaPieboleta_03>=3")
                    archivo.WriteLine("<Descripciondereemplazo_03>= " & parametros(2))

                ElseIf parametros.Length = 2 Then
                    archivo.WriteLine("<Descripciondereemplazo_01>=" & parametros(0))
                    archivo.WriteLine("<NumerolineaPieboleta_02>=2")
                    archivo.WriteLine("<Descripciondereemplazo_02>=" & parametros(1))
                    archivo.WriteLine("<NumerolineaPieboleta_03>=3")
                    archivo.WriteLine("<Descripciondereemplazo_03>=")

                ElseIf parametros.Length = 1 Then
                    archivo.WriteLine("<Descripciondereemplazo_01>=" & parametros(0))
                    archivo.WriteLine("<NumerolineaPieboleta_02>=2")
                    archivo.WriteLine("<Descripciondereemplazo_02>=")
                    archivo.WriteLine("<NumerolineaPieboleta_03>=3")
                    archivo.WriteLine("<Descripciondereemplazo_03>=")

                End If
            End If

            archivo.WriteLine("<Fin>")

            ' Closing flushes the writer. On an exception the catch closes it too, so a partly
            ' written file can remain in the folder.
            archivo.Close()

        Catch ex As Exception
            If archivo IsNot Nothing Then archivo.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
