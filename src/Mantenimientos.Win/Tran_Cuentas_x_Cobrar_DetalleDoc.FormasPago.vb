' Manages the payment-method rows of the collection form. Each method adds or merges one row in
' Tabla_FPV for cash in soles or dollars, card payments, credit notes or gift cards, or removes
' the focused row, and then refreshes GridView1. Every new row fills all credit-note and gift-card
' columns, using blanks, zeros and DBNull where they do not apply, and takes its
' secuencia_movimiento from SiguienteSecuencia, which depends on the numbers already in the table.
' Credit notes and gift cards are looked up through business-logic classes and are rejected with
' an alert and Validar_PanelCobranza(False, 0) when they are missing, have no balance or are
' already used; otherwise they are applied only up to SRecibir. The balance left on a gift card is
' kept in gift_diferencia, which ImprimirticketGiftCardAplicar reads to write a receipt text file
' and, optionally, send it to the configured printer port.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Threading

Partial Public Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes one receipt block per gift-card row that still has a balance, all into a single text
    ''' file. When Imprimir is True it then sends the file to the printer port with the Windows
    ''' print command. The file is created and closed even when no row qualifies.
    ''' </summary>
    Public Sub ImprimirticketGiftCardAplicar(ByVal Imprimir As Boolean)
        Dim libro As IO.StreamWriter = Nothing
        Try
            ' Receipt line width, passed to Centrar_Impresion and used by StrDup and PadRight so
            ' the separator and header lines share the same width.
            Dim NumeroCaracteresxLinea As Integer = 40
            Dim dr_FPV As DataRow
            Dim Randomico As String

            Randomize()
            ' The file name joins the configured print folder with the text of a Rnd value, so
            ' each call normally writes a new file. Files are not deleted here.
            Randomico = Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & CStr(Rnd()) & ".txt"
            libro = IO.File.CreateText(Randomico)

            For Each dr_FPV In Tabla_FPV.Rows
                ' Only gift-card rows get a receipt, identified by the configured code and with
                ' gift_diferencia above zero, which GiftCard_Actualizar sets when the card keeps
                ' part of its balance. Both tests are always evaluated because And does not
                ' short-circuit.
                If dr_FPV("codigo_forma_pagoventa") = Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") And dr_FPV("gift_diferencia") > 0.0 Then
                    libro.WriteLine(Chr(27) & "!" & Chr(17)) 'DOBLE ANCHO + DOBLE ALTO
                    libro.WriteLine(Centrar_Impresion(Nombre_Tienda_PtoVta, CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(Chr(27) & "@") 'RESET

                    libro.WriteLine(Centrar_Impresion(Razon_Social_PtoVta, CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(Centrar_Impresion("RUC : " & RUC_PtoVta, CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(Centrar_Impresion(Direccion_PtoVta, CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(Centrar_Impresion("TELF. : " & Telefono_PtoVta, CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(StrDup(NumeroCaracteresxLinea, "="))
                    libro.WriteLine(Centrar_Impresion("GIFT CARD POR APLICAR", CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(StrDup(NumeroCaracteresxLinea, "="))


                    libro.WriteLine(StrDup(NumeroCaracteresxLinea, " "))


                    'datos cabecera
                    libro.WriteLine(("GIFT CARD : " & dr_FPV("gift_card")).PadRight(NumeroCaracteresxLinea))
                    libro.WriteLine(("FECHA     : " & dr_FPV("gift_fecha")).PadRight(NumeroCaracteresxLinea))
                    ' The printed amount is the balance left on the card after this payment,
                    ' formatted with the "n" number format.
                    libro.WriteLine(("IMPORTE   : S/. " & Format(dr_FPV("gift_diferencia"), "n")).PadRight(NumeroCaracteresxLinea))

                    libro.WriteLine(StrDup(NumeroCaracteresxLinea, " "))

                    libro.WriteLine(Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", CShort(NumeroCaracteresxLinea)))
                    libro.WriteLine(Centrar_Impresion("EN SU PROXIMA COMPRA", CShort(NumeroCaracteresxLinea)))

                    ' Printer control sequences that end each receipt block; they are written once
                    ' per qualifying row, so a file with several cards holds several blocks.
                    libro.WriteLine(Chr(27) & "d" & Chr(8))
                    libro.WriteLine(Chr(27) & "i")

                End If
            Next

            ' The writer must be closed before printing so the print command reads the complete
            ' file.
            libro.Close()

            If Imprimir Then
                ' Shell starts the command hidden and returns without waiting for it; the Sleep
                ' then blocks the form's thread for three seconds.
                Shell("print /d:" & Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & Randomico & Chr(34), AppWinStyle.Hide)
                Thread.Sleep(3000)
            End If

        Catch ex As Exception
            ' Any failure is shown as an alert instead of being raised, and the writer is closed
            ' here in case the normal Close was never reached.
            AlertControl1.Show(Me, "Error", ex.Message)
            If libro IsNot Nothing Then libro.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Removes the focused payment row after the user confirms in Mensaje_Confirmacion, and only
    ''' while the collection page is visible.
    ''' </summary>
    Public Sub EliminarFPV()

        ' Both conditions are evaluated. If the focused row has an empty code or the page is
        ' hidden, the "no record selected" alert is shown instead.
        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" And panelCobranza.PageVisible Then
            Dim M As New Mensaje_Confirmacion
            M.Titulo = "Eliminar"
            M.Mensaje = "Eliminar la Forma de Pago : " & GridView1.GetFocusedRowCellValue("forma_pagoventa")
            M.ShowDialog()

            ' The rows are deleted only when the dialog's Tag is "1" and Respuesta is True; any
            ' other outcome leaves the table unchanged.
            If M.Tag = "1" Then
                If M.Respuesta Then

                    Dim Nombre_FPV As String
                    Nombre_FPV = GridView1.GetFocusedRowCellValue("forma_pagoventa")

                    ' Rows are matched by secuencia_movimiento, which SiguienteSecuencia keeps
                    ' distinct from existing rows, so normally one row is removed. The value is
                    ' quoted as text in the filter.
                    Dim Filas As DataRow() = Tabla_FPV.Select("secuencia_movimiento='" & GridView1.GetFocusedRowCellValue("secuencia_movimiento") & "'")
                    For Each dr As DataRow In Filas
                        dr.Delete()
                    Next
                    Me.AlertControl1.Show(Me, "Eliminacion", "Se elimino la Forma de Pago : " & Nombre_FPV, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Delete only marks rows as deleted. AcceptChanges removes them from Rows, so later loops
        ' and the sequence numbering no longer see them. It also runs when nothing was
        ' deleted.
        Tabla_FPV.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
        ' The panel is revalidated on every path, including cancel and the error alert.
        Validar_PanelCobranza(False, 0)

    End Sub

    ''' <summary>
    ''' Adds a cash amount in soles. If a row with code "001" and currency "01" exists, the amount
    ''' is added to it and the method returns at once, before the grid refresh; otherwise a new row
    ''' is created. Both importe and importe_total receive Imp because no conversion is needed.
    ''' </summary>
    Public Sub EfectivoSoles_Actualizar(ByVal Imp As Decimal)

        For Each dr As DataRow In Tabla_FPV.Rows
            If dr("codigo_forma_pagoventa") = "001" And dr("codigo_moneda") = "01" Then
                dr("importe") += Imp
                dr("importe_total") += Imp
                Exit Sub
            End If
        Next

        Dim NewRow As DataRow = Tabla_FPV.NewRow
        NewRow("secuencia_movimiento") = SiguienteSecuencia()
        NewRow("codigo_forma_pagoventa") = "001"
        NewRow("codigo_moneda") = "01"
        NewRow("forma_pagoventa") = "EFECTIVO S/."
        NewRow("abreviado") = "EFECTIVO S/."
        NewRow("importe_total") = Imp
        NewRow("importe") = Imp

        'PARA EL CASO DE NOTA DE CREDITO - solo se iniciara con estos datos - no hay campos de NC en caja general
        NewRow("nc_documento") = ""
        NewRow("nc_fecha") = DBNull.Value
        NewRow("nc_importe_total") = 0.0
        NewRow("nc_saldo") = 0.0
        NewRow("nc_diferencia") = 0.0
        NewRow("nc_origen") = ""
        NewRow("codigo_movimiento_caja_ref") = 0 'solo para el caso de ser NC local
        NewRow("codigo_transaccion_ref") = 0 'solo para el caso de ser NC local
        NewRow("flag_nc_otro_pos") = "N"

        'PARA EL CASO DE GIFT CARD
        NewRow("gift_card") = ""
        NewRow("gift_fecha") = DBNull.Value
        NewRow("gift_importe_total") = 0.0
        NewRow("gift_saldo") = 0.0
        NewRow("gift_diferencia") = 0.0
        'AGREGAR DETALLE DE FPV
        Tabla_FPV.Rows.Add(NewRow)

        GridView1.RefreshData()
        GridView1.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Works like EfectivoSoles_Actualizar but for currency "02": importe keeps the dollar amount,
    ''' while importe_total holds it converted with TipoCambio. With Imp 10 and TipoCambio 3.5, a
    ''' new row gets importe 10 and importe_total 35; a later 5 raises them to 15 and 52.5.
    ''' </summary>
    Public Sub EfectivoDolares_Actualizar(ByVal Imp As Decimal)

        For Each dr As DataRow In Tabla_FPV.Rows
            If dr("codigo_forma_pagoventa") = "001" And dr("codigo_moneda") = "02" Then
                dr("importe") += Imp
                dr("importe_total") += Imp * TipoCambio
                Exit Sub
            End If
        Next

        Dim NewRow As DataRow = Tabla_FPV.NewRow
        NewRow("secuencia_movimiento") = SiguienteSecuencia()
        NewRow("codigo_forma_pagoventa") = "001"
        NewRow("codigo_moneda") = "02"
        NewRow("forma_pagoventa") = "EFECTIVO US$"
        NewRow("abreviado") = "EFECTIVO US$"
        NewRow("importe_total") = Imp * TipoCambio
        NewRow("importe") = Imp

        'PARA EL CASO DE NOTA DE CREDITO - solo se iniciara con estos datos - no hay campos de NC en caja general
        NewRow("nc_documento") = ""
        NewRow("nc_fecha") = DBNull.Value
        NewRow("nc_importe_total") = 0.0
        NewRow("nc_saldo") = 0.0
        NewRow("nc_diferencia") = 0.0
        NewRow("nc_origen") = ""
        NewRow("codigo_movimiento_caja_ref") = 0 'solo para el caso de ser NC local
        NewRow("codigo_transaccion_ref") = 0 'solo para el caso de ser NC local
        NewRow("flag_nc_otro_pos") = "N"

        'PARA EL CASO DE GIFT CARD
        NewRow("gift_card") = ""
        NewRow("gift_fecha") = DBNull.Value
        NewRow("gift_importe_total") = 0.0
        NewRow("gift_saldo") = 0.0
        NewRow("gift_diferencia") = 0.0

        'AGREGAR DETALLE DE FPV
        Tabla_FPV.Rows.Add(NewRow)

        GridView1.RefreshData()
        GridView1.BestFitColumns()

    End Sub

    Public Sub TarjetaCredito()
    End Sub

    ''' <summary>
    ''' Adds a card payment in soles for the method held in Codigo_Forma_PagoVenta, merging it into
    ''' that method's existing soles row when one exists. An amount above SRecibir is rejected with
    ''' an alert; an amount equal to SRecibir is accepted.
    ''' </summary>
    Public Sub TarjetaCredito_Actualizar(ByVal Imp As Decimal)
        If Imp > SRecibir Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_PanelCobranza(False, 0)
            Exit Sub
        End If

        For Each dr As DataRow In Tabla_FPV.Rows
            If dr("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta And dr("codigo_moneda") = "01" Then
                dr("importe") += Imp
                dr("importe_total") += Imp
                Exit Sub
            End If
        Next

        Dim NewRow As DataRow = Tabla_FPV.NewRow
        NewRow("secuencia_movimiento") = SiguienteSecuencia()
        NewRow("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta
        NewRow("codigo_moneda") = "01"
        ' The labels come from the form's Forma_PagoVenta fields, with the soles suffix appended.
        NewRow("forma_pagoventa") = Forma_PagoVenta & " S/."
        NewRow("abreviado") = Forma_PagoVenta_Abreviado & " S/."
        NewRow("importe_total") = Imp
        NewRow("importe") = Imp

        'PARA EL CASO DE NOTA DE CREDITO - solo se iniciara con estos datos - no hay campos de NC en caja general
        NewRow("nc_documento") = ""
        NewRow("nc_fecha") = DBNull.Value
        NewRow("nc_importe_total") = 0.0
        NewRow("nc_saldo") = 0.0
        NewRow("nc_diferencia") = 0.0
        NewRow("nc_origen") = ""
        NewRow("codigo_movimiento_caja_ref") = 0 'solo para el caso de ser NC local
        NewRow("codigo_transaccion_ref") = 0 'solo para el caso de ser NC local
        NewRow("flag_nc_otro_pos") = "N"

        'PARA EL CASO DE GIFT CARD
        NewRow("gift_card") = ""
        NewRow("gift_fecha") = DBNull.Value
        NewRow("gift_importe_total") = 0.0
        NewRow("gift_saldo") = 0.0
        NewRow("gift_diferencia") = 0.0

        'AGREGAR DETALLE DE FPV
        Tabla_FPV.Rows.Add(NewRow)

        GridView1.RefreshData()
        GridView1.BestFitColumns()

    End Sub

    Public Sub NotaCredito()
    End Sub

    ''' <summary>
    ''' Applies a credit note as payment. With Flag_Local the note is looked up through
    ''' Documento_Caja_BL, otherwise through Documento_Caja_Sede_Central_BL using Con_SC. In both
    ''' cases it must exist, have a positive balance and not already be in the table; if not, the
    ''' method alerts, revalidates the panel and adds nothing.
    ''' </summary>
    Public Sub NotaCredito_Actualizar(ByVal Flag_Local As Boolean)
        ActualizarLabelsPago()
        If Flag_Local Then
            ' Searches Documento_NC with type "003" and a filter that excludes state '05'.
            ' Documento_NC is then overwritten with the result, so an empty result marks a missing
            ' note.
            BE = Documento_Caja_BL.ObtenerCabecera_Documento(Documento_NC, "003", Flag_DocManual_NC, "CODIGO_ESTADO<>'05'")

            Documento_NC = BE.Documento
            Fecha_NC = BE.Fecha
            Saldo_NC = BE.Saldo
            Codigo_Movimiento_Caja_Ref = BE.Codigo_Movimiento_Caja
            ' A local note is identified by its cash movement, so the central transaction
            ' reference is set to zero.
            Codigo_Transaccion_Ref = 0

            If Documento_NC = "" Then
                AlertControl1.Show(Me, "Error", "No existe el Nro. Nota de Credito", "error", My.Resources.problema)
                Validar_PanelCobranza(False, 0)
                Exit Sub
            End If

            If BE.Saldo <= 0 Then
                AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                Validar_PanelCobranza(False, 0)
                Exit Sub
            End If

            For Each dr As DataRow In Tabla_FPV.Rows
                If dr("codigo_forma_pagoventa") = "004" Then
                    ' A note counts as already used when a "004" row has the same document and the
                    ' same cash movement reference.
                    If dr("nc_documento") = BE.Documento And dr("codigo_movimiento_caja_ref") = BE.Codigo_Movimiento_Caja Then
                        AlertControl1.Show(Me, "Error", "No puede pagar con la misma Nota de Credito dos veces", "error", My.Resources.problema)
                        Validar_PanelCobranza(False, 0)
                        Exit Sub
                    End If
                End If
            Next
        Else
            BE_Central = Documento_Caja_Sede_Central_BL.ObtenerCabecera_Documento(Numero_Serie, Numero_Documento, "003", Flag_DocManual_NC, 0, Con_SC)


            ' The document text is built from a zero-padded series and number; for example, series
            ' 1 and number 245 give "001-0000245", the form stored in nc_documento.
            Documento_NC = BE_Central.Numero_Serie.ToString("000") & "-" & BE_Central.Numero_Documento.ToString("0000000")
            Fecha_NC = BE_Central.Fecha_Documento
            Saldo_NC = BE_Central.Saldo
            Codigo_Movimiento_Caja_Ref = 0
            Codigo_Transaccion_Ref = BE_Central.Codigo_Transaccion

            ' The cancelled state "05" is checked before existence; a Numero_Documento of 0 means
            ' no note was found.
            If BE_Central.Codigo_Estado = "05" Then
                AlertControl1.Show(Me, "Error", "No se puede usar una Nota de Credito anulada ", "error", My.Resources.problema)
                Validar_PanelCobranza(False, 0)
                Exit Sub
            End If

            If BE_Central.Numero_Documento = 0 Then
                AlertControl1.Show(Me, "Error", "No existe el Nro. Nota de Credito", "error", My.Resources.problema)
                Validar_PanelCobranza(False, 0)
                Exit Sub
            End If

            If BE_Central.Saldo <= 0 Then
                AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                Validar_PanelCobranza(False, 0)
                Exit Sub
            End If

            For Each dr As DataRow In Tabla_FPV.Rows
                If dr("codigo_forma_pagoventa") = "004" Then
                    ' For central notes the duplicate test uses the document text and
                    ' codigo_transaccion_ref instead of the cash movement.
                    If dr("nc_documento") = Documento_NC And dr("codigo_transaccion_ref") = BE_Central.Codigo_Transaccion Then
                        AlertControl1.Show(Me, "Error", "No puede pagar con la misma Nota de Credito dos veces", "error", My.Resources.problema)
                        Validar_PanelCobranza(False, 0)
                        Exit Sub
                    End If
                End If
            Next
        End If

        Dim Diferencia As Decimal = 0
        Dim NewRow As DataRow

        NewRow = Tabla_FPV.NewRow
        NewRow("gift_card") = ""
        NewRow("gift_fecha") = DBNull.Value
        NewRow("gift_importe_total") = 0.0
        NewRow("gift_saldo") = 0.0
        NewRow("gift_diferencia") = 0.0
        NewRow("nc_documento") = Documento_NC
        NewRow("nc_fecha") = Fecha_NC.Date
        ' nc_importe_total holds SRecibir and nc_saldo holds the note's balance; the smaller of
        ' the two becomes the payment. With SRecibir 80 and a balance of 100, the row pays 80 and
        ' nc_diferencia keeps 20. With SRecibir 150, it pays 100 and nc_diferencia is 0.
        NewRow("nc_importe_total") = SRecibir
        NewRow("nc_saldo") = Saldo_NC
        If NewRow("nc_importe_total") >= NewRow("nc_saldo") Then
            NewRow("nc_diferencia") = 0.0
            Diferencia = NewRow("nc_saldo")
        Else
            NewRow("nc_diferencia") = NewRow("nc_saldo") - NewRow("nc_importe_total")
            Diferencia = NewRow("nc_importe_total")
        End If

        NewRow("nc_origen") = Origen_NC
        NewRow("codigo_movimiento_caja_ref") = Codigo_Movimiento_Caja_Ref
        NewRow("codigo_transaccion_ref") = Codigo_Transaccion_Ref

        ' flag_nc_otro_pos is the opposite of Flag_Origen_NC: "S" gives "N", and any other value
        ' gives "S".
        If Flag_Origen_NC = "S" Then
            NewRow("flag_nc_otro_pos") = "N"
        Else
            NewRow("flag_nc_otro_pos") = "S"
        End If

        NewRow("secuencia_movimiento") = SiguienteSecuencia()
        NewRow("codigo_forma_pagoventa") = "004"
        NewRow("codigo_moneda") = "01"
        NewRow("forma_pagoventa") = "PAGO CON NC/" & Documento_NC & " S/."
        NewRow("abreviado") = "PAGO CON NC/" & Documento_NC & " S/."
        NewRow("importe_total") = Diferencia
        NewRow("importe") = Diferencia
        'AGREGAR DETALLE DE FPV
        Tabla_FPV.Rows.Add(NewRow)

        GridView1.RefreshData()
        GridView1.BestFitColumns()

    End Sub

    Public Sub GiftCard()
    End Sub

    ''' <summary>
    ''' Applies a gift card fetched from the central store by its Gift_Card number. Its balance is
    ''' Ingresos minus Egresos and must be positive, and a card already present in a gift-card row
    ''' is rejected.
    ''' </summary>
    Public Sub GiftCard_Actualizar()
        'Buscar Gift Card
        ActualizarLabelsPago()
        BEGiftCard = Gift_Card_Sede_Central_BL.Obtener_Cabecera(Gift_Card, Con_SC)

        If BEGiftCard.Gift_Card = "" Then
            AlertControl1.Show(Me, "Error", "No existe el Nro. Gift Card", "error", My.Resources.problema)
            Validar_PanelCobranza(False, 0)
            Exit Sub
        End If

        If BEGiftCard.Ingresos - BEGiftCard.Egresos <= 0 Then
            AlertControl1.Show(Me, "Error", "El Nro. Gift Card no tiene saldo por cobrar", "error", My.Resources.problema)
            Validar_PanelCobranza(False, 0)
            Exit Sub
        End If

        Dim Diferencia As Decimal = 0

        For Each dr As DataRow In Tabla_FPV.Rows
            ' Rows are recognized as gift cards by the code in the codigo_gift_card_pos setting.
            ' The same value is written into codigo_forma_pagoventa below and is tested again by
            ' the ticket printing.
            If dr("codigo_forma_pagoventa") = Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                If dr("gift_card") = BEGiftCard.Gift_Card Then
                    AlertControl1.Show(Me, "Error", "No puede pagar con el mismo Gift Card dos veces", "error", My.Resources.problema)
                    Validar_PanelCobranza(False, 0)
                    Exit Sub
                End If
            End If
        Next
        Dim newrow As DataRow
        newrow = Tabla_FPV.NewRow

        newrow("nc_documento") = ""
        newrow("nc_fecha") = DBNull.Value
        newrow("nc_importe_total") = 0.0
        newrow("nc_saldo") = 0.0
        newrow("nc_diferencia") = 0.0
        newrow("nc_origen") = ""
        newrow("codigo_movimiento_caja_ref") = 0 'solo para el caso de ser NC local
        newrow("codigo_transaccion_ref") = 0 'solo para el caso de ser NC local
        newrow("flag_nc_otro_pos") = "N"
        'PARA EL CASO DE GIFT CARD
        newrow("gift_card") = BEGiftCard.Gift_Card
        newrow("gift_fecha") = BEGiftCard.Fecha_Creacion.Date
        ' Uses the same split as for credit notes. With SRecibir 50 and a balance of 120, importe
        ' is 50 and gift_diferencia is 70, which ImprimirticketGiftCardAplicar prints. With
        ' SRecibir 200, the whole 120 is used and gift_diferencia is 0.
        newrow("gift_importe_total") = SRecibir
        newrow("gift_saldo") = BEGiftCard.Ingresos - BEGiftCard.Egresos
        If newrow("gift_importe_total") >= newrow("gift_saldo") Then
            newrow("gift_diferencia") = 0.0
            Diferencia = newrow("gift_saldo")
        Else
            newrow("gift_diferencia") = newrow("gift_saldo") - newrow("gift_importe_total")
            Diferencia = newrow("gift_importe_total")
        End If
        newrow("secuencia_movimiento") = SiguienteSecuencia()
        newrow("codigo_forma_pagoventa") = Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos")
        newrow("codigo_moneda") = "01"
        newrow("forma_pagoventa") = "GIFT Nro " & BEGiftCard.Gift_Card & " S/."
        newrow("abreviado") = "GIFT Nro " & BEGiftCard.Gift_Card & " S/."
        newrow("importe_total") = Diferencia
        newrow("importe") = Diferencia
        'AGREGAR DETALLE DE FPV
        Tabla_FPV.Rows.Add(newrow)

        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Returns one more than the highest secuencia_movimiento in Tabla_FPV. On an empty table
    ''' Compute gives DBNull, whose text is empty, and Val turns that into 0, so the first row gets
    ''' 1. With rows numbered 1, 2 and 5, the next number is 6.
    ''' </summary>
    Private Function SiguienteSecuencia() As Integer
        Return CInt(Val(Tabla_FPV.Compute("MAX(secuencia_movimiento)", "").ToString())) + 1
    End Function

End Class
