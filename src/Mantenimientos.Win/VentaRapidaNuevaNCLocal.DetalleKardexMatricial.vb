' Turns the rows of Tabla, the grid of items being returned, into the records of a credit note. It
' also builds the matching stock-entry movement and the data for the printed credit note and
' ticket. Grabar_Detalle fills BE.Detalles with negated amounts, and Grabar_Kardex fills BE_Kardex
' with positive quantities, taking its date from BE.Fecha. Each routine only handles rows whose
' cantidad is greater than zero. Printing and ticket behaviour depend on appSettings flags read at
' call time.
Imports SPM.Win.Utils
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars
Imports Reportes.Win
Imports DevExpress.XtraGrid
Imports Notificaciones
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Configuration

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Rebuilds BE.Detalles from scratch on each call, one detail per returned row, with amounts
    ''' turned negative for the credit note.
    ''' </summary>
    Public Sub Grabar_Detalle()
        Dim i As Integer = 0
        Dim factor_descuento As Decimal = 0
        Dim Lista_Detalles As New List(Of DocumentoVenta_BE.DetalleBE)
        For Each row As DataRow In Tabla.Rows
            ' Rows with zero or negative cantidad are skipped, so i numbers only the kept rows,
            ' starting at 1.
            If row("cantidad") > 0 Then
                Dim DetalleBEL As New DocumentoVenta_BE.DetalleBE
                i = i + 1
                DetalleBEL.Codigo_Detalle = i
                DetalleBEL.Codigo_Producto = row("codigo_producto")
                DetalleBEL.Cantidad = row("cantidad")
                DetalleBEL.Precio_Unitario = row("precio_unitario")

                DetalleBEL.Porcentaje_Descuento = row("porc_descuento")
                DetalleBEL.flag_inafecto = row("flag_inafecto")

                Dim precio_sin_descuento As Decimal = row("precio_unitario") * (row("cantidad") + row("saldo"))
                factor_descuento = (100 - row("porc_descuento")) / 100

                ' Net amount before tax, taken from the discounted gross. Example: precio 118,
                ' porc_descuento 10, cantidad 2, Porc_impuesto 18 gives 118 × 0.9 × 2 = 212.4, and
                ' 212.4 / 1.18 = 180.
                DetalleBEL.Importe_SubTotal = (row("precio_unitario") * factor_descuento * row("cantidad")) / (BE.Porc_impuesto / 100 + 1)
                ' Formatting with "n" and parsing back with CDec cuts the value to two decimals
                ' under the current culture's separators.
                DetalleBEL.Importe_Impuesto = CDec(Format(row("importe_impuesto"), "n"))
                DetalleBEL.Importe_Total = CDec(Format(row("importe_total"), "n"))


                ' Subtotal, tax and total are negated and rounded to two decimals, so the example
                ' row is stored as -180.00.
                DetalleBEL.Importe_SubTotal = Math.Round(DetalleBEL.Importe_SubTotal * -1, 2)
                DetalleBEL.Importe_Impuesto = Math.Round(DetalleBEL.Importe_Impuesto * -1, 2)
                DetalleBEL.Importe_Total = Math.Round(DetalleBEL.Importe_Total * -1, 2)

                DetalleBEL.Precio_Unitario = DetalleBEL.Precio_Unitario * -1
                DetalleBEL.Producto = row("Producto")

                DetalleBEL.Flag_Es_Padre = (row("cant_devolver"))
                DetalleBEL.codigo_unimed_sunat = row("codigo_unimed_sunat")

                ' A null real price or discount in the row is saved as 0, not as DBNull.
                DetalleBEL.Precio_Unitario_Real = IIf(IsDBNull(row("precio_unitario_real")), 0, row("precio_unitario_real"))
                DetalleBEL.Porc_Descuento_Real = IIf(IsDBNull(row("porc_descuento_real")), 0, row("porc_descuento_real"))

                ' Takes the total after it has been negated and rounded, so the ICBPER amount is
                ' negative too.
                DetalleBEL.IMPORTE_ICBPER = IIf(row("flag_icbper") = "S", DetalleBEL.Importe_Total, 0)

                Lista_Detalles.Add(DetalleBEL)
            End If
        Next
        BE.Detalles = Lista_Detalles
    End Sub

    ''' <summary>
    ''' Fills the header and lines of BE_Kardex for the stock return. It reads BE.Fecha, so the sale
    ''' header must already be set.
    ''' </summary>
    Public Sub Grabar_Kardex()

        BE_Kardex.IdAlmacen = ConfigurationManager.AppSettings("idalmacen")
        BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_part_ing_pos")
        BE_Kardex.Fecha = BE.Fecha
        BE_Kardex.IdPersona = Aux_Codigo
        BE_Kardex.Tipo_Persona = "01"
        BE_Kardex.Nombre = "PUNTO DE VENTA"
        BE_Kardex.Glosa = "INGRESO POR DEVOLUCION "
        BE_Kardex.IdMovimiento = ConfigurationManager.AppSettings("mov_ing_dev_venta_pos")

        Dim n As Integer = 0
        Dim Lista_Kardex As New List(Of Kardex_BE.DetalleBE)
        For Each row As DataRow In Tabla.Rows
            If row("cantidad") > 0 Then
                ' Products flagged "S" in flag_no_kardex produce no stock line. Because n counts
                ' only kardex lines, Secuencia can differ from the Codigo_Detalle of the same
                ' product.
                If row("flag_no_kardex") <> "S" Then
                    Dim KardexBEL As New Kardex_BE.DetalleBE
                    n = n + 1
                    KardexBEL.Secuencia = n
                    KardexBEL.Idmovimiento = BE_Kardex.IdMovimiento
                    KardexBEL.Fecha = BE_Kardex.Fecha
                    KardexBEL.Codigo_UniMed = row("codigo_unimed")
                    ' Unlike the credit-note details, quantities and costs stay positive here.
                    KardexBEL.Cantidad = row("cantidad")
                    KardexBEL.Precio_Unitario = row("precio_unitario")
                    KardexBEL.Codigo_Producto = row("codigo_producto")
                    KardexBEL.Costo_Movimiento = row("costo_unitario")
                    KardexBEL.Costo_MovimientoD = row("costo_unitariod")
                    Lista_Kardex.Add(KardexBEL)
                End If


            End If
        Next
        BE_Kardex.Detalles = Lista_Kardex
    End Sub

    ''' <summary>
    ''' Builds one printable row per returned item into a table shaped by
    ''' Rpt_Ventas_Caja_BL.Listar_Todos_Factura. The header totals are repeated on every row.
    ''' </summary>
    Public Sub Imprimir_Nota_Credito_Matricial(ByVal NroDoc As String)

        Dim fila As DataRow
        Dim Entidad As DataTable
        Dim row As DataRow
        Dim unit_desc As Decimal

        Try

            Entidad = New DataTable()

            Entidad = Rpt_Ventas_Caja_BL.Listar_Todos_Factura(False)

            For Each row In Tabla.Rows

                If row("cantidad") > 0 Then

                    ' When redondea_igv_pos is "S", the discounted unit price is rounded to a
                    ' whole number. Example: 118 with 10% off gives 106.2, which becomes 106.
                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        unit_desc = Math.Round(row("precio_unitario") - (row("porcentaje_descuento") / 100) * row("precio_unitario"))
                    Else
                        unit_desc = row("precio_unitario") - (row("porcentaje_descuento") / 100) * row("precio_unitario")
                    End If

                    fila = Entidad.NewRow()

                    fila("documento") = NroDoc
                    fila("fecha") = BE.Fecha

                    fila("descripcion_auxiliar") = BE.Descripcion_Auxiliar
                    fila("identidad_auxiliar") = BE.Identidad_Auxiliar
                    fila("direccion_auxiliar") = ""

                    ' Math.Round on a Decimal with no digit count rounds to a whole number, with
                    ' midpoints going to the even neighbour, so 2.5 becomes 2.
                    fila("cab_importe_subtotal") = Math.Round(BE.Importe_SubTotal)
                    fila("cab_importe_impuesto") = Math.Round(BE.Importe_Impuesto)
                    fila("cab_importe_total") = Math.Round(BE.Importe_Total)

                    fila("cantidad") = Math.Round(row("cantidad"))
                    fila("codigo_producto") = row("codigo_producto")
                    fila("producto") = row("producto")
                    fila("precio_unitario") = Math.Round(unit_desc)

                    fila("det_importe_total") = Math.Round(row("importe_subtotal"))

                    ' The amount in words comes from the rounded header total and is suffixed with
                    ' " PESOS".
                    fila("numeros_letras") = Numeros_Letras(fila("cab_importe_total")) & " PESOS"

                    Entidad.Rows.Add(fila)

                End If

            Next

            Entidad.AcceptChanges()


        Catch ex As Exception
            ' Any failure while building the rows ends the method and shows the message in an
            ' alert instead of throwing.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing is printed when flag_no_ticket_nc_pos is "S". Only usuario_id "Q" is asked where to
    ''' send the ticket, and every other user prints directly with True.
    ''' </summary>
    Public Sub Ticket(ByVal ID As String)
        If System.Configuration.ConfigurationManager.AppSettings("flag_no_ticket_nc_pos") <> "S" Then
            If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                Dim Resp As New Mensaje_Confirmacion
                Resp.Titulo = "Imprimir"
                Resp.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                Resp.ShowDialog()
                ' Printing happens only if the dialog leaves Tag as "1". A No answer passes False,
                ' which the message ties to the file in ruta_impresion_pos.
                If Resp.Tag = "1" Then
                    If Resp.Respuesta Then
                        Imprimir_Ticket(ID, True)
                    Else
                        Imprimir_Ticket(ID, False)
                    End If
                End If
            Else
                Imprimir_Ticket(ID, True)
            End If
        End If
    End Sub

End Class
