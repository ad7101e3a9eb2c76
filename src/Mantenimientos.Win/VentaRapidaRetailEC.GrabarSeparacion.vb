' Saves a layaway ("separación") of the goods in the current sale, and also builds an invoice
' print table from the same sale data. Separacion_Guardar checks the client and seller, then asks
' in a dialog whether money is taken and for a pickup date, and goes either to Cobrar or straight
' to Separacion_Grabar_Cabecera. That header routine fills the shared BESep entity from form
' fields and config. It calls the detail builder, and the movement builder when money is taken,
' which copy rows from Tabla and Tabla_FPV into BESep. It then persists BESep through
' Documento_Separacion_BL.Nuevo, prints a ticket and clears the form.
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Imprimir_Factura_Matricial(ByVal NroDoc As String)
        Try
            Dim dFila As DataRow
            Dim Tabla_D As New DataTable
            Dim Precio_sin_impuesto As Decimal
            ' Tabla_D takes its column layout from Listar_Todos_Factura(False), so each column
            ' name set below must exist in that result.
            Tabla_D = Rpt_Ventas_Caja_BL.Listar_Todos_Factura(False)

            For Each FilaP As DataRow In Tabla.Rows
                ' When config "redondea_igv_pos" is "S", the discounted unit price is rounded to
                ' whole units, e.g. 999 with 10% gives 899.1, stored as 899. Math.Round uses
                ' banker's rounding by default, so a 0.5 fraction rounds to the even neighbour.
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Precio_sin_impuesto = Math.Round(FilaP("precio_unitario") - ((FilaP("porcentaje_descuento") / 100) * FilaP("precio_unitario")))
                Else
                    Precio_sin_impuesto = FilaP("precio_unitario") - ((FilaP("porcentaje_descuento") / 100) * FilaP("precio_unitario"))
                End If

                dFila = Tabla_D.NewRow
                dFila.Item("documento") = NroDoc
                dFila.Item("fecha") = BE.Fecha

                dFila.Item("descripcion_auxiliar") = BE.Descripcion_Auxiliar
                dFila.Item("identidad_auxiliar") = BE.Identidad_Auxiliar
                dFila.Item("direccion_auxiliar") = Aux_Direccion
                ' Header amounts are repeated on every line row. The advance Imp_Adelantado is
                ' taken off subtotal and total but not off tax, and all three are rounded to whole
                ' units.
                dFila.Item("cab_importe_subtotal") = Math.Round(BE.Importe_SubTotal - Imp_Adelantado)
                dFila.Item("cab_importe_impuesto") = Math.Round(BE.Importe_Impuesto)
                dFila.Item("cab_importe_total") = Math.Round(BE.Importe_Total - Imp_Adelantado)

                dFila.Item("cantidad") = Math.Round(FilaP("cantidad"))
                dFila.Item("codigo_producto") = FilaP("codigo_producto")
                dFila.Item("producto") = FilaP("producto")
                dFila.Item("precio_unitario") = Math.Round(Precio_sin_impuesto)
                dFila.Item("det_importe_total") = Math.Round(FilaP("importe_subtotal"))

                ' The amount in words is built from the rounded net total, with " PESOS" appended.
                dFila.Item("numeros_letras") = Definiciones.Numeros_Letras(dFila.Item("cab_importe_total")) & " PESOS"
                Tabla_D.Rows.Add(dFila)
            Next
            Tabla_D.AcceptChanges()

        Catch ex As Exception
            ' Any failure shows an alert, and the partly built table is dropped.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Separacion_Guardar()
        ' Guards run in order: general validation, then a real client, then a seller. Each failure
        ' opens the matching panel (3 for client, 2 for seller) and stops.
        If Validar() = False Then
            Exit Sub
        End If
        ' A layaway may not use the configured default POS client code.
        If Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado nigun cliente",
                               "error", My.Resources.problema)
            btnCliente.Checked = True
            Validar_Panel_Producto(True, 3)
            Exit Sub
        End If
        If Vend_Codigo = 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado nigun vendedor",
                               "error", My.Resources.problema)
            btnVendedor.Checked = True
            Validar_Panel_Producto(True, 2)
            Exit Sub
        End If

        Dim frm As SeparacionGuardar
        'Instanciando el Formulario
        frm = New SeparacionGuardar
        ' The modal dialog sets Tag to "1" on confirm. Its money flag and pickup date are copied
        ' into form fields that Separacion_Grabar_Cabecera reads later.
        frm.ShowDialog()

        frm.Focus()
        If frm.Tag = "1" Then
            Flag_Dinero_Sep = frm.Flag_Dinero
            Fecha_Recojo_Sep = frm.Fecha_Recojo
            ' Without money taken, the header is saved at once with an empty Cod_Doc.
            If Flag_Dinero_Sep Then
                Cobrar()
            Else
                Separacion_Grabar_Cabecera("")
            End If
        Else
            ' On cancel, the product panel is restored.
            Validar_Panel_Producto(False, 0)
        End If
        ' The dialog is disposed only after its properties have been read.
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Cod_Doc picks the sale document written after saving: "" calls Grabar_Documento_Venta(True),
    ''' and "001" or "002" call it with False after Validar_Documento passes. Any other value writes
    ''' none.
    ''' </summary>
    Public Sub Separacion_Grabar_Cabecera(ByVal Cod_Doc As String)
        Try
            ' Actualizar_Labels runs before S_Total, Impuesto and Total are read below.
            Actualizar_Labels()
            BESep.Fecha = Now
            BESep.Codigo_Documento = ""
            BESep.Documento = ""
            BESep.Codigo_Auxiliar = Aux_Codigo
            BESep.Codigo_Moneda = "01"
            BESep.Porcentaje_Impuesto = IGV
            ' The "n" format rounds to two decimals before assignment. Subtotal is S_Total minus
            ' tax (e.g. 119 - 19 = 100), while the total adds tax to Total.
            BESep.Importe_SubTotal = Format(S_Total - Impuesto, "n")
            BESep.Importe_Impuesto = Format(Impuesto, "n")
            BESep.Importe_Descuento = Format(txtDsctoPrecio.EditValue, "n")
            BESep.Importe_Total = Format(Total + Impuesto, "n")
            BESep.Codigo_Cajero_Venta = Vend_Codigo
            BESep.Tipo_Cambio = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")
            BESep.Porcentaje_Descuento = Format(txtDsctoPorc.EditValue, "n")
            BESep.Codigo_Almacen = System.Configuration.ConfigurationManager.AppSettings("codigo_almacen_pos")
            BESep.Codigo_Banco = System.Configuration.ConfigurationManager.AppSettings("codigo_banco")
            BESep.Cuenta_Banco = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco")
            BESep.Fecha_Recojo = Fecha_Recojo_Sep
            BESep.IdAuditoria = 0

            ' Details are always rebuilt. Movements are rebuilt only when money was taken;
            ' otherwise Importe_Separacion is 0 and BESep.Movimientos keeps whatever it already
            ' held.
            Separacion_Grabar_Detalle()
            If Flag_Dinero_Sep Then
                BESep.Importe_Separacion = SPago
                Separacion_Grabar_Movimiento()
            Else
                BESep.Importe_Separacion = 0
            End If

            ' Nuevo returns the new layaway number, and a value above zero means it was saved.
            Dim NumDoc As Integer = Documento_Separacion_BL.Nuevo(BESep)
            If NumDoc > 0 Then
                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la nueva Separacion de Mercaderia",
                                   "Ok", My.Resources.ok)
                ' A sale document is written only when money was taken and a pickup date was set,
                ' meaning it differs from the zero date #12:00:00 AM#.
                If Flag_Dinero_Sep And Fecha_Recojo_Sep <> #12:00:00 AM# Then
                    Codigo_Movimiento_Sep = NumDoc
                    If Cod_Doc = "" Then
                        Grabar_Documento_Venta(True)
                    ElseIf Cod_Doc = "001" Then
                        If Validar_Documento("001") Then
                            Grabar_Documento_Venta(False)
                        End If
                    ElseIf Cod_Doc = "002" Then
                        If Validar_Documento("002") Then
                            Grabar_Documento_Venta(False)
                        End If
                    End If
                End If
                ' Only when config "usuario_id" is "Q" is the user asked. A Respuesta of No passes
                ' False, which the message ties to the file at "ruta_impresion_pos". Closing the
                ' dialog without Tag "1" prints nothing, and other users always print with True.
                If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    Dim frm As New Mensaje_Confirmacion
                    frm.Titulo = "Imprimir"
                    frm.Mensaje = "Desea imprimir Separacion de Mercaderia Nº: " & NumDoc & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                    frm.ShowDialog()
                    If frm.Tag = "1" Then
                        If frm.Respuesta Then
                            Separacion_Imprimir_Ticket(NumDoc, True)
                        Else
                            Separacion_Imprimir_Ticket(NumDoc, False)
                        End If
                    End If
                    frm.Dispose()
                Else
                    Separacion_Imprimir_Ticket(NumDoc, True)
                End If

                ' The form is cleared only after a successful save.
                Limpiar()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo la Separacion de Mercaderia",
                                   "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Errors from saving, the sale document or printing all end here, so Limpiar is
            ' skipped and the form keeps its data.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Separacion_Grabar_Detalle()
        ' One DetalleBE is made per row of Tabla, in row order. Secuencia comes from the row, not
        ' a counter, and the list replaces BESep.Detalles.
        Dim ListaDetalle As New List(Of Documento_Separacion_BE.DetalleBE)
        Dim olditem As Documento_Separacion_BE.DetalleBE
        For Each oDr As DataRow In Tabla.Rows
            olditem = New Documento_Separacion_BE.DetalleBE
            olditem.Secuencia = oDr("secuencia")
            olditem.Codigo_Producto = oDr("codigo_producto")
            olditem.Cantidad = oDr("cantidad")
            olditem.Precio_Unitario = oDr("precio_unitario")
            olditem.Porcentaje_Descuento = oDr("porcentaje_descuento")
            ' The stored subtotal excludes tax: a row with importe_subtotal 119 and
            ' importe_impuesto 19 gives 100.
            olditem.Importe_SubTotal = Format(oDr("importe_subtotal") - oDr("importe_impuesto"), "n")
            olditem.Importe_Impuesto = Format(oDr("importe_impuesto"), "n")
            olditem.Importe_Total = Format(oDr("importe_total"), "n")
            olditem.Cantidad_Regalo = oDr("cantidad_regalo")
            olditem.Precio_Unitario_Real = oDr("precio_unitario_real")
            olditem.Porc_Descuento_Real = oDr("porc_descuento_real")
            olditem.Glosa_Descuento = oDr("glosa_descuento")
            ListaDetalle.Add(olditem)
        Next
        BESep.Detalles = ListaDetalle
    End Sub

    Public Sub Separacion_Grabar_Movimiento()
        Dim ListaMov As New List(Of Documento_Separacion_BE.MovimientoBE)
        Dim olditem As Documento_Separacion_BE.MovimientoBE
        Dim dr As DataRow
        Dim sec_mov As Integer = 0

        ' Payment rows with importe_total equal to zero are skipped, but the amount copied is the
        ' row's "importe" column.
        For Each dr In Tabla_FPV.Rows
            If dr("importe_total") <> 0.0# Then
                olditem = New Documento_Separacion_BE.MovimientoBE
                ' Sequence numbers run from 1 over kept rows only, e.g. totals 0, 50 and 30 give
                ' sequences 1 and 2.
                sec_mov = sec_mov + 1
                olditem.Secuencia_Movimiento = sec_mov
                ' Each movement is stamped with its own Now, so timestamps can differ slightly
                ' between rows.
                olditem.Fecha = Now
                olditem.Tipo_Cambio = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")
                olditem.Codigo_Forma_PagoVenta = dr("codigo_forma_pagoventa")
                olditem.Codigo_Moneda = dr("codigo_moneda")
                olditem.Importe_Total = dr("importe")
                ListaMov.Add(olditem)
            End If

        Next
        BESep.Movimientos = ListaMov
    End Sub

End Class
