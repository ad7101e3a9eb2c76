' Part of the credit-note sales form: it prints the note's ticket, opens the customer editor,
' starts a preview and resets the returned-items grid. The print routine builds each ticket line
' twice, once as fixed-width text written to a file and once as the matching call on an
' SPM.ImprimirTicket object, so both outputs keep the same order of sections. It reads the form's
' state (BE, Tabla, the reference fields, the customer fields) and application settings, so that
' state must be filled before printing. LimpiarTabla and Cliente work on the same grid table and
' customer fields that the ticket later prints.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities.Definiciones
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Imprimir_Ticket_Electronico(NroDoc As String, Imprimir As Boolean)
        Dim ArrStr() As String
        Dim ArtifculosVendidos As Int32
        Try
            Dim linea As String = ""
            Dim formato As String

            Dim objPos As New SPM.ImprimirTicket
            ' The plain-text layout uses a 44-character line; the lim_ values are column widths
            ' for the item rows and the totals block.
            Dim cant_caracteres As Int32 = 44
            Dim cant_caractees_desc As Int32 = 55
            Dim lim_izq_desc As Int32 = 19
            Dim lim_izq_cant As Int32 = 5
            Dim lim_izq_punit As Int32 = 8
            Dim lim_izq_total As Int32 = 9
            Dim lim_izq_total_izq As Int32 = 33
            Dim total_mayor As String = String.Empty

            Select Case BE.Codigo_Documento
                Case "025", "002", "068"
                    formato = "Boleta de Venta Electrónica : "
                    linea = "B"
                Case "024", "001", "067"
                    formato = "Factura Electrónica : "
                    linea = "F"
                Case "026", "003", "069"
                    If BE.Codigo_Documento_Ref = "024" Or BE.Codigo_Documento_Ref = "067" Or BE.Codigo_Documento_Ref = "001" Then
                        total_mayor = "F"
                        linea = "F"
                    End If
                    If BE.Codigo_Documento_Ref = "025" Or BE.Codigo_Documento_Ref = "068" Or BE.Codigo_Documento_Ref = "002" Then
                        total_mayor = "B"
                        linea = "B"
                    End If
            End Select

            Randomize()
            ' Rnd() returns a value in [0,1), so its text, for example "0.7055475", is appended to
            ' the configured prefix to name the file. File.CreateText replaces any file that
            ' already has that name.
            Dim ruta As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"

            Using monitor As StreamWriter = File.CreateText(ruta)
            monitor.WriteLine(ChrW(27) & "!" & ChrW(17)) ' PARA HACERLO MAS ANCHO
            monitor.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), cant_caracteres))
            objPos.TextoCentro(ConfigurationManager.AppSettings("nombre_tienda_pos"))

            ' ESC @ is the ESC/POS initialize command, so it cancels the print mode set for the
            ' store name. Only that first heading gets the mode.
            monitor.WriteLine(ChrW(27) & "@")
            monitor.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), cant_caracteres))
            objPos.TextoCentro(ConfigurationManager.AppSettings("razon_social_pos"))
            monitor.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), cant_caracteres))
            objPos.TextoCentro("RUC : " & ConfigurationManager.AppSettings("ruc_pos"))

            monitor.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), cant_caracteres))
            objPos.TextoCentro(ConfigurationManager.AppSettings("direccion_pos"))
            monitor.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), cant_caracteres))
            objPos.TextoCentro(ConfigurationManager.AppSettings("direccion_pos2"))
            monitor.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), cant_caracteres))
            objPos.TextoCentro("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"))
            monitor.WriteLine(StrDup(cant_caracteres, "="))
            objPos.AgregarEspacioEnBlanco()
            ' The note's own number (its series and number, as its XML carries it), for example "FC01-00000002".
            monitor.WriteLine(("Ticket : NC " & BE.Documento).PadRight(cant_caracteres))
            objPos.TextoExtremos("N. Crédito Electrónica", BE.Documento)
            monitor.WriteLine("Fecha  : " & BE.Fecha.Date)
            objPos.TextoExtremos("Fecha  : ", BE.Fecha.Date)
            ' Only these four note types print a "Tipo" line; any other value of the radio group
            ' prints none.
            Select Case rgTipoNotaCredito.EditValue
                Case Definiciones.eTipoNotaCredito.CAMBIO
                    monitor.WriteLine("Tipo: Por cambio de prenda.".PadRight(cant_caracteres))
                    objPos.TextoExtremos("Tipo: ", "Por cambio de prenda.")
                Case Definiciones.eTipoNotaCredito.DEVOLUCION
                    monitor.WriteLine("Tipo: Por devolucion de dinero.".PadRight(cant_caracteres))
                    objPos.TextoExtremos("Tipo: ", "Por devolucion de dinero.")
                Case Definiciones.eTipoNotaCredito.ACREDITACION
                    monitor.WriteLine("Tipo: Por acreditacion a cuenta.".PadRight(cant_caracteres))
                    objPos.TextoExtremos("Tipo: ", "Por acreditacion a cuenta.")
                Case Definiciones.eTipoNotaCredito.CAMBIO_CODIGO_PADRE
                    monitor.WriteLine("Tipo: Por cambio cod. padre.".PadRight(cant_caracteres))
                    objPos.TextoExtremos("Tipo: ", "Por cambio cod. padre.")
            End Select
            monitor.WriteLine(StrDup(cant_caracteres, "="))
            ' The column widths for the header here are 19, 5, 8 and 9, with spaces between,
            ' matching the item rows written in the loop.
            monitor.WriteLine("  Descripcion   ".PadLeft(lim_izq_desc) & "  " & "Cant.".PadLeft(lim_izq_cant) & "  " & "P.Unit.".PadLeft(lim_izq_punit) & " " & "Total".PadLeft(lim_izq_total))
            objPos.EncabezadoVenta()
            monitor.WriteLine(StrDup(cant_caracteres, "="))
            objPos.LineasIgual()

            For Each Fila As DataRow In Tabla.Rows
                ' Rows with zero or negative quantity are not printed and do not count toward the
                ' items total.
                If Fila("cantidad") > 0 Then

                    'Descuento
                    Dim CalculoPrecio As Decimal
                    ' The unit price is the list price less its percent discount, for example
                    ' 59.90 at 10% gives 53.91. When redondea_igv_pos is "S" it is rounded to a
                    ' whole number, 54, using Math.Round's default round-half-to-even.
                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        CalculoPrecio = Math.Round(Fila("precio_unitario") - ((Fila("porc_descuento") / 100) * Fila("precio_unitario")))
                    Else
                        CalculoPrecio = Fila("precio_unitario") - ((Fila("porc_descuento") / 100) * Fila("precio_unitario"))
                    End If
                    'FIN

                    monitor.WriteLine(Fila("codigo_producto").ToString.PadRight(cant_caracteres))
                    ' Descriptions longer than 19 characters are cut to their first 19. Quantity,
                    ' unit price and subtotal use the "n" format, which applies the current
                    ' culture's two decimals and separators.
                    If Fila("producto").ToString.Length > lim_izq_desc Then
                        monitor.WriteLine(Fila("producto").ToString.Substring(0, lim_izq_desc).PadRight(lim_izq_desc) & "  " & Format(Fila("cantidad"), "n").PadLeft(lim_izq_cant) & "  " & Format(CalculoPrecio, "n").PadLeft(lim_izq_punit) & "  " & Format(Fila("importe_subtotal"), "n").PadLeft(lim_izq_total))
                        ArtifculosVendidos += Fila("cantidad")
                    Else
                        monitor.WriteLine(Fila("producto").ToString.PadRight(lim_izq_desc) & "  " & Format(Fila("cantidad"), "n").PadLeft(lim_izq_cant) & "  " & Format(CalculoPrecio, "n").PadLeft(lim_izq_punit) & "  " & Format(Fila("importe_subtotal"), "n").PadLeft(lim_izq_total))
                        ArtifculosVendidos += Fila("cantidad")
                    End If
                    ' The POS ticket gets price times quantity recomputed from the rounded price,
                    ' for example 54 × 2 = 108.00. The text file shows the row's stored
                    ' importe_subtotal instead, so the two can differ when rounding is on.
                    objPos.AgregaArticulo(Fila("codigo_producto") & " " & Fila("producto"), Fila("cantidad"), Format(CalculoPrecio, "n"), Format(CalculoPrecio * Fila("cantidad"), "n"))
                End If
            Next

            ' A 10-character rule is right-aligned to the line width so it sits over the amount
            ' column.
            monitor.WriteLine(StrDup(10, "=").PadLeft(cant_caracteres))
            objPos.LineasIgual()

            ' Each totals label is right-aligned in 33 characters and its amount in 9, so the
            ' amounts line up under the rule above.
            monitor.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(lim_izq_total_izq) & Format(BE.Importe_SubTotal, "n").PadLeft(lim_izq_total))
            objPos.AgregaTotales(("SUB TOTAL " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(lim_izq_total_izq), Format(BE.Importe_SubTotal, "n"))

            ' The discount line appears only for a positive discount.
            If BE.Importe_Descuento > 0.0 Then
                monitor.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(lim_izq_total_izq) & Format(BE.Importe_Descuento, "n").PadLeft(lim_izq_total))
                objPos.AgregaTotales(("Descuento " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(lim_izq_total_izq), Format(BE.Importe_Descuento, "n"))
            End If

            ' The rate is formatted with no decimals, for example 18 prints "IGV (18%) ".
            monitor.WriteLine(("IGV (" & Format(Me.IGV, "n0") & "%) " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(lim_izq_total_izq) & Format(BE.Importe_Impuesto, "n").PadLeft(lim_izq_total))
            objPos.AgregaTotales(("IGV (" & Format(Me.IGV, "n0") & "%)" & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(lim_izq_total_izq), Format(BE.Importe_Impuesto, "n"))

            monitor.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(lim_izq_total_izq) & Format(BE.Importe_Total, "n").PadLeft(lim_izq_total))
            objPos.AgregaTotales(("TOTAL " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(lim_izq_total_izq), Format(BE.Importe_Total, "n"))
            monitor.WriteLine(StrDup(10, "=").PadLeft(cant_caracteres))
            objPos.LineasIgual()

            monitor.WriteLine(StrDup(cant_caracteres, " "))
            objPos.AgregarEspacioEnBlanco()

            ' The customer name goes only to the text file. The DNI line is added to both outputs
            ' only when S_Total exceeds importe_doc_obligatorio_pos. A missing or non-numeric
            ' setting makes CDbl throw, and the outer handler catches it.
            monitor.WriteLine(("Cliente: " & Aux_Desc).PadRight(cant_caracteres))
            If S_Total > CDbl(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                monitor.WriteLine(("    DNI: " & Aux_Identidad).PadRight(cant_caracteres))
                objPos.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(cant_caracteres))
            End If

            ' serie_Ref and Documento_Ref must convert to integers. For example serie "1" and
            ' number "123" print as "001-000123"; a non-numeric value throws into the outer
            ' handler.
            monitor.WriteLine(("Referencia: " & tipo_doc_Ref & " " & Format(CInt(serie_Ref), "000") & "-" & Format(CInt(Documento_Ref), "000000")).PadRight(cant_caracteres))
            objPos.TextoIzquierda(("Referencia: " & tipo_doc_Ref & " " & Format(CInt(serie_Ref), "000") & "-" & Format(CInt(Documento_Ref), "000000")).PadRight(cant_caracteres))

            monitor.WriteLine(("Fecha Ref.: " & Format(fecha_doc_referencia, "dd/MM/yyyy") & " ").PadRight(cant_caracteres))
            objPos.TextoIzquierda(("Fecha Ref.: " & Format(fecha_doc_referencia, "dd/MM/yyyy") & " ").PadRight(cant_caracteres))

            monitor.WriteLine(("Tienda: " & sucursal_origen).PadRight(cant_caracteres))
            objPos.TextoIzquierda(("Tienda: " & sucursal_origen).PadRight(cant_caracteres))

            monitor.WriteLine(StrDup(cant_caracteres, " "))
            objPos.AgregarEspacioEnBlanco()

            ' Only these note codes, or the one set in doc_ticket_notacredito, get the reference
            ' and the blank name, signature and DNI lines for the customer to fill in.
            If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then

                ' This test uses the form's Codigo_Documento_Ref, not BE's. Any code other than
                ' "001" or "002" prints no "Ref." line.
                If Codigo_Documento_Ref = "001" Then
                    monitor.WriteLine(("Ref. : FT / " & Documento_Ref).PadRight(cant_caracteres))
                    objPos.TextoIzquierda(("Ref. : F" & Documento_Ref).PadRight(cant_caracteres))
                ElseIf Codigo_Documento_Ref = "002" Then
                    monitor.WriteLine(("Ref. : BV / " & Documento_Ref).PadRight(cant_caracteres))
                    objPos.TextoIzquierda(("Ref. : B" & Documento_Ref).PadRight(cant_caracteres))
                End If

                monitor.WriteLine("Nombre : ")
                objPos.TextoIzquierda("Nombre : ")
                monitor.WriteLine(StrDup(cant_caracteres, "_"))
                objPos.LineasGuion()
                monitor.WriteLine(StrDup(cant_caracteres, " "))
                objPos.AgregarEspacioEnBlanco()

                monitor.WriteLine(StrDup(cant_caracteres, "_"))
                objPos.LineasGuion()
                monitor.WriteLine(StrDup(cant_caracteres, " "))
                objPos.AgregarEspacioEnBlanco()

                monitor.WriteLine("Firma : ")
                objPos.TextoIzquierda("Firma : ")
                monitor.WriteLine(StrDup(cant_caracteres, "_"))
                objPos.LineasGuion()
                monitor.WriteLine("D.N.I. : ")
                objPos.TextoIzquierda("D.N.I. : ")
                monitor.WriteLine(StrDup(cant_caracteres, "_"))
                objPos.LineasGuion()
                monitor.WriteLine(StrDup(cant_caracteres, " "))
                objPos.AgregarEspacioEnBlanco()
            End If

            monitor.WriteLine(StrDup(cant_caracteres, " "))
            objPos.AgregarEspacioEnBlanco()

            ' The user ID is padded to 22 characters and the date plus time to 16. The date comes
            ' from the note, but the time comes from the clock at print time, for example "9:05".
            monitor.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(Now(), "H:mm")).PadLeft(16))
            objPos.TextoIzquierda(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(Now(), "H:mm")).PadLeft(16))

            monitor.WriteLine(StrDup(cant_caracteres, "="))
            objPos.LineasIgual()

            ' The POS settings of the note's document type supply the footer text.
            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)

            ' VB compares Nothing equal to "", so a missing comment skips the footer. Otherwise
            ' the text is split on "|" and up to the first three parts print as centered lines,
            ' for example "A|B|C" gives three lines; any further parts are ignored.
            If BEDocumento.Comentario <> "" Then
                ArrStr = BEDocumento.Comentario.Split("|")
                If ArrStr.Length >= 2 Then

                    monitor.WriteLine(Centrar_Impresion(ArrStr(0), cant_caracteres))
                    objPos.TextoCentro(ArrStr(0))

                    monitor.WriteLine(Centrar_Impresion(ArrStr(1), cant_caracteres))
                    objPos.TextoCentro(ArrStr(1))

                    If ArrStr.Length >= 3 Then
                        monitor.WriteLine(Centrar_Impresion(ArrStr(2), cant_caracteres))
                        objPos.TextoCentro(ArrStr(2))
                    End If
                ElseIf ArrStr.Length = 1 Then
                    objPos.TextoCentro(ArrStr(0))
                    monitor.WriteLine(Centrar_Impresion(ArrStr(0), cant_caracteres))

                ElseIf ArrStr.Length = 0 Then
                    monitor.WriteLine(Centrar_Impresion(ArrStr(0), cant_caracteres))
                    objPos.TextoCentro(ArrStr(0))
                End If
            End If

            ' A barcode failure gets its own alert and does not stop the lines already written.
            ' The text is the note's number, for example "FC01-00000123".
            Try
                objPos.PrintCodigoBarra(BE.Documento, General.Conexion)
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", ex.Message)
            End Try
            End Using

        Catch ex As Exception
            ' Any earlier failure shows an alert and ends printing. The Using block still closes
            ' the file, leaving the lines written up to that point.
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The customer editor opens with key "-1" when the current customer is the generic one in
    ''' codigo_auxiliar_pos, and with that customer's code otherwise. After it returns, a
    ''' non-Nothing Resultado reruns the customer search with adding and editing allowed. Otherwise
    ''' the product panel is revalidated with False and 0.
    ''' </summary>
    Public Sub Cliente()
        If Aux_Codigo = CDbl(ConfigurationManager.AppSettings("codigo_auxiliar_pos")) Then
            Abrir_Formulario.mostrarForm("Man_Cliente_POS_Edit", "-1", General.eModulo.Ventas)
            If Not IsNothing([Resultado]) Then
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.CLIENTE_FILTRO
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = True
                busGeneral.Editar = True
                busGeneral.Buscar(True, CStr(0), 0)
            Else
                Me.Validar_Panel_Producto(False, 0)
            End If
        Else
            Abrir_Formulario.mostrarForm("Man_Cliente_POS_Edit", Aux_Codigo.ToString, General.eModulo.Ventas)
            If Not IsNothing([Resultado]) Then
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.CLIENTE_FILTRO
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = True
                busGeneral.Editar = True
                busGeneral.Buscar(True, CStr(0), 0)
            Else
                Me.Validar_Panel_Producto(False, 0)
            End If
        End If
    End Sub


    Private Sub btnVistaPrevia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVistaPrevia.ItemClick
        ' The flag is set before Imprimir runs so it can act on it, and nothing here resets it.
        flagPreImpreso = True
        Imprimir()
    End Sub

    ''' <summary>
    ''' Every row loses its return quantity, new quantity and new product code. With valor False the
    ''' row's quantity is also zeroed before Actualizar is called with its product and sequence, and
    ''' the row is unchecked.
    ''' </summary>
    Public Sub LimpiarTabla(Optional ByVal valor As Boolean = True)
        For Each Fila As DataRow In Tabla.Rows
            Fila("cant_devolver") = ""
            Fila("cantidad_new") = 0.0
            Fila("codigo_producto_new") = ""
            If Not valor Then
                Fila("cantidad") = 0.0
                Actualizar(Fila("codigo_producto"), Fila("secuencia"))
                Fila("Ok") = False
                Flag_Padre = ""
            End If
        Next
        ' AcceptChanges runs after the loop, so these resets are marked as the rows' original
        ' values and are not left as pending edits. The grid is then refreshed to show them.
        Tabla.AcceptChanges()
        GridView2.RefreshData()
    End Sub

End Class
