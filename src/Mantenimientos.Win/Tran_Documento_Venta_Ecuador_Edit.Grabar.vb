' Builds and saves a sales document from this form's header controls and its detail table TB.
' Grabar is the entry point: it commits the grid edit, checks the header fields, the accounting
' period and each detail row, and asks for confirmation. It then calls Grabar_Venta, which fills
' the shared BE entity and, through Grabar_Kardex, Grabar_Voucher and movimientoDocumento, the
' inventory, voucher and movement entities. All of these are passed together to
' Documento_Transaccion_BL, so they must be rebuilt from the same form state right before each
' save.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Documento_Venta_Ecuador_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"


#End Region

#Region "Metodos"
    ''' <summary>
    ''' Copies the header controls into BE, then builds one DetalleBE for every row of TB. Row
    ''' numbering starts at 1, and rows with an empty product code still get a number here, unlike
    ''' in Grabar_Kardex.
    ''' </summary>
    Public Sub Grabar_Venta()
        BE.IdTransaccion = _Id_Registro
        BE.IdAuditoria = IdAuditoria

        BE.Codigo_Documento = busDocumento.Codigo

        BE.Numero_Serie = 0

        BE.Numero_Establecimiento = CInt(txtEstablecimiento.EditValue)
        BE.Numero_Punto_Emision = CInt(txtPuntoEmision.EditValue)
        BE.Numero_Documento = CInt(txtNumero.EditValue)
        BE.Autorizacion = cbReferencia.EditValue
        BE.Codigo_punto_emision = idSucursal
        BE.IdAlmacen = CInt(busAlmacen.Codigo)

        BE.Fecha_Documento = deFechaEmision.EditValue

        BE.Tipo_Persona = 1
        BE.IdPersona = CInt(busCliente.Codigo)
        BE.Fecha_Vencimiento = deFechaVencimiento.EditValue

        BE.Fecha_Entrega = deFechaEntrega.EditValue
        BE.Codigo_ForPag = cbFormaPago.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue

        BE.Glosa = txtObs.EditValue
        BE.IdProyecto = 0

        ' Runs before the totals are read from the text boxes below, so whatever it refreshes is
        ' in place when they are copied.
        Actualizar_Labels()

        BE.Tipo_Cambio = 1

        BE.Porc_Impuesto = IVA
        ' Format rounds the amount to two decimals and returns text, e.g. 1234.567 becomes
        ' "1,234.57" under a culture that uses a comma for thousands; the property assignment then
        ' converts that text back.
        BE.Importe_SubTotal = Format(txtSubTotal.EditValue, "n")
        BE.Importe_Inafecto = Format(txtInafecto.EditValue, "n")
        BE.Importe_Descuento = Format(txtDescuento.EditValue, "n")
        BE.Importe_IGV = Format(txtImpuesto.EditValue, "n")
        ' Val turns a blank or non-numeric transport entry into 0, so this amount never fails to
        ' convert the way the other totals could.
        BE.Importe_transporte = Format(Val(txtTransporte.EditValue), "n")
        BE.Importe_Total = Format(txtTotal.EditValue, "n")

        BE.Flag_Venta_Personal = "N"
        BE.Flag_Pos = "N"
        BE.Flag_Pos_Manual = "N"
        BE.Codigo_Documento_Pos = ""
        BE.IdTransaccion_Origen = 0

        BE.Nombre = busCliente.Descripcion

        ' Identity, phone, e-mail and both addresses all come from the first row of the client
        ' lookup's table, so a client must be loaded there; the same address is used for billing
        ' and delivery.
        BE.Identidad = busCliente.Tabla.Rows(0)("numero_identidad")
        BE.Telefono = busCliente.Tabla.Rows(0)("telefono")
        BE.Correo_Electronico = busCliente.Tabla.Rows(0)("email1")
        BE.Direccion = busCliente.Tabla.Rows(0)("direccion")
        BE.Direccion_Entrega = busCliente.Tabla.Rows(0)("direccion")
        BE.Flag_Precio_Imponible = chIncluyeIGV.EditValue
        BE.IdVendedor = CInt(cboVendedor.Codigo)
        BE.Documento_Referencia = txtOC.EditValue

        ' The inventory and voucher entities are filled in the middle of Grabar_Venta, after the
        ' header and before the detail loop, and are later saved together with BE.
        Grabar_Kardex()
        Grabar_Voucher()

        movimientoDocumento()

        Dim item As Integer = 0
        Dim BEdetalle As Documento_Transaccion_BE.DetalleBE
        Dim BELista As New List(Of Documento_Transaccion_BE.DetalleBE)
        For Each fila As DataRow In TB.Rows
            BEdetalle = New Documento_Transaccion_BE.DetalleBE

            item = item + 1
            BEdetalle.Secuencia = item
            BEdetalle.Codigo_Producto = Trim(fila("codigo_producto"))
            ' The "n4" and "n3" formats round per field, e.g. a quantity of 2.123456 is stored as
            ' 2.1235 and a price of 10.0006 as 10.001.
            BEdetalle.Cantidad = Format(fila("cantidad"), "n4")
            BEdetalle.Precio_Unitario = Format(fila("precio_unitario"), "n3")
            BEdetalle.Porc_Descuento = Format(fila("porc_descuento"), "n3")

            BEdetalle.Codigo_UniMed = Trim(fila("codigo_unimed"))
            BEdetalle.Flag_Inafecto = fila("flag_inafecto")

            BEdetalle.Anio_Afiliado = 0
            BEdetalle.Mes_Afiliado = 0
            BEdetalle.Placa_Afiliado = ""
            BEdetalle.Cuenta = Trim(fila("cuenta"))
            BEdetalle.Partida = Trim(fila("partida"))
            BEdetalle.Codigo_Concepto = fila("codigo_concepto")

            BEdetalle.Cantidad_Regalo = 0
            ' The report quantity, public price and gross price are copies of the row's quantity
            ' and unit price, rounded the same way.
            BEdetalle.Cantidad_Reporte = Format(fila("cantidad"), "n4")
            BEdetalle.Precio_Publico = Format(fila("precio_unitario"), "n3")

            BEdetalle.Precio_Bruto = Format(fila("precio_unitario"), "n3")
            BEdetalle.IdAlmacen = CInt(busAlmacen.Codigo)
            BEdetalle.Porc_Impuesto = IVA

            BEdetalle.Importe_SubTotal = Format(fila("importe_subtotal"), "n3")
            BEdetalle.Descuento = Format(fila("descuento"), "n")
            BEdetalle.Importe_Impuesto = Format(fila("importe_impuesto"), "n3")
            BEdetalle.Importe_Total = Format(fila("importe_total"), "n")


            BELista.Add(BEdetalle)
        Next
        BE.Detalles = BELista

    End Sub

    ''' <summary>
    ''' Fills BE_Kardex as an outgoing movement for the chosen warehouse. Its audit id is looked up
    ''' from the current IdKardex, and its lines come only from TB rows whose product code is not
    ''' empty.
    ''' </summary>
    Public Sub Grabar_Kardex()

        BE_Kardex.IdKardex = IdKardex

        BE_Kardex.IdAlmacen = CInt(busAlmacen.Codigo)

        BE_Kardex.IdAuditoria = Kardex_BL.Obtener_IdAuditoria(IdKardex)
        BE_Kardex.Codigo_Documento = "008"

        BE_Kardex.Fecha = deFechaEmision.EditValue

        BE_Kardex.Tipo_Cambio_Almacen = 1

        BE_Kardex.Tipo_Persona = 1
        BE_Kardex.IdPersona = CInt(busCliente.Codigo)
        BE_Kardex.Nombre = ""
        BE_Kardex.Glosa = txtObs.EditValue
        BE_Kardex.IdMovimiento = 3 'DE SALIDA
        BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
        BE_Kardex.Codigo_Documento_Factura = ""
        BE_Kardex.Numero_Documento_Factura = ""
        BE_Kardex.Codigo_Transportista = 0



        Dim item As Integer = 0
        ' This local BE hides the form's BE entity inside this method, so here it is only the
        ' inventory line being built.
        Dim BE As Kardex_BE.DetalleBE
        Dim BELista As New List(Of Kardex_BE.DetalleBE)

        Dim ltsFilas() As DataRow
        ' Rows with an empty product code are skipped, so sequence numbers here can differ from
        ' the sales detail. With rows A, empty, B, the sale numbers them 1, 2, 3 and the inventory
        ' numbers them 1, 2.
        ltsFilas = TB.Select("codigo_producto<>''")
        For Each fila As DataRow In ltsFilas
            BE = New Kardex_BE.DetalleBE
            item = item + 1
            BE.Secuencia = item
            BE.Codigo_Producto = fila("codigo_producto")
            BE.Cantidad = Format(fila("cantidad"), "n4")
            BE.Precio_Unitario = Format(fila("precio_unitario"), "n")
            BE.Costo_Movimiento = 0
            BE.Codigo_UniMed = Trim(fila("codigo_unimed"))
            BE.Partida = ""
            BE.IdOrden = 0
            BE.Cantidad_Atendida_Orden_Compra = 0
            BE.IdRequerimiento = 0
            BE.Cantidad_Atendida_Requerimiento = 0
            BELista.Add(BE)
        Next

        BE_Kardex.Detalles = BELista

    End Sub


    ''' <summary>
    ''' Checks the header fields in a fixed order and stops at the first failure. It shows an alert,
    ''' moves focus to the offending control and returns False.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean


        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Cliente", "error", My.Resources.problema)
            busCliente.Focus()

            Return False
        End If

        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()

            Return False
        End If

        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Documento", "error", My.Resources.problema)
            busDocumento.Focus()

            Return False
        End If
        If cbReferencia.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Canal", "error", My.Resources.problema)
            cbReferencia.Focus()

            Return False
        End If

        ' When the document code is "002", the establishment, emission point, number and payment
        ' form checks are all skipped.
        If busDocumento.Codigo <> "002" Then  ' si el documento es diferente de FATURA

            ' Or evaluates both sides, so the field fails if its value is 0 or its text shows all
            ' zeros.
            If txtPuntoEmision.EditValue = 0 Or txtPuntoEmision.Text = "000" Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Punto de Emision", "error", My.Resources.problema)
                txtPuntoEmision.Focus()

                Return False
            End If
            If txtEstablecimiento.EditValue = 0 Or txtEstablecimiento.Text = "000" Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Establecimiento", "error", My.Resources.problema)
                txtEstablecimiento.Focus()

                Return False
            End If

            If txtNumero.EditValue = 0 Or txtNumero.Text = "0000000" Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Documento", "error", My.Resources.problema)
                txtNumero.Focus()

                Return False
            End If
            If cbFormaPago.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "Falta elegir la Forma de Pago", "error", My.Resources.problema)
                cbFormaPago.Focus()

                Return False
            End If
        End If


        If busAlmacen.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Almacen", "error", My.Resources.problema)
            busAlmacen.Focus()

            Return False
        End If

        ' Only the calendar dates are compared, so a delivery or due date on the same day as
        ' emission passes.
        If CDate(deFechaEntrega.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Error", "La Fecha de Entrega no puede ser menor a la Fecha de Emision", "error", My.Resources.problema)
            deFechaEntrega.Focus()
            Return False
        End If

        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Error", "La Fecha de Vencimiento no puede ser menor a la Fecha de Emision", "error", My.Resources.problema)
            deFechaVencimiento.Focus()
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Runs the full save: validation, the closed-period check, the detail-row checks,
    ''' confirmation, then either insert or update depending on whether _Id_Registro is 0.
    ''' </summary>
    Public Sub Grabar()
        Try
            ' Commits any pending grid edit into TB so the row checks and totals see the value
            ' just typed.
            GridView2.UpdateCurrentRow()
            Actualizar_Labels()
            txtObs.Focus()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If
            'Validar LIBRO CONTABLE
            Dim anio As Integer = CDate(deFechaEmision.EditValue).Year

            ' The year and month of the emission date are checked against the sales book named by
            ' the "codigo_libro_venta" app setting; an "S" result blocks the save.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(anio, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")) = "S" Then

                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar el Doc. Venta", "error", My.Resources.problema)

                Exit Sub
            End If
            ' Stops at the first row with a zero quantity or a zero unit price; within a row the
            ' quantity is checked first.
            For Each fila As DataRow In TB.Rows
                If fila("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
                If fila("precio_unitario") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Using f As New Mensaje_Confirmacion
            f.Titulo = "Doc. Venta"
            f.Mensaje = "¿Desea Grabar el Doc. Venta?"
            f.ShowDialog()

            ' Saving goes ahead only when the dialog set its Tag to "1" and the user answered yes;
            ' any other outcome leaves the form unchanged.
            If f.Tag = "1" Then
                If f.Respuesta = True Then
                    ' Must run before either business call, since it rebuilds BE and, through its
                    ' calls, the inventory and voucher entities from the current form values.
                    Grabar_Venta()

                    If _Id_Registro = 0 Then
                        Dim resultado As Integer = Documento_Transaccion_BL.Nuevo(BE, BE_Vou, BE_Kardex, BEmovimiento, Nothing, Nothing)

                        If resultado > 0 Then
                            AlertControl1.Show(Me, "Nuevo Doc. Venta", "Se grabo el Doc. Venta", "Ok", My.Resources.ok)
                            ' Storing the new id makes a later Grabar on this form take the update
                            ' branch instead of inserting again.
                            _Id_Registro = resultado
                            Me.Tag = "DOCUMENTO-" & _Id_Registro
                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el Doc. Venta", "error", My.Resources.problema)
                        End If
                    Else
                        ' The update receives the sale, voucher and inventory entities but not
                        ' BEmovimiento, unlike the insert.
                        If Documento_Transaccion_BL.Actualiza(BE, BE_Vou, BE_Kardex, Nothing) = True Then
                            AlertControl1.Show(Me, "Doc. Venta Actualizada", "Se actualizo el Doc. Venta", "Ok", My.Resources.ok)

                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el Doc. Venta", "error", My.Resources.problema)
                        End If

                    End If
                End If
            End If
            End Using


        Catch ex As Exception
            ' Any exception raised during the save, including a failed conversion of a control
            ' value, ends up here, and its message is shown in the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#End Region

End Class
