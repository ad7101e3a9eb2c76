' This code loads a cash-register collection document into the form and prints its tickets. Cargar
' reads the header, the detail lines and the payment table by Codigo_Movimiento_Caja into
' form-level fields. Ticket and the printing methods later read those same fields, so Cargar must
' run first. Each printing method writes a text file with printer control codes to the folder in
' ruta_impresion_pos. That file is sent to the port in puerto_impresion_pos only when the Imprimir
' argument is True. Validar_SedeCentral is separate: it builds the central-site connection string
' Con_SC.
Imports System.IO
Imports System.Threading
Imports System.Configuration

Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"


#End Region

#Region "Metodos"


    ''' <summary>
    ''' The central-site fields are blanked first, so they stay empty if Sede_Central_BL.Obtener
    ''' throws. BE_Sede is then read without a null check. Server, database, user and password each
    ''' pass through ClaveMostrar before being joined into the connection string.
    ''' </summary>
    Public Sub Validar_SedeCentral()

        Pto_Emision_SC = 0
        Server_SC = ""
        DB_SC = ""
        Usuario_SC = ""
        PWD_SC = ""

        BE_Sede = Sede_Central_BL.Obtener()

        Pto_Emision_SC = BE_Sede.Codigo_Punto_Emision

        Server_SC = ClaveMostrar(BE_Sede.Server)
        DB_SC = ClaveMostrar(BE_Sede.DB)
        Usuario_SC = ClaveMostrar(BE_Sede.Usuario)
        PWD_SC = ClaveMostrar(BE_Sede.PWD)

        Con_SC = "Data Source=" & Server_SC & ";Initial Catalog=" & DB_SC & ";User Id=" & Usuario_SC & ";Password=" & PWD_SC & ";"

    End Sub

    ''' <summary>
    ''' Codigo_Movimiento_Caja must already be set, because both the header and every table below
    ''' are fetched by that key.
    ''' </summary>
    Public Sub Cargar()

        deFecha.EditValue = Now

        BE = Documento_Caja_BL.ObtenerCabecera(Codigo_Movimiento_Caja)

        TipoCambio = BE.Tipo_Cambio
        lbTipoCambio.Caption = "Tipo de Cambio : " & Format(TipoCambio, "n3")

        Flag_DocManual = BE.Flag_DocManual
        Codigo_Documento = BE.Codigo_Documento
        Documento_Vta = BE.Documento
        ' Only codes 001, 002 and 003 set a caption. Any other document code leaves lbDocumento
        ' showing its previous text.
        If Codigo_Documento = "001" Then
            lbDocumento.Caption = "Factura Nº " & Documento_Vta
        ElseIf Codigo_Documento = "002" Then
            lbDocumento.Caption = "Boleta de Venta Nº " & Documento_Vta
        ElseIf Codigo_Documento = "003" Then
            lbDocumento.Caption = "Nota de Credito Nº " & Documento_Vta
        End If

        Codigo_Aux = BE.Codigo_Auxiliar
        ' And evaluates both sides. The auxiliary master record (type "01") is fetched only when
        ' both the header's description and its identity are empty. If only one is empty, the
        ' header values are used as they are, including the blank one.
        If BE.Descripcion_Auxiliar = "" And BE.Identidad_Auxiliar = "" Then
            BEAux = Auxiliar_BL.Obtener(Codigo_Aux, "01", False)
            Desc_Aux = BEAux.Auxiliar
            Identidad_Aux = BEAux.Numero_Identidad
        Else
            Desc_Aux = BE.Descripcion_Auxiliar
            Identidad_Aux = BE.Identidad_Auxiliar
        End If

        DockPanel2.Text = Desc_Aux

        txtDscto.EditValue = BE.Porcentaje_Descuento

        IGV = BE.Porcentaje_Impuesto

        Tabla = Documento_Caja_BL.Listar_Todos_Detalles(Codigo_Movimiento_Caja)
        GridControl1.DataSource = Tabla
        GridView2.BestFitColumns()
        colNombre.Width = 180

        ActualizarLabels()

        ' Date.MinValue is passed as both dates of the range.
        Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(Codigo_Movimiento_Caja, Date.MinValue, Date.MinValue)

        Dim filas() As DataRow
        Dim Fila As DataRow

        ' Contador keeps the row count from before the '000' rows are removed.
        Contador = Tabla_FPV.Rows.Count
        filas = Tabla_FPV.Select("codigo_forma_pagoventa='000'")

        For Each Fila In filas
            Fila.Delete()
        Next
        ' Delete only marks the rows. AcceptChanges removes them from Rows. Without it, the loop
        ' below would reach deleted rows, and reading their fields throws
        ' DeletedRowInaccessibleException.
        Tabla_FPV.AcceptChanges()

        Pago_Anterior = 0

        For Each Fila0 As DataRow In Tabla_FPV.Rows
            Fila0("nc_importe_total") = S_Total
            Fila0("nc_saldo") = 0.0
        Next

        ' The amount already paid is the document total minus the pending amount. For example, a
        ' total of 100 with 40 pending gives 60, which ImprimirTicket prints as "Pagos a cuenta"
        ' with 40 "Por Cobrar".
        Pago_Anterior = S_Total - _Pendiente

        ' The grid is bound to the table's columns with no rows, so payment entry starts empty.
        ' Ticket later reads whatever rows have been added to this same table.
        Tabla_FPV.Rows.Clear()
        GridControl2.DataSource = Tabla_FPV
        GridView1.BestFitColumns()

        ActualizarLabels()

        ActualizarLabelsPago()

    End Sub

    ''' <summary>
    ''' When usuario_id is "Q", each print job asks first. A dialog Tag other than "1" skips that
    ''' job entirely, and no file is written. Respuesta True prints, while False only writes the
    ''' file. Every other user prints all jobs directly.
    ''' </summary>
    Public Sub Ticket()

        If ConfigurationManager.AppSettings("usuario_id") = "Q" Then

            Dim ObjImpresion As New Mensaje_Confirmacion

            ObjImpresion.Titulo = "Imprimir"
            ObjImpresion.Mensaje = "Desea imprimir el Doc. Nº: " & Documento_Vta & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
            ObjImpresion.ShowDialog()
            If ObjImpresion.Tag = "1" Then
                If ObjImpresion.Respuesta = True Then
                    ImprimirTicket(Documento_Vta, True)
                Else
                    ImprimirTicket(Documento_Vta, False)
                End If
            End If

            ' A credit-note voucher is printed when at least one form-of-payment "004" row has a
            ' positive nc_diferencia, meaning part of the credit note remains.
            Dim Contador_FP As Integer = 0
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = "004" And row("nc_diferencia") > 0.0 Then
                    Contador_FP += 1
                End If
            Next

            If Contador_FP > 0 Then
                Dim ObjImpresionA As New Mensaje_Confirmacion

                ObjImpresionA.Titulo = "Imprimir"
                ObjImpresionA.Mensaje = "Desea imprimir la Nota de Credito a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                ObjImpresionA.ShowDialog()
                If ObjImpresionA.Tag = "1" Then
                    If ObjImpresionA.Respuesta = True Then
                        ImprimirticketAplicar(True)
                    Else
                        ImprimirticketAplicar(False)
                    End If
                End If
            End If

            ' The gift-card payment code comes from configuration, and its rows qualify only when
            ' gift_diferencia is positive.
            Dim Contador_FP_GCX As Integer = 0
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And row("gift_diferencia") > 0.0 Then
                    Contador_FP_GCX += 1
                End If
            Next

            If Contador_FP_GCX > 0 Then
                Dim ObjImpresionGCX As New Mensaje_Confirmacion

                ObjImpresionGCX.Titulo = "Imprimir"
                ObjImpresionGCX.Mensaje = "Desea imprimir el Gift Card a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                ObjImpresionGCX.ShowDialog()
                If ObjImpresionGCX.Tag = "1" Then
                    If ObjImpresionGCX.Respuesta = True Then
                        ImprimirticketGiftCardAplicar(True)
                    Else
                        ImprimirticketGiftCardAplicar(False)
                    End If
                End If
            End If

        Else
            ' The non-interactive path covers the same three jobs in the same order, always
            ' sending them to the printer.
            ImprimirTicket(Documento_Vta, True)

            Dim Contador_FP As Integer = 0
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = "004" And row("nc_diferencia") > 0.0 Then
                    Contador_FP += 1
                End If
            Next

            If Contador_FP > 0 Then
                ImprimirticketAplicar(True)
            End If

            Dim Contador_FP_GCX As Integer = 0
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And row("gift_diferencia") > 0.0 Then
                    Contador_FP_GCX += 1
                End If
            Next

            If Contador_FP_GCX > 0 Then
                ImprimirticketGiftCardAplicar(True)
            End If

        End If

    End Sub

    ''' <summary>
    ''' The file name is the folder setting followed by a random Single from Rnd, for example
    ''' "0.7055475.txt". Randomize reseeds from the system timer first. File.CreateText overwrites
    ''' any existing file with the same name.
    ''' </summary>
    Public Sub ImprimirTicket(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim objWriter As StreamWriter = Nothing
        Try

            Dim numDashes As Integer = 40
            Dim strFileName As String

            Randomize()
            strFileName = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objWriter = File.CreateText(strFileName)

            ' The cash-drawer command is written only when a cash ("001") payment row exists.
            Dim fila_caja() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='001'")

            If fila_caja.Length > 0 Then
                objWriter.WriteLine(Chr(&H1B) & "p" & 0) 'Saca una gaveta de dinero
            End If
            objWriter.WriteLine(Chr(&H1B) & "!" & Chr(17)) 'activa negrita y doble alto
            objWriter.WriteLine(Centrar_Impresion(Nombre_Tienda_PtoVta, numDashes))
            objWriter.WriteLine(Chr(&H1B) & "@") 'cancela negrita y doble alto
            objWriter.WriteLine(Centrar_Impresion(Razon_Social_PtoVta, numDashes))
            objWriter.WriteLine(Centrar_Impresion("RUC : " & RUC_PtoVta, numDashes))
            objWriter.WriteLine(Centrar_Impresion(Direccion_PtoVta, numDashes))
            objWriter.WriteLine(Centrar_Impresion("TELF. : " & Telefono_PtoVta, numDashes))
            objWriter.WriteLine(StrDup(numDashes, "="))
            objWriter.WriteLine(Centrar_Impresion("TICKET DE COBRANZA ", numDashes))
            objWriter.WriteLine(StrDup(numDashes, "="))
            objWriter.WriteLine(StrDup(numDashes, " "))
            objWriter.WriteLine(("Serie Impr. Nro. : " & ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(numDashes))

            ' A credit note (003) gets no "Pago de Ticket" line.
            If Codigo_Documento = "001" Then
                objWriter.WriteLine(("Pago de Ticket : FT " & NroDoc).PadRight(numDashes))
            ElseIf Codigo_Documento = "002" Then
                objWriter.WriteLine(("Pago de Ticket : BV " & NroDoc).PadRight(numDashes))
            End If

            objWriter.WriteLine("Fecha de Pago  : " & Fecha_Pago.Date)
            objWriter.WriteLine(StrDup(numDashes, "="))

            ' Labels are padded to 30 columns and amounts to 9, so each amount line fills 39 of
            ' the 40 columns.
            objWriter.WriteLine("Total Documento S/. ".PadLeft(30) & Format(S_Total, "n").PadLeft(9))

            If Pago_Anterior > 0 Then
                objWriter.WriteLine("Pagos a cuenta S/. ".PadLeft(30) & Format(Pago_Anterior, "n").PadLeft(9))
            End If

            objWriter.WriteLine(StrDup(10, "=").PadLeft(numDashes))

            ' The amount due is S_Total - Pago_Anterior, which for the example in Cargar is 100 -
            ' 60 = 40.
            objWriter.WriteLine("Por Cobrar S/. ".PadLeft(30) & Format(S_Total - Pago_Anterior, "n").PadLeft(9))

            objWriter.WriteLine(StrDup(10, "=").PadLeft(numDashes))

            Dim TotalTicket As Decimal = 0

            ' Foreign-currency cash ("02") shows the original amount in parentheses beside the
            ' converted importe_total. "000" rows print their absolute value and are skipped when
            ' zero. Other rows print abreviado, unless it equals " S/.", in which case they print
            ' the full forma_pagoventa name.
            For Each Fila As DataRow In Tabla_FPV.Rows
                If Fila("codigo_forma_pagoventa") = "001" And Fila("codigo_moneda") = "02" Then
                    objWriter.WriteLine((Fila("abreviado") & "(" & Format(Fila("importe"), "n") & ")").ToString.PadLeft(30) & Format(Fila("importe_total"), "n").PadLeft(9))
                ElseIf Fila("codigo_forma_pagoventa") = "001" And Fila("codigo_moneda") = "01" Then
                    objWriter.WriteLine(Fila("abreviado").ToString.PadLeft(30) & Format(Fila("importe_total"), "n").PadLeft(9))
                ElseIf Fila("codigo_forma_pagoventa") = "000" Then
                    If Math.Abs(Fila("importe_total")) > 0 Then
                        objWriter.WriteLine(Fila("abreviado").ToString.PadLeft(30) & Format(Math.Abs(Fila("importe_total")), "n").PadLeft(9))
                    End If
                ElseIf Fila("abreviado") <> " S/." Then
                    objWriter.WriteLine(Fila("abreviado").ToString.PadLeft(30) & Format(Fila("importe_total"), "n").PadLeft(9))
                Else
                    objWriter.WriteLine(Fila("forma_pagoventa").ToString.PadLeft(30) & Format(Fila("importe_total"), "n").PadLeft(9))
                End If

                TotalTicket = TotalTicket + Fila("importe_total")
            Next

            ' The remaining balance line appears only when SRecibir is positive.
            If SRecibir > 0 Then
                objWriter.WriteLine(StrDup(10, "=").PadLeft(numDashes))
                objWriter.WriteLine("Saldo por Cobrar S/. ".PadLeft(30) & Format(SRecibir, "n").PadLeft(9))

            End If

            objWriter.WriteLine(StrDup(numDashes, " "))

            objWriter.WriteLine(("Cliente: " & Desc_Aux).PadRight(numDashes))
            If Codigo_Documento = "001" Then
                objWriter.WriteLine(("    RUC: " & Identidad_Aux).PadRight(numDashes))
            End If
            objWriter.WriteLine(StrDup(numDashes, " "))
            ' The user is padded to 22 columns and the date and time to 16, so the footer fits
            ' within 40.
            objWriter.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (Fecha.Date & " " & Format(Fecha, "H:mm")).PadLeft(16))
            objWriter.WriteLine(Chr(&H1B) & "d" & Chr(8)) 'Avanzar papel para cortar
            objWriter.WriteLine(Chr(&H1B) & "i") 'Cortar Papel

            ' The writer is closed before printing, so the print command reads the complete,
            ' flushed file.
            objWriter.Close()

            If Imprimir = True Then

                ' Shell starts the print command in a hidden window and returns without waiting.
                ' The 3-second pause blocks this thread before the caller writes the next ticket.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & strFileName & """", AppWinStyle.Hide)
                Thread.Sleep(3000)
            End If

        Catch ex As Exception
            ' On any error only the message is shown. A partly written file is not removed.
            AlertControl1.Show(Me, "Error", ex.Message)
            If objWriter IsNot Nothing Then objWriter.Close()
        End Try
    End Sub

    ''' <summary>
    ''' All qualifying credit-note rows go into one file, and each gets its own header and paper
    ''' cut. Two such rows therefore print as two separate slips in a single print job.
    ''' </summary>
    Public Sub ImprimirticketAplicar(ByVal Imprimir As Boolean)
        Dim objWriter As StreamWriter = Nothing

        Try

            Dim numDashes As Integer = 40
            Dim strFileName As String

            Randomize()
            strFileName = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objWriter = File.CreateText(strFileName)


            For Each Fila_TFP As DataRow In Tabla_FPV.Rows

                If Fila_TFP("codigo_forma_pagoventa") = "004" And Fila_TFP("nc_diferencia") > 0.0 Then

                    objWriter.WriteLine(Chr(&H1B) & "!" & Chr(17)) 'activa negrita y doble alto
                    objWriter.WriteLine(Centrar_Impresion(Nombre_Tienda_PtoVta, numDashes))
                    objWriter.WriteLine(Chr(&H1B) & "@") 'cancela negrita y doble alto
                    objWriter.WriteLine(Centrar_Impresion(Razon_Social_PtoVta, numDashes))
                    objWriter.WriteLine(Centrar_Impresion("RUC : " & RUC_PtoVta, numDashes))
                    objWriter.WriteLine(Centrar_Impresion(Direccion_PtoVta, numDashes))
                    objWriter.WriteLine(Centrar_Impresion("TELF. : " & Telefono_PtoVta, numDashes))
                    objWriter.WriteLine(StrDup(numDashes, "="))
                    objWriter.WriteLine(Centrar_Impresion("DOCUMENTO POR APLICAR", numDashes))
                    objWriter.WriteLine(StrDup(numDashes, "="))
                    objWriter.WriteLine(StrDup(numDashes, " "))
                    ' Each slip shows the credit note's number, date and the remaining
                    ' nc_diferencia amount that the customer can use later.
                    objWriter.WriteLine(("DOC : NC " & Fila_TFP("nc_documento")).PadRight(numDashes))
                    objWriter.WriteLine(("FECHA : " & Fila_TFP("nc_fecha")).PadRight(numDashes))
                    objWriter.WriteLine(("IMPORTE : S/. " & Format(Fila_TFP("nc_diferencia"), "n")).PadRight(numDashes))
                    objWriter.WriteLine(StrDup(numDashes, " "))
                    objWriter.WriteLine(Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", numDashes))
                    objWriter.WriteLine(Centrar_Impresion("EN SU PROXIMA COMPRA", numDashes))
                    objWriter.WriteLine(Chr(&H1B) & "d" & Chr(8)) 'Avanzar papel para cortar
                    objWriter.WriteLine(Chr(&H1B) & "i") 'Cortar Papel

                End If

            Next

            ' As in ImprimirTicket, the file is closed before the print command runs. When no row
            ' qualifies, the file is empty.
            objWriter.Close()

            If Imprimir = True Then

                ' The same print command and 3-second pause used for the main ticket apply here.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & strFileName & """", AppWinStyle.Hide)

                Thread.Sleep(3000)

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message)
            If objWriter IsNot Nothing Then objWriter.Close()
        End Try

    End Sub

#End Region

End Class
