' Saves a merchandise layaway (separación) from the retail quick-sale form, and builds an
' integer-rounded invoice table from the cart. Separacion_Guardar checks the client and the
' vendor, then asks through a dialog whether money is taken and when the goods are picked up. If
' money is taken it calls Cobrar; otherwise it calls Separacion_Grabar_Cabecera directly. That
' routine fills the shared BESep entity and calls Separacion_Grabar_Detalle and
' Separacion_Grabar_Movimiento to attach the cart and payment rows, then saves through
' Documento_Separacion_BL.Nuevo. The form fields Flag_Dinero_Sep and Fecha_Recojo_Sep, set from
' the dialog, decide the movements, any follow-up sale document and the ticket printing.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.Win.Reportes

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Imports System.Configuration
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Imports System.Speech.Synthesis
Imports System.Drawing.Image


Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Imprimir_Factura_Matricial(ByVal NroDoc As String)
        Try
            Dim Tabla_Reporte As New DataTable
            ' Rows are appended to whatever table Listar_Todos_Factura(False) returns, so its
            ' columns must include every name set in the loop.
            Tabla_Reporte = Rpt_Ventas_Caja_BL.Listar_Todos_Factura(False)
            Dim Row As DataRow

            For Each Fila2 As DataRow In Tabla.Rows
                Dim PU As Decimal

                ' PU is the unit price less its percentage discount, for example 999 at 10% gives
                ' 999 - 99.9 = 899.1. The setting rounds it here to 899, and it is rounded again
                ' when stored.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    PU = Math.Round(Fila2.Item("precio_unitario") - ((Fila2.Item("porcentaje_descuento") / 100) * Fila2.Item("precio_unitario")))
                Else
                    PU = Fila2.Item("precio_unitario") - ((Fila2.Item("porcentaje_descuento") / 100) * Fila2.Item("precio_unitario"))
                End If

                Row = Tabla_Reporte.NewRow
                Row.Item("documento") = NroDoc
                Row.Item("fecha") = BE.Fecha
                Row.Item("descripcion_auxiliar") = BE.Descripcion_Auxiliar
                Row.Item("identidad_auxiliar") = BE.Identidad_Auxiliar
                Row.Item("direccion_auxiliar") = Me.Aux_Direccion
                ' The header amounts repeat on every detail row. The advance Imp_Adelantado is
                ' taken off the subtotal and the total, and the subtotal also drops the non-taxed
                ' amount. Math.Round with no digits rounds to a whole number and sends halves to
                ' the even neighbour, so 2.5 becomes 2.
                Row.Item("cab_importe_subtotal") = Math.Round(BE.Importe_SubTotal - (Imp_Adelantado) - BE.Importe_InAfecto)
                Row.Item("cab_importe_impuesto") = Math.Round(BE.Importe_Impuesto)
                Row.Item("cab_importe_total") = Math.Round(BE.Importe_Total - Imp_Adelantado)
                Row.Item("cantidad") = Math.Round(Fila2.Item("cantidad"))
                Row.Item("codigo_producto") = Fila2.Item("codigo_producto")
                Row.Item("producto") = Fila2.Item("producto")
                Row.Item("precio_unitario") = Math.Round(PU)
                Row.Item("det_importe_total") = Math.Round(Fila2.Item("importe_subtotal"))
                ' The amount in words is built from the already rounded total, so it matches the
                ' figure in the row.
                Row.Item("numeros_letras") = TelviZo.BusinessEntities.Definiciones.Numeros_Letras(Row.Item("cab_importe_total")) + " PESOS"

                Tabla_Reporte.Rows.Add(Row)
            Next
            ' Marks the added rows as unchanged.
            Tabla_Reporte.AcceptChanges()

        Catch ex As Exception
            ' Any failure is only shown in an alert and is not rethrown.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Separacion_Guardar()
        If Validar() = False Then Return

        ' An Aux_Codigo equal to the configured default POS client means no real client was
        ' chosen. A layaway is refused in that case, and the client button and panel are switched
        ' on so the user can pick one.
        If Me.Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado nigun cliente", "error", My.Resources.problema)
            btnCliente.Checked = True

            Validar_Panel_Producto(True, 3)
            Return
        End If

        ' For a String, = Nothing is also true when the code is empty, so a blank vendor is
        ' rejected too.
        If Me.Vend_Codigo = Nothing Then
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado nigun vendedor", "error", My.Resources.problema)
            btnVendedor.Checked = True

            Validar_Panel_Producto(True, 2)
            Return
        End If

        Dim Msg As New SeparacionGuardar
        Msg.ShowDialog()
        Msg.Focus()

        ' Only Tag "1" confirms the dialog. Any other close returns to the product panel with
        ' (False, 0).
        If Msg.Tag = "1" Then
            Flag_Dinero_Sep = Msg.Flag_Dinero
            Fecha_Recojo_Sep = Msg.Fecha_Recojo

            ' Without money the header is saved at once with an empty document code, and no sale
            ' document follows because Flag_Dinero_Sep is False.
            If Flag_Dinero_Sep = True Then
                Cobrar()
            Else
                Separacion_Grabar_Cabecera("")
            End If
        Else
            Validar_Panel_Producto(False, 0)
        End If
        Msg.Dispose()
    End Sub

    Public Sub Separacion_Grabar_Cabecera(ByVal Cod_Doc As String)
        Try

            ' Runs before the form totals are read into BESep.
            Actualizar_Labels()

            BESep.Fecha = Now
            BESep.Codigo_Documento = ""
            BESep.Documento = ""
            BESep.Codigo_Auxiliar = Me.Aux_Codigo
            BESep.Codigo_Moneda = "01"

            BESep.Porcentaje_Impuesto = IGV
            ' Format with "n" turns each amount into text with two decimals, which is then
            ' assigned back, so the stored amounts are cut to cents, for example 118.456 becomes
            ' 118.46.
            BESep.Importe_SubTotal = Format((Me.S_Total - Me.Impuesto), "n")
            BESep.Importe_Impuesto = Format(Me.Impuesto, "n")
            BESep.Importe_Descuento = Format(Me.txtDsctoPrecio.EditValue, "n")
            BESep.Importe_Total = Format((Me.Total + Me.Impuesto), "n")
            BESep.Codigo_Cajero_Venta = Me.Vend_Codigo
            BESep.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
            BESep.Porcentaje_Descuento = Format(Me.txtDsctoPorc.EditValue, "n")

            BESep.Codigo_Almacen = ConfigurationManager.AppSettings("codigo_almacen_pos")
            BESep.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
            BESep.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
            BESep.Fecha_Recojo = Fecha_Recojo_Sep
            BESep.IdAuditoria = 0

            ' Both helpers replace lists on BESep, so they must run before Nuevo is called.
            Separacion_Grabar_Detalle()

            If Flag_Dinero_Sep = True Then
                ' SPago becomes the layaway amount only when money was taken. Otherwise the amount
                ' is 0 and no payment movements are built.
                BESep.Importe_Separacion = SPago
                Separacion_Grabar_Movimiento()
            Else
                BESep.Importe_Separacion = 0
            End If

            ' A positive result is the new layaway number, which is used for the ticket and as
            ' Codigo_Movimiento_Sep. Zero or less means nothing was saved, and the form keeps its
            ' data.
            Dim Resultado As Integer = TelviZo.BusinessLogic.Documento_Separacion_BL.Nuevo(BESep)

            If Resultado > 0 Then
                Me.AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Separacion de Mercaderia", "Ok", My.Resources.ok)

                ' #12:00:00 AM# is the default Date value, that is, no pickup date. An empty code
                ' calls Grabar_Documento_Venta(True). Codes 001 and 002 call
                ' Grabar_Documento_Venta(False), but only after Validar_Documento passes. Any
                ' other code creates no sale document.
                If Flag_Dinero_Sep = True And Fecha_Recojo_Sep <> #12:00:00 AM# Then
                    Codigo_Movimiento_Sep = Resultado
                    If Cod_Doc = "" Then
                        Grabar_Documento_Venta(True)
                    ElseIf Cod_Doc = "001" Then
                        If Validar_Documento("001") Then Grabar_Documento_Venta(False)
                    ElseIf Cod_Doc = "002" Then
                        If Validar_Documento("002") Then Grabar_Documento_Venta(False)
                    End If
                End If

                ' Only user Q is asked. Yes prints with True, and No passes False, which the
                ' message says sends the print to the configured file. Closing the dialog without
                ' Tag "1" prints nothing. Every other user prints directly with True.
                If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    Dim Msg As New Mensaje_Confirmacion
                    Msg.Titulo = "Imprimir"
                    Msg.Mensaje = "Desea imprimir Separacion de Mercaderia Nº: " & Resultado & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                    Msg.ShowDialog()
                    If Msg.Tag = "1" Then
                        If Msg.Respuesta = True Then
                            Separacion_Imprimir_Ticket(Resultado, True)
                        Else
                            Separacion_Imprimir_Ticket(Resultado, False)
                        End If
                    End If
                    Msg.Dispose()
                Else
                    Separacion_Imprimir_Ticket(Resultado, True)
                End If

                ' The form is cleared only after a successful save.
                Limpiar()
            Else
                Me.AlertControl1.Show(Me, "Error", "No se grabo la Separacion de Mercaderia", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Separacion_Grabar_Detalle()
        Dim lista As New List(Of Documento_Separacion_BE.DetalleBE)
        Dim ent As Documento_Separacion_BE.DetalleBE

        For Each Fila As DataRow In Tabla.Rows
            ent = New Documento_Separacion_BE.DetalleBE
            ent.Secuencia = Fila.Item("secuencia")
            ent.Codigo_Producto = Fila.Item("codigo_producto")
            ent.Cantidad = Fila.Item("cantidad")
            ent.Precio_Unitario = Fila.Item("precio_unitario")
            ent.Porcentaje_Descuento = Fila.Item("porcentaje_descuento")
            ' The detail subtotal is the row's importe_subtotal minus its importe_impuesto, for
            ' example 119.00 - 19.00 gives 100.00.
            ent.Importe_SubTotal = Format((Fila.Item("importe_subtotal") - Fila.Item("importe_impuesto")), "n")
            ent.Importe_Impuesto = Format(Fila.Item("importe_impuesto"), "n")
            ent.Importe_Total = Format(Fila.Item("importe_total"), "n")
            ent.Cantidad_Regalo = Fila.Item("cantidad_regalo")
            ent.Precio_Unitario_Real = Fila.Item("precio_unitario_real")
            ent.Porc_Descuento_Real = Fila.Item("porc_descuento_real")
            ent.Glosa_Descuento = Fila.Item("glosa_descuento")
            lista.Add(ent)
        Next

        ' Replaces any earlier detail list, and an empty cart gives an empty list.
        BESep.Detalles = lista
    End Sub

    Public Sub Separacion_Grabar_Movimiento()
        Dim Count As Integer = 0
        Dim lista As New List(Of Documento_Separacion_BE.MovimientoBE)
        Dim ent As Documento_Separacion_BE.MovimientoBE

        ' Rows whose importe_total is zero are skipped and use up no sequence number, so amounts
        ' 0, 50 and 30 become sequences 1 and 2. The stored amount comes from the importe column.
        For Each Fila As DataRow In Tabla_FPV.Rows
            If Fila.Item("importe_total") <> 0.0 Then
                ent = New Documento_Separacion_BE.MovimientoBE
                Count = Count + 1
                ent.Secuencia_Movimiento = Count
                ' Each movement takes the current time and the configured POS exchange rate.
                ent.Fecha = Now
                ent.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
                ent.Codigo_Forma_PagoVenta = Fila.Item("codigo_forma_pagoventa")
                ent.Codigo_Moneda = Fila.Item("codigo_moneda")
                ent.Importe_Total = Fila.Item("importe")
                lista.Add(ent)
            End If
        Next

        BESep.Movimientos = lista
    End Sub

End Class
