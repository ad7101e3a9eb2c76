' Validates and saves the sale on the quick retail sale form, working on the form's shared state:
' the document entity BE, the product table Tabla, the payment table Tabla_FPV, and the client
' fields Aux_*. Grabar_Movimiento_Caja_Venta_Cuotas turns each card payment with instalments into
' a cash movement with a dated schedule. Grabar_Gift_POS and Grabar_Lista_Precios fill the
' gift-card and price-list entities from BE, the product rows and the AppSettings values.
' Detalle_Guardar copies the product rows into BE.Detalles and saves a temporary document under a
' reference typed by the user. Validar_Documento checks that the chosen document type fits the
' client and the total, and can open dialogs that change the client fields and the manual-document
' fields.
Imports TelviZo
Imports System.Collections.Generic
Imports System.Linq
Imports System.Math
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports System.Configuration
Imports DevExpress.XtraGrid
Imports DevExpress.XtraVerticalGrid
Imports Utilitarios
Imports Notificaciones

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Grabar_Movimiento_Caja_Venta_Cuotas()
        ' The list is rebuilt on every call, so movements from an earlier call are dropped and
        ' only the current Tabla_FPV rows count.
        BE_Mov_CajaVenta_Cuotas = New List(Of Movimiento_Caja_Venta_Cuotas_BE)
        For Each fila As DataRow In Tabla_FPV.Rows

            ' A row yields a movement only when it has at least one instalment and a nonzero
            ' importe_total. Both sides of And are always evaluated.
            If (fila("tarjeta_cuotas") > 0 And fila("importe_total") <> 0.0) Then

                Dim BE As New Movimiento_Caja_Venta_Cuotas_BE
                BE.Codigo_Banco = System.Configuration.ConfigurationManager.AppSettings("codigo_banco")
                BE.Cuenta_Banco = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco")
                ' The movement's total comes from the importe column, not from the importe_total
                ' column tested above, and the instalments below split that same importe.
                BE.Importe_Total = fila("importe")

                Dim numeroCuota As Integer = 0
                Dim aux_dias As Integer = 0
                Dim importe_cuota As Decimal = 0
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' Rounds to a whole amount, with ties going to the even number. For example,
                    ' 100 / 3 = 33.33 gives 33, 33 and, as the last takes the rest, 34.
                    importe_cuota = Math.Round((fila("importe") / fila("tarjeta_cuotas")))
                Else
                    importe_cuota = (fila("importe") / fila("tarjeta_cuotas"))
                End If


                Dim lista As New List(Of TelviZo.BusinessEntities.Movimiento_Caja_Venta_Cuotas_BE.DetalleBE)
                ' Builds one detail per instalment, numbered from 1 to tarjeta_cuotas.
                For i As Integer = 0 To CInt(fila("tarjeta_cuotas") - 1)
                    numeroCuota += 1
                    ' Due dates step 30 days from the document date, so for 3 instalments they
                    ' fall at +30, +60 and +90 days.
                    aux_dias += 30

                    Dim Be1 As New TelviZo.BusinessEntities.Movimiento_Caja_Venta_Cuotas_BE.DetalleBE
                    Be1.Cuota = numeroCuota
                    ' Me.BE is needed here because the local BE declared above shadows the form's
                    ' document field inside this loop.
                    Be1.Fecha = Me.BE.Fecha.AddDays(aux_dias)
                    Be1.Glosa = "PAGO POR TARJETA " & fila("forma_pagoventa")
                    Be1.Codigo_Moneda = fila("codigo_moneda")
                    Be1.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
                    ' Format with "n" gives two decimals, so each instalment is stored at cent
                    ' precision. Without rounding, 100 / 3 = 33.333… becomes 33.33.
                    Be1.Importe = Format(importe_cuota, "n")
                    ' The last instalment takes what is left, so the schedule adds up exactly to
                    ' importe. For 100 in 3, the last is 100 - 2 * 33.33 = 33.34.
                    If i = CInt(fila("tarjeta_cuotas") - 1) Then Be1.Importe = fila("importe") - (numeroCuota - 1) * Be1.Importe
                    Be1.Codigo_Forma_PagoVenta = fila("codigo_forma_pagoventa")

                    lista.Add(Be1)
                Next
                BE.Detalles = lista
                BE_Mov_CajaVenta_Cuotas.Add(BE)
            End If


        Next

    End Sub

    ''' <summary>
    ''' Resets the gift-card entity for a new sale: amount 0, blank name and card, with currency,
    ''' date and seller copied from the current document.
    ''' </summary>
    Sub Grabar_Gift_POS()
        BEGiftPos.Codigo_Moneda = BE.Codigo_Moneda
        BEGiftPos.Fecha = BE.Fecha
        BEGiftPos.Importe = 0.0
        BEGiftPos.Nombre = ""
        BEGiftPos.Codigo_Vendedor = BE.Codigo_Vendedor_Caja
        BEGiftPos.Gift_Card = ""
        BEGiftPos.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
    End Sub

    ''' <summary>
    ''' Fills the price-list entity from configuration, and adds a detail only for product rows
    ''' whose precio_unitario_real is 0.
    ''' </summary>
    Sub Grabar_Lista_Precios()

        BEListaPrecio.Codigo_Lista = ConfigurationManager.AppSettings("idlista")
        BEListaPrecio.Flag_Precio_Editable = ConfigurationManager.AppSettings("flag_precio_editable")
        BEListaPrecio.Flag_Descuento_Editable = ConfigurationManager.AppSettings("flag_descuento_editable")
        BEListaPrecio.Codigo_Moneda = ConfigurationManager.AppSettings("codigo_moneda")
        Dim c As Integer = 0
        Dim DetalleBE As TelviZo.BusinessEntities.Lista_Precio_BE.DetalleBE
        Dim l As New List(Of TelviZo.BusinessEntities.Lista_Precio_BE.DetalleBE)
        For Each fila As DataRow In Tabla.Rows
            If fila("precio_unitario_real") = 0.0 Then
                DetalleBE = New TelviZo.BusinessEntities.Lista_Precio_BE.DetalleBE
                DetalleBE.Codigo_Producto = fila("codigo_producto")
                ' When the POS currency is "02", the unit price is divided by tipo_cambio_pos to
                ' convert it. For example, 37 with an exchange rate of 3.7 becomes 10. Any other
                ' code keeps the price as is.
                If System.Configuration.ConfigurationManager.AppSettings("codigo_moneda_pos") = "02" Then
                    DetalleBE.Precio_Publico = fila("precio_unitario") / (System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos"))
                Else
                    DetalleBE.Precio_Publico = fila("precio_unitario")
                End If
                l.Add(DetalleBE)
            End If
        Next
        ' The detail list replaces any earlier one, so the entity reflects only the current table.
        BEListaPrecio.Detalles = l

    End Sub

    ''' <summary>
    ''' Saves the sale lines as a temporary document. An empty table gives an error and calls
    ''' Validar_Panel_Producto(False, 0) instead.
    ''' </summary>
    Sub Detalle_Guardar()

        If Tabla.Rows.Count <= 0 Then
            AlertControl1.Show(Me, "Error", "Ingrese los detalles de la Compra", "error", My.Resources.problema)
            Validar_Panel_Producto(False, 0)
        Else

            Dim fm As New Motivo_Referencia
            fm.Titulo = "Referencia"
            fm.PWD = False
            fm.ShowDialog()
            ' Nothing is saved unless the reference dialog returns Tag "1". fm.Referencia is
            ' passed to NuevoTemporal as the document reference.
            If fm.Tag = "1" Then

                Dim detalle As DocumentoVenta_BE.DetalleBE
                Dim l As New List(Of DocumentoVenta_BE.DetalleBE)

                Dim c As Integer = 0

                For Each fila As DataRow In Tabla.Rows
                    ' Secuencia follows row order and starts at 1.
                    c = c + 1
                    detalle = New DocumentoVenta_BE.DetalleBE

                    detalle.Secuencia = c
                    detalle.Codigo_Producto = fila("codigo_producto")
                    detalle.Cantidad = fila("cantidad")
                    detalle.Cantidad_Regalo = fila("cantidad_regalo")
                    detalle.Precio_Unitario_Real = fila("precio_unitario_real")
                    detalle.Precio_Unitario = fila("precio_unitario")
                    detalle.Porc_Descuento_Real = fila("porc_descuento_real")
                    detalle.Porcentaje_Descuento = fila("porc_descuento")
                    detalle.Importe_SubTotal = fila("importe_subtotal")
                    detalle.Importe_Impuesto = fila("importe_impuesto")
                    detalle.Importe_Total = fila("importe_total")
                    detalle.Glosa_Descuento = fila("glosa_descuento")
                    ' Only the four cost columns fall back to 0 when they hold DBNull. Every other
                    ' column is copied as it stands.
                    detalle.Costo_Unitario = IIf(IsDBNull(fila("costo_unitario")), 0, fila("costo_unitario"))
                    detalle.Costo_Unitariod = IIf(IsDBNull(fila("costo_unitariod")), 0, fila("costo_unitariod"))
                    detalle.Costo_Movimiento = IIf(IsDBNull(fila("costo_movimiento")), 0, fila("costo_movimiento"))
                    detalle.Costo_Movimientod = IIf(IsDBNull(fila("costo_movimientod")), 0, fila("costo_movimientod"))
                    detalle.flag_consignacion = fila("flag_consignacion")

                    l.Add(detalle)
                Next
                BE.Detalles = l
                ' On success the form is cleared with Limpiar. On failure the lines stay so the
                ' user can retry.
                If TelviZo.BusinessLogic.DocumentoVenta_BL.NuevoTemporal(BE, fm.Referencia) Then
                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el registro", "Ok", My.Resources.ok)
                    Limpiar()
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the document code may be issued for the current client and total. Each
    ''' rejection shows an alert and calls Validar_Panel_Producto. Client errors also check
    ''' btnCliente and use (True, 3), while a cancelled dialog uses (False, 0). Codes that match no
    ''' branch pass without checks.
    ''' </summary>
    Function Validar_Documento(ByVal Cod_Doc As String) As Boolean

        ' "001" and "067" need a specific client, not the configured generic one, whose identity
        ' type is "01".
        If Cod_Doc = "001" Or Cod_Doc = "067" Then
            If Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            ElseIf Aux_Tipo_Identidad <> "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C.", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If
        ElseIf Cod_Doc = "002" Or Cod_Doc = "068" Then
            ' "002" and "068" reject clients with identity type "01", then apply the amount rule
            ' below.
            If Aux_Tipo_Identidad = "01" Then
                AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If

            Actualizar_Labels()
            ' When flag_doc_obligatorio_pos is "S" and S_Total is above
            ' importe_doc_obligatorio_pos, the client needs an identity number. S_Total is read
            ' right after Actualizar_Labels, so the check uses whatever total that call leaves.
            If System.Configuration.ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                If Convert.ToDouble(S_Total) > (System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    ' The generic client's identity is cleared so that it never meets the rule and
                    ' the user is always asked for one.
                    If Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then ' Cliente Generico
                        Aux_Identidad = ""
                    End If
                    If Aux_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/  " + Format(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") + " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        Dim fm As New VentaRapidaCliente
                        fm.Auxiliar = Aux_Desc
                        fm.ShowDialog()
                        ' On confirm, the name and identity number from the dialog replace the
                        ' client fields. On cancel, validation fails.
                        If fm.Tag = "1" Then
                            Aux_Desc = fm.Auxiliar
                            Aux_Identidad = fm.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If

            End If
        ElseIf Cod_Doc = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
            Actualizar_Labels()
            If System.Configuration.ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then
                If Convert.ToDouble(S_Total) > (System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    If Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then ' Cliente Generico
                        Aux_Identidad = ""
                    End If
                    If Aux_Identidad = "" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/  " + Format(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") + " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        Dim fm As New VentaRapidaCliente
                        fm.Auxiliar = Aux_Desc
                        fm.ShowDialog()
                        If fm.Tag = "1" Then
                            Aux_Desc = fm.Auxiliar
                            Aux_Identidad = fm.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If
        ElseIf Cod_Doc = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
            If Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            ElseIf Aux_Tipo_Identidad <> "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C. ", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
                Return False
            End If
        ElseIf Cod_Doc = "" Then

            Dim fm As New FacturaBoleta
            fm.flag_soloDocManuales = "S"
            fm.ShowDialog()

            If fm.Tag = "1" Then
                Codigo_Documento = fm.Codigo_Documento

                ' Only "001" and "002" are checked again by calling this function recursively.
                ' Other chosen codes go to the manual-document dialog without client checks.
                If Codigo_Documento = "001" Then
                    If Validar_Documento("001") = False Then
                        Return False
                    End If
                ElseIf Codigo_Documento = "002" Then
                    If Validar_Documento("002") = False Then
                        Return False
                    End If
                End If


                Dim fm_docmanual As New DocManual
                fm_docmanual.Codigo_Documento = Codigo_Documento
                fm_docmanual.ShowDialog()

                ' The manual date, number and reason are stored in the form fields even if the
                ' user declines the confirmation that follows.
                If fm_docmanual.Tag = "1" Then
                    Fecha_DocManual = fm_docmanual.Fecha
                    Documento_Manual = fm_docmanual.Documento
                    descripcionMotivo = fm_docmanual.Descripcion_Motivo
                    IdMotivo_Manual = fm_docmanual.IdMotivo_Manual
                    Dim docstr As String = ""
                    ' The label is empty for codes other than "001" and "002", so the message then
                    ' shows only the number.
                    If Codigo_Documento = "001" Then
                        docstr = "Factura "
                    ElseIf Codigo_Documento = "002" Then
                        docstr = "Boleta de Venta "
                    End If

                    Dim fm2 As New Mensaje_Confirmacion
                    fm2.Titulo = "Advertencia"
                    fm2.Mensaje = "Desea generar la " & docstr & "Nº " & Documento_Manual
                    fm2.ShowDialog()

                    ' Continuing needs both Tag "1" and an affirmative answer.
                    If fm2.Tag = "1" Then
                        If fm2.Respuesta = False Then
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
