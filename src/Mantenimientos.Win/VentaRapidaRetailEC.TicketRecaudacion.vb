' Builds a plain-text collection ticket from the rows in Tabla and the header data in
' BETicketRecaudacion, then hands the file to ImpresionTicket_BL to print. The IsFacElectronica
' and IsMatricial settings choose the column widths, the encoding, the file location and whether
' printer control codes are written. The ticket is written top to bottom: store header, ticket
' number, date and seller, one block per item with its discount breakdown, the total, and a fixed
' footer. On any exception the writer is closed and the error is shown through AlertControl1.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports System.IO

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Tabla and BETicketRecaudacion must already be filled when this is called. The argument only
    ''' appears as the number in the header, while the printed total and the EAN passed to the
    ''' printer come from BETicketRecaudacion.
    ''' </summary>
    Public Sub Imprimir_Ticket_Recaudacion(ByVal ticket_recaudacion As Integer)
        ' Declared outside the Try so the Catch can close a writer that was opened before the
        ' failure.
        Dim sw As StreamWriter = Nothing
        Try
            Dim Imp As New SPM.ImprimirTicket
            Dim total_descuento As Decimal = 0
            Dim total_cantidad As Integer

            Dim c As String = ""

            Dim Cols As Integer
            Dim ColsAux As Integer
            Dim ColsCantidad As Integer
            Dim ColsPrecioUnit As Integer
            Dim ColsImporte As Integer
            Dim ColsTotal As Integer
            Dim ColsIZ As Integer
            Dim FactorLetraGrande As Integer
            'DEFINICION ESPECIAL
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Cols = 44
                ColsAux = 44
                ColsIZ = 19
                ColsCantidad = 5
                ColsPrecioUnit = 8
                ColsImporte = 9
                ColsTotal = 33
                FactorLetraGrande = 25

                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    Cols = 38
                    ColsAux = 40
                    ColsIZ = 16
                    ColsCantidad = 5
                    ColsPrecioUnit = 8
                    ColsImporte = 6
                    ColsTotal = 30
                    FactorLetraGrande = 20
                End If
                c = "Comanda de Recaudacion: "
            Else
                Cols = 40
                ColsAux = 40
                ColsIZ = 16
                ColsCantidad = 5
                ColsPrecioUnit = 8
                ColsImporte = 8
                ColsTotal = 30
                FactorLetraGrande = 24
                c = "Comanda de Recaudacion: "
            End If
            ' Randomize seeds Rnd, so the file name is the configured folder prefix plus a random
            ' fraction plus ".txt", which keeps successive tickets from sharing a name.
            Randomize()
            Dim nomarchivo As String
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                nomarchivo = ConfigurationManager.AppSettings("TXT") & Rnd() & ".txt"
                ' The electronic branch appends in UTF-16 (Unicode), while File.CreateText below
                ' creates or overwrites a UTF-8 file.
                sw = New StreamWriter(nomarchivo, True, System.Text.Encoding.Unicode)
            Else
                nomarchivo = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
                sw = File.CreateText(nomarchivo)
            End If

            ' ESC/POS control bytes are sent only for non-electronic printing: ESC ! selects a
            ' print mode for the store name line, and the ESC @ written after it reinitializes the
            ' printer to its defaults.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                sw.WriteLine(ChrW(&H1B) & ChrW(&H21) & ChrW(&H11))

            End If

            ' The store name is centred on ColsAux, which is 40 for dot-matrix while the other
            ' lines use Cols = 38.
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), ColsAux))
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                sw.WriteLine(ChrW(&H1B) & ChrW(&H40))
            End If
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Cols))
            sw.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Cols))

            sw.WriteLine(StrDup(Cols, " "))

            ' Each label is written first, then its value is right-aligned into Cols minus the
            ' label length. For example, with Cols 44 and a 24-character label, the 19-character
            ' date is padded to 20 and gets one leading space. PadLeft never truncates, so a
            ' longer value runs past Cols.
            Dim e As String = c

            sw.Write(e)

            sw.WriteLine(ticket_recaudacion.ToString.PadLeft(Cols - e.Length))
            e = "Fecha                 : "

            sw.Write(e)

            sw.WriteLine(Date.Now.ToString("dd/MM/yyyy HH:mm:ss").PadLeft(Cols - e.Length))
            e = "Vendedor              : "
            sw.Write(e)
            sw.WriteLine(Vend_Desc.PadLeft(Cols - e.Length))

            sw.WriteLine(StrDup(Cols, "="))

            ' The column header is picked from IsMatricial alone, even when IsFacElectronica is
            ' "0".
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                sw.WriteLine("  Descripcion ".PadLeft(ColsIZ) & " " & " Cant.".PadLeft(ColsCantidad) & " " & "P.Unit. ".PadLeft(ColsPrecioUnit) & " " & "Total  ".PadLeft(ColsImporte))
            Else
                sw.WriteLine("  Descripcion   ".PadLeft(ColsIZ) & " " & " Cant.".PadLeft(ColsCantidad) & " " & " P.Unit. ".PadLeft(ColsPrecioUnit) & " " & " Total  ".PadLeft(ColsImporte))

            End If
            sw.WriteLine(StrDup(Cols, "="))

            For Each fila As DataRow In Tabla.Rows
                Dim precio_sin_igv As Decimal
                ' The unit price after porc_descuento is computed here. For a price of 10 with
                ' 33.333% off, this gives 6.6667, which is rounded away from zero to 6.67 only
                ' when redondea_igv_pos is "S".
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    precio_sin_igv = Math.Round(fila("precio_unitario") - ((fila("porc_descuento") / 100) * fila("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    precio_sin_igv = fila("precio_unitario") - ((fila("porc_descuento") / 100) * fila("precio_unitario"))
                End If

                sw.WriteLine(fila("codigo_producto").ToString.PadRight(Cols))
                ' Descriptions longer than ColsIZ are cut, shorter ones are padded. Numbers use
                ' the "n" format (group separators, two decimals) and are right-aligned. The line
                ' amount is the discounted unit price times the quantity.
                If fila("producto").ToString.Length > ColsIZ Then
                    sw.WriteLine(fila("producto").Substring(0, ColsIZ).ToString.PadRight(ColsIZ) & " " & Format(fila("cantidad"), "n").PadLeft(ColsCantidad) & " " & Format(precio_sin_igv, "n").PadLeft(ColsPrecioUnit) & " " & Format(precio_sin_igv * fila("cantidad"), "n").PadLeft(ColsImporte))
                    total_cantidad += fila("cantidad")

                Else
                    sw.WriteLine(fila("producto").ToString.PadRight(ColsIZ) & " " & Format(fila("cantidad"), "n").PadLeft(ColsCantidad) & " " & Format(precio_sin_igv, "n").PadLeft(ColsPrecioUnit) & " " & Format(precio_sin_igv * fila("cantidad"), "n").PadLeft(ColsImporte))
                    total_cantidad += fila("cantidad")

                End If
                ' The discount breakdown is printed only when porc_descuento is above zero. The
                ' first discount applies to the list price and the second to the already-reduced
                ' price. For example, a price of 100 with 10% then 5% prints 10.00 and then 4.50,
                ' taken on 90.
                If fila("porc_descuento") > 0 Then
                    Dim precio_descuento1 As Decimal
                    precio_descuento1 = fila("precio_unitario") - (fila("precio_unitario") * (fila("porc_descuento1") / 100))
                    ' A glosa of 15 characters or more is cut to its first 15. A "PRECIO BLANCO"
                    ' glosa suppresses the printed line, but its amount is still added to
                    ' total_descuento.
                    If (fila("glosa_descuento1").ToString.Length < 15) Then
                        If (fila("glosa_descuento1") <> "PRECIO BLANCO") Then
                            sw.WriteLine(Format(fila("precio_unitario"), "n") & " " & fila("glosa_descuento1") & " " & Format(fila("porc_descuento1"), "n") & "% = " & Format((fila("precio_unitario") * (fila("porc_descuento1") / 100)), "n"))
                        End If
                        total_descuento += fila("precio_unitario") * (fila("porc_descuento1") / 100)
                    Else
                        If (fila("glosa_descuento1") <> "PRECIO BLANCO") Then
                            sw.WriteLine(Format(fila("precio_unitario"), "n") & " " & fila("glosa_descuento1").substring(0, 15) & " " & Format(fila("porc_descuento1"), "n") & "% = " & Format((fila("precio_unitario") * (fila("porc_descuento1") / 100)), "n"))
                        End If
                        total_descuento += fila("precio_unitario") * (fila("porc_descuento1") / 100)
                    End If
                    If (fila("porc_descuento2") > 0) Then
                        If (fila("glosa_descuento2").ToString.Length < 15) Then
                            sw.WriteLine(Format(precio_descuento1, "n") & " " & fila("glosa_descuento2") & " " & Format(fila("porc_descuento2"), "n") & "% = " & Format((precio_descuento1 * (fila("porc_descuento2") / 100)), "n"))
                            total_descuento += precio_descuento1 * (fila("porc_descuento2") / 100)
                        Else
                            sw.WriteLine(Format(precio_descuento1, "n") & " " & fila("glosa_descuento2").substring(0, 15) & " " & Format(fila("porc_descuento2"), "n") & "% = " & Format((precio_descuento1 * (fila("porc_descuento2") / 100)), "n"))
                            total_descuento += precio_descuento1 * (fila("porc_descuento2") / 100)
                        End If

                    End If

                End If
            Next

            ' The widths of the total line match the item lines: 33+2+9 = 44, 30+2+6 = 38 and
            ' 30+2+8 = 40. The amount shown is BETicketRecaudacion.IMPORTE, not a sum of the rows.
            sw.WriteLine(StrDup(8, "=").PadLeft(Cols))


            sw.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(ColsTotal) & "  " & Format(BETicketRecaudacion.IMPORTE, "n").PadLeft(ColsImporte))

            sw.WriteLine(StrDup(8, "=").PadLeft(Cols))

            sw.WriteLine(StrDup(Cols, " "))

            sw.WriteLine(StrDup(Cols, "="))

            ' The EAN text printed on the ticket is a fixed literal, separate from the
            ' BETicketRecaudacion.EAN value passed to the printer below.
            sw.WriteLine(Definiciones.Centrar_Impresion("EAN : " & "2012196621950", ColsAux))
            sw.WriteLine(StrDup(Cols, "="))

            sw.WriteLine(Definiciones.Centrar_Impresion("Este documento NO ES UN", ColsAux))

            sw.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE PAGO, por lo tanto no", ColsAux))

            sw.WriteLine(Definiciones.Centrar_Impresion("tiene validez tributaria", ColsAux))

            sw.WriteLine(StrDup(Cols, "="))


            ' Closing the writer flushes the buffered text and releases the file before
            ' ImpresionTicket_BL opens it by name.
            sw.Close()
            Dim ImpTick As New ImpresionTicket_BL
            ImpTick.ImprimirTicket(nomarchivo, BETicketRecaudacion.EAN, 1, 0)

        Catch ex As Exception
            ' The file is not deleted on failure, so a partially written ticket may remain in the
            ' folder. The exception message is shown as the detail of the alert.
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
