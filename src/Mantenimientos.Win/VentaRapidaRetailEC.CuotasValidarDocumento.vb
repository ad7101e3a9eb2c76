' Builds the objects the quick-sale form saves, and checks a chosen document type against the
' selected client before a sale goes on. Card payment rows in Tabla_FPV become installment
' schedules, and product rows in Tabla become price-list entries or the lines of a temporary sale
' document. The methods fill shared form fields such as BE, BEGiftPos, BEListaPrecio,
' BE_Mov_CajaVenta_Cuotas and the Aux_ client fields rather than return data, and many values come
' from application settings. Validar_Documento opens dialogs and may change the client fields; on
' most failures it calls Validar_Panel_Producto before returning False.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds BE_Mov_CajaVenta_Cuotas on each call, so earlier schedules are dropped. The list
    ''' stays empty when no payment row qualifies.
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta_Cuotas()
        BE_Mov_CajaVenta_Cuotas = New List(Of Movimiento_Caja_Venta_Cuotas_BE)

        Dim BE_Mov_CajaVenta_Cuotas_Item As Movimiento_Caja_Venta_Cuotas_BE

        For Each R As DataRow In Tabla_FPV.Rows
            ' Only rows with at least one installment and a non-zero importe_total get a schedule.
            ' VB's And evaluates both sides for every row.
            If R("tarjeta_cuotas") > 0 And R("importe_total") <> 0.0 Then
                BE_Mov_CajaVenta_Cuotas_Item = New Movimiento_Caja_Venta_Cuotas_BE

                BE_Mov_CajaVenta_Cuotas_Item.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                BE_Mov_CajaVenta_Cuotas_Item.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")

                BE_Mov_CajaVenta_Cuotas_Item.Importe_Total = R("importe")

                ' Cuota counts from 1 and Cuota_Dias grows by 30 per installment, so due dates
                ' fall 30, 60, 90 and so on days after BE.Fecha.
                Dim Cuota As Integer = 0
                Dim Cuota_Dias As Integer = 0
                Dim Cuota_Importe As Decimal = 0
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' Math.Round with no digit count rounds to a whole number, with midpoints
                    ' going to the even value. So 100 over 3 gives 33, 33 and, as the last takes
                    ' the rest, 34.
                    Cuota_Importe = Round(R("importe") / R("tarjeta_cuotas"))
                Else
                    Cuota_Importe = R("importe") / R("tarjeta_cuotas")
                End If
                Dim Detalle As List(Of Movimiento_Caja_Venta_Cuotas_BE.DetalleBE) = New List(Of Movimiento_Caja_Venta_Cuotas_BE.DetalleBE)

                For j As Integer = 0 To R("tarjeta_cuotas") - 1
                    Cuota = Cuota + 1
                    Cuota_Dias = Cuota_Dias + 30
                    Dim BEDetalle As Movimiento_Caja_Venta_Cuotas_BE.DetalleBE = New Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
                    BEDetalle.Cuota = Cuota
                    BEDetalle.Fecha = BE.Fecha.AddDays(Cuota_Dias)
                    BEDetalle.Glosa = "PAGO POR TARJETA " & R("forma_pagoventa")
                    BEDetalle.Codigo_Moneda = R("codigo_moneda")
                    BEDetalle.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
                    ' Format with "n" writes the amount as text in the current culture's number
                    ' format, and the property reads it back. In most cultures this cuts 33.333...
                    ' to 33.33.
                    BEDetalle.Importe = Format(Cuota_Importe, "n")
                    ' The last installment takes the remainder, so the parts add up to importe.
                    ' Unrounded, 100 over 3 gives 33.33, 33.33 and 100 - 2 * 33.33 = 33.34. With
                    ' one installment this runs on the first pass and gives the whole importe.
                    If j = R("tarjeta_cuotas") - 1 Then BEDetalle.Importe = R("importe") - (Cuota - 1) * BEDetalle.Importe
                    BEDetalle.Codigo_Forma_PagoVenta = R("codigo_forma_pagoventa")

                    Detalle.Add(BEDetalle)
                Next

                BE_Mov_CajaVenta_Cuotas_Item.Detalles = Detalle

                BE_Mov_CajaVenta_Cuotas.Add(BE_Mov_CajaVenta_Cuotas_Item)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies the header values from BE, and leaves the amount at zero with an empty name and card
    ''' number.
    ''' </summary>
    Public Sub Grabar_Gift_POS()
        BEGiftPos.Codigo_Moneda = BE.Codigo_Moneda
        BEGiftPos.Fecha = BE.Fecha
        BEGiftPos.Importe = 0
        BEGiftPos.Nombre = ""
        BEGiftPos.Codigo_Vendedor = BE.Codigo_Vendedor_Caja
        BEGiftPos.Gift_Card = ""
        BEGiftPos.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
    End Sub
    ''' <summary>
    ''' Adds one entry per row in Tabla whose precio_unitario_real is zero. Rows that already carry
    ''' a real price are left out, and Detalles may end up empty.
    ''' </summary>
    Public Sub Grabar_Lista_Precios()
        BEListaPrecio.Codigo_Lista = ConfigurationManager.AppSettings("idlista")
        BEListaPrecio.Flag_Precio_Editable = ConfigurationManager.AppSettings("flag_precio_editable")
        BEListaPrecio.Flag_Descuento_Editable = ConfigurationManager.AppSettings("flag_descuento_editable")
        BEListaPrecio.Codigo_Moneda = ConfigurationManager.AppSettings("codigo_moneda")

        Dim Secuencial As Integer = 0
        Dim BEDetalle As Lista_Precio_BE.DetalleBE
        Dim Detalle As List(Of Lista_Precio_BE.DetalleBE) = New List(Of Lista_Precio_BE.DetalleBE)

        For Each R As DataRow In Tabla.Rows
            If R("precio_unitario_real") = 0.0 Then
                BEDetalle = New Lista_Precio_BE.DetalleBE
                BEDetalle.Codigo_Producto = R("codigo_producto")

                ' For POS currency "02", the price is divided by tipo_cambio_pos: 37.00 at 3.70
                ' gives 10.00.
                If ConfigurationManager.AppSettings("codigo_moneda_pos") = "02" Then
                    BEDetalle.Precio_Publico = R("precio_unitario") / ConfigurationManager.AppSettings("tipo_cambio_pos")
                Else
                    BEDetalle.Precio_Publico = R("precio_unitario")
                End If

                Detalle.Add(BEDetalle)
            End If
        Next

        BEListaPrecio.Detalles = Detalle
    End Sub
    Public Sub Detalle_Guardar()
        If Tabla.Rows.Count <= 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese los detalles de la Compra", "error", My.Resources.problema)
            Validar_Panel_Producto(False, 0)
            Exit Sub
        End If

        Dim FRM As New Motivo_Referencia
        FRM.Titulo = "Referencia"
        FRM.PWD = False
        FRM.ShowDialog()

        ' Only a Tag of "1" proceeds. Any other value leaves the sale untouched and shows no
        ' message.
        If FRM.Tag = "1" Then
            Dim BEDetalle As DocumentoVenta_BE.DetalleBE
            Dim Detalle As List(Of DocumentoVenta_BE.DetalleBE) = New List(Of DocumentoVenta_BE.DetalleBE)

            Dim i As Integer = 0
            For Each R As DataRow In Tabla.Rows
                i = i + 1
                BEDetalle = New DocumentoVenta_BE.DetalleBE
                BEDetalle.Secuencia = i
                BEDetalle.Codigo_Producto = R("codigo_producto")
                BEDetalle.Cantidad = R("cantidad")
                BEDetalle.Cantidad_Regalo = R("cantidad_regalo")
                BEDetalle.Precio_Unitario_Real = R("precio_unitario_real")
                BEDetalle.Precio_Unitario = R("precio_unitario")
                BEDetalle.Porc_Descuento_Real = R("porc_descuento_real")
                BEDetalle.Porcentaje_Descuento = R("porc_descuento")
                BEDetalle.Importe_SubTotal = R("importe_subtotal")
                BEDetalle.Importe_Impuesto = R("importe_impuesto")
                BEDetalle.Importe_Total = R("importe_total")
                BEDetalle.Glosa_Descuento = R("glosa_descuento")
                ' Only these four cost columns map DBNull to 0. The other columns are assigned as
                ' they are.
                BEDetalle.Costo_Unitario = IIf(IsDBNull(R("costo_unitario")) = True, 0, R("costo_unitario"))
                BEDetalle.Costo_Unitariod = IIf(IsDBNull(R("costo_unitariod")) = True, 0, R("costo_unitariod"))
                BEDetalle.Costo_Movimiento = IIf(IsDBNull(R("costo_movimiento")) = True, 0, R("costo_movimiento"))
                BEDetalle.Costo_Movimientod = IIf(IsDBNull(R("costo_movimientod")) = True, 0, R("costo_movimientod"))
                BEDetalle.flag_consignacion = R("flag_consignacion")

                Detalle.Add(BEDetalle)
            Next

            BE.Detalles = Detalle

            ' Limpiar runs only after NuevoTemporal reports success. On failure the lines stay on
            ' the form, so the user can try again.
            If DocumentoVenta_BL.NuevoTemporal(BE, FRM.Referencia) = True Then
                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el registro", "Ok", My.Resources.ok)
                Limpiar()
            Else
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Branches are tested in order. The fixed codes therefore take precedence when a ticket
    ''' setting repeats one of them, and a code that matches no branch returns True.
    ''' </summary>
    Public Function Validar_Documento(ByVal Cod_Doc As String) As Boolean
        If Cod_Doc = "001" Or Cod_Doc = "067" Then
            ' The configured generic POS client is rejected. The client button is checked and the
            ' panel is moved with Validar_Panel_Producto(True, 3), so a real client can be picked.
            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If

            If Not Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C.", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If
        ElseIf Cod_Doc = "002" Or Cod_Doc = "068" Then
            ' The reverse of the invoice rule: here identity type "01" is the only one refused.
            If Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If

            ' Actualizar_Labels runs first so that S_Total matches the current lines before the
            ' comparison.
            Actualizar_Labels()
            If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                ' The setting text is converted to a number for the comparison. With "700", a
                ' total of 750 needs an identity and exactly 700 does not.
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    ' Clearing the generic client's identity means that client always counts as
                    ' lacking one above the threshold.
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then Aux_Identidad = ""
                    If Aux_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/ " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        Dim FRM As New VentaRapidaCliente
                        FRM.Auxiliar = Aux_Desc
                        FRM.ShowDialog()

                        ' On confirmation, the typed name and identity are stored as returned and
                        ' the method goes on to return True.
                        If FRM.Tag = "1" Then
                            Aux_Desc = FRM.Auxiliar
                            Aux_Identidad = FRM.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If
        ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
            Actualizar_Labels()
            If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then Aux_Identidad = ""
                    If Aux_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/ " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        Dim FRM As New VentaRapidaCliente
                        FRM.Auxiliar = Aux_Desc
                        FRM.ShowDialog()

                        If FRM.Tag = "1" Then
                            Aux_Desc = FRM.Auxiliar
                            Aux_Identidad = FRM.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If
        ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_factura") Then
            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If

            If Not Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C. ", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If
        ElseIf Cod_Doc = "" Then
            Dim FRM As New FacturaBoleta
            FRM.flag_soloDocManuales = "S"
            FRM.ShowDialog()

            If FRM.Tag = "1" Then
                Codigo_Documento = FRM.Codigo_Documento
                ' For "001" and "002" the method calls itself to apply the same client checks. Any
                ' other chosen code skips them.
                If Codigo_Documento = "001" Then
                    If Not Validar_Documento("001") Then
                        Return False
                    End If
                ElseIf Codigo_Documento = "002" Then
                    If Not Validar_Documento("002") Then
                        Return False
                    End If
                End If

                Dim FRM1 As New DocManual
                FRM1.Codigo_Documento = Codigo_Documento
                FRM1.ShowDialog()

                If FRM1.Tag = "1" Then
                    ' These fields are set before the confirmation, so they keep the typed values
                    ' even if the user then declines.
                    Fecha_DocManual = FRM1.Fecha
                    Documento_Manual = FRM1.Documento
                    descripcionMotivo = FRM1.Descripcion_Motivo
                    IdMotivo_Manual = FRM1.IdMotivo_Manual
                    Dim Doc As String = ""
                    If Codigo_Documento = "001" Then
                        Doc = "Factura "
                    ElseIf Codigo_Documento = "002" Then
                        Doc = "Boleta de Venta "
                    End If
                    Dim M As Mensaje_Confirmacion = New Mensaje_Confirmacion
                    M.Titulo = "Advertencia"
                    M.Mensaje = "Desea generar la " & Doc & "Nº " & Documento_Manual
                    M.ShowDialog()

                    ' The method goes on only with Tag "1" and a yes answer. Every other exit from
                    ' this path resets the panel and returns False.
                    If M.Tag = "1" Then
                        If M.Respuesta = False Then
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    Else
                        Validar_Panel_Producto(False, 0)
                        Return False
                    End If
                Else
                    Validar_Panel_Producto(False, 0)
                    Return False
                End If
            Else
                Validar_Panel_Producto(False, 0)
                Return False
            End If
        End If

        Return True
    End Function
End Class
