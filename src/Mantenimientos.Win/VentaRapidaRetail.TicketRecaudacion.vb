' Builds a plain-text collection ticket for the items in Tabla and hands the file to the print
' layer. Column widths are chosen first from the IsFacElectronica and IsMatricial settings, and
' every later line is padded to them. The file is then written in order: header, per-item lines
' with any discount breakdown, the total taken from BETicketRecaudacion.IMPORTE, and a closing
' notice. Only after the writer is closed is its path passed to ImpresionTicket_BL.ImprimirTicket,
' and any exception is reported through AlertControl1.
Imports System.Configuration
Imports System.IO
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars.Alerter

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Imprimir_Ticket_Recaudacion(ByVal ticket_recaudacion As Integer)


        ' Declared outside the Try so the Catch block can close a file that was opened before the
        ' failure.
        Dim fs As StreamWriter = Nothing
        Try
            Dim coniva As String
            Dim number As Integer
            Dim m_print As New SPM.ImprimirTicket
            Dim descuento As Decimal = 0
            Dim ImporteAnterior As String = ""

            Dim longitud As Integer
            Dim ancho_linea As Integer
            Dim producto As Integer
            Dim qty As Integer
            Dim punit As Integer
            Dim total2 As Integer
            Dim igv As Integer
            Dim ean As Integer

            ' In each layout the item columns plus their three separating spaces add up to the
            ' line width: 19+5+8+9+3 = 44, 16+5+8+6+3 = 38 for matricial, and 16+5+8+8+3 = 40
            ' otherwise. The total label and amount also fill the width: igv + 2 + total2, for
            ' example 33+2+9 = 44. A missing setting makes Equals throw, and the Catch reports it.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ancho_linea = 44
                longitud = 44
                producto = 19
                qty = 5
                punit = 8

                total2 = 9
                igv = 33

                ean = 25

                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    ancho_linea = 38
                    longitud = 40
                    producto = 16
                    qty = 5
                    punit = 8

                    total2 = 6
                    igv = 30

                    ean = 20
                End If

                coniva = "Comanda de Recaudacion: "
            Else
                ancho_linea = 40
                longitud = 40
                producto = 16
                qty = 5
                punit = 8

                total2 = 8
                igv = 30

                ean = 24

                coniva = "Comanda de Recaudacion: "
            End If
            Randomize()
            Dim ruta As String
            ' The file name is the configured prefix followed by the text of Rnd(), a Single in
            ' [0,1). For example, a value of 0.7055475 gives prefix & "0.7055475.txt". The
            ' electronic branch appends in UTF-16; the other branch creates or overwrites a UTF-8
            ' file.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ruta = ConfigurationManager.AppSettings("TXT") & Rnd() & ".txt"
                fs = New StreamWriter(ruta, True, System.Text.Encoding.Unicode)
            Else
                ruta = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
                fs = File.CreateText(ruta)
            End If

            ' Printer control codes go only into the non-electronic file. ESC @ after the store
            ' name resets the printer, so the mode set here applies to that one line.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                fs.WriteLine(Chr(27) & "!" & Chr(17))
            End If

            fs.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), longitud))
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                fs.WriteLine(Chr(27) & "@")
            End If

            fs.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), ancho_linea))
            fs.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), ancho_linea))
            fs.WriteLine(StrDup(ancho_linea, " "))
            Dim dmo As String = coniva
            fs.Write(dmo)
            ' The label is 24 characters, so on a 40-wide line the ticket number is left-padded to
            ' 16 and ends at the right margin.
            fs.WriteLine(ticket_recaudacion.ToString.PadLeft(ancho_linea - dmo.Length))
            dmo = "Fecha                 : "
            fs.Write(dmo)
            fs.WriteLine(Date.Now.ToString("dd/MM/yyyy HH:mm:ss").PadLeft(ancho_linea - dmo.Length))
            dmo = "Vendedor              : "
            fs.Write(dmo)
            fs.WriteLine((Vend_Desc).PadLeft(ancho_linea - dmo.Length))
            fs.WriteLine(StrDup(ancho_linea, "="))
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                fs.WriteLine(("  Descripcion ").PadLeft(producto) & " " & (" Cant.").PadLeft(qty) & " " & ("P.Unit. ").PadLeft(punit) & " " & ("Total  ").PadLeft(total2))
            Else
                fs.WriteLine(("  Descripcion   ").PadLeft(producto) & " " & (" Cant.").PadLeft(qty) & " " & (" P.Unit. ").PadLeft(punit) & " " & (" Total  ").PadLeft(total2))
            End If

            fs.WriteLine(StrDup(ancho_linea, "="))

            For Each dt As DataRow In Tabla.Rows
                Dim cu As Decimal
                ' cu is the unit price after porc_descuento; for example, 9.99 at 15% gives
                ' 8.4915. Only when redondea_igv_pos is "S" is it rounded to 8.49, and midpoints
                ' round away from zero.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    cu = Math.Round(dt("precio_unitario") - ((dt("porc_descuento") / 100) * dt("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    cu = dt("precio_unitario") - ((dt("porc_descuento") / 100) * dt("precio_unitario"))
                End If
                fs.WriteLine(dt("codigo_producto").ToString.PadRight(ancho_linea))
                ' Names longer than the producto column are cut to fit, so the quantity, unit
                ' price and total columns stay aligned; Format "n" prints each with two decimals.
                If (dt("producto").ToString.Length > producto) Then
                    fs.WriteLine(dt("producto").Substring(0, producto).ToString.PadRight(producto) & " " & Format(dt("cantidad"), "n").PadLeft(qty) & " " & Format(cu, "n").PadLeft(punit) & " " & Format(cu * dt("cantidad"), "n").PadLeft(total2))
                Else
                    fs.WriteLine(dt("producto").ToString.PadRight(producto) & " " & Format(dt("cantidad"), "n").PadLeft(qty) & " " & Format(cu, "n").PadLeft(punit) & " " & Format(cu * dt("cantidad"), "n").PadLeft(total2))
                End If
                number += dt("cantidad")
                ' The breakdown lines print only when porc_descuento is positive. The first
                ' discount uses the list price, and the second is taken from what remains. For
                ' example, price 100 with 20% then 10% prints "= 20.00" and then "80.00 ... =
                ' 8.00".
                If dt("porc_descuento") > 0 Then
                    Dim CantidadDescuento As Decimal = dt("precio_unitario") - (dt("precio_unitario") * (dt("porc_descuento1") / 100))
                    ' Descriptions of 15 characters or more are cut to 15. A "PRECIO BLANCO"
                    ' description suppresses the printed line, but its amount is still added to
                    ' descuento.
                    If ((dt("glosa_descuento1").ToString.Length) < 15) Then
                        If dt("glosa_descuento1") <> "PRECIO BLANCO" Then
                            fs.WriteLine((Format(dt("precio_unitario"), "n") & " " & dt("glosa_descuento1") & " " & Format(dt("porc_descuento1"), "n") & "% = " & Format(dt("precio_unitario") * (dt("porc_descuento1") / 100), "n")))
                        End If
                        descuento += dt("precio_unitario") * (dt("porc_descuento1") / 100)
                    Else
                        If dt("glosa_descuento1") <> "PRECIO BLANCO" Then
                            fs.WriteLine(Format(dt("precio_unitario"), "n") & " " & dt("glosa_descuento1").substring(0, 15) & " " & Format(dt("porc_descuento1"), "n") & "% = " & Format(dt("precio_unitario") * (dt("porc_descuento1") / 100), "n"))
                        End If
                        descuento += dt("precio_unitario") * (dt("porc_descuento1") / 100)
                    End If

                    If dt("porc_descuento2") > 0 Then
                        If (dt("glosa_descuento2").ToString.Length) < 15 Then
                            fs.WriteLine(Format(CantidadDescuento, "n") & " " & dt("glosa_descuento2") & " " & Format(dt("porc_descuento2"), "n") & "% = " & Format(CantidadDescuento * (dt("porc_descuento2") / 100), "n"))
                            descuento += CantidadDescuento * (dt("porc_descuento2") / 100)
                        Else
                            fs.WriteLine(Format(CantidadDescuento, "n") & " " & dt("glosa_descuento2").substring(0, 15) & " " & Format(dt("porc_descuento2"), "n") & "% = " & Format(CantidadDescuento * (dt("porc_descuento2") / 100), "n"))
                            descuento += CantidadDescuento * (dt("porc_descuento2") / 100)
                        End If
                    End If
                End If
            Next
            ' The printed total is the stored IMPORTE, not a sum of the rows above.
            fs.WriteLine(StrDup(8, "=").PadLeft(ancho_linea))
            fs.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(igv) & "  " & Format(BETicketRecaudacion.IMPORTE, "n").PadLeft(total2))
            fs.WriteLine(StrDup(8, "=").PadLeft(ancho_linea))
            fs.WriteLine(StrDup(ancho_linea, " "))
            fs.WriteLine(StrDup(ancho_linea, "="))
            fs.WriteLine(Definiciones.Centrar_Impresion("EAN : 2012196621950", longitud))
            fs.WriteLine(StrDup(ancho_linea, "="))
            fs.WriteLine(Definiciones.Centrar_Impresion("Este documento NO ES UN", longitud))
            fs.WriteLine(Definiciones.Centrar_Impresion("COMPROBANTE DE PAGO, por lo tanto no", longitud))
            fs.WriteLine(Definiciones.Centrar_Impresion("tiene validez tributaria", longitud))
            fs.WriteLine(StrDup(ancho_linea, "="))
            ' The writer must be closed before the path is handed on, so the buffered text is
            ' flushed to disk when the print layer reads it.
            fs.Close()

            Dim impr As New ImpresionTicket_BL
            impr.ImprimirTicket(ruta, BETicketRecaudacion.EAN, 1)

        Catch ex As Exception
            ' The writer is closed here too, so the file is released before the user is shown the
            ' exception message.
            If fs IsNot Nothing Then fs.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


End Class
