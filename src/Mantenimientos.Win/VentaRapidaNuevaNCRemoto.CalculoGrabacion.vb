' Loads a product's details and picture onto the form and recomputes the grid's line amounts and
' header totals, with tax counted inside the prices. It also fills the BE document header, its
' line list and a BE_Kardex stock-entry movement for a returned sale. Actualizar works on one grid
' row, and ActualizarLabels and Carcular_Afecto_InAfecto sum the rows into the shared fields
' S_Total, Dcto, Impuesto, Total, T_Afecto and T_Inafecto. GrabarDocumento and GrabarDocManual
' copy ActualizarLabels' results into BE, and Carcular_Afecto_InAfecto then overwrites T_Afecto
' and T_Inafecto with tax-free bases. With redondea_igv_pos set to "S", each amount is rounded to
' whole units.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Drawing.Printing
Imports Reportes.Win
Imports System.Drawing.Imaging
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Partial Public Class VentaRapidaNuevaNCRemoto
    Inherits DevExpress.XtraEditors.XtraForm

    'Entidades
    'variables

    Public Sub DatosProducto(ByVal codigo_producto As String)
        ' Every label is cleared before the lookup, so if Obtener throws, no field from the
        ' previously shown product remains on screen.
        Codigo_UniMed_Prod = ""
        lbCodigo.Text = ""
        lbProducto.Text = ""
        lbUM.Text = ""
        lbColor.Text = ""
        lbDisenio.Text = ""
        lbMarca.Text = ""
        lbModelo.Text = ""
        lbTemporada.Text = ""
        lbCategoria.Text = ""
        lbLinea.Text = ""
        lbSubLinea.Text = ""

        ' BEProd is a form field, so the loaded product stays available to other members after
        ' this method returns.
        BEProd = Producto_POS_BL.Obtener(codigo_producto)

        Codigo_UniMed_Prod = BEProd.Codigo_UniMed
        lbCodigo.Text = BEProd.Codigo_Producto
        lbProducto.Text = BEProd.Producto
        lbUM.Text = BEProd.UniMed
        lbColor.Text = BEProd.Color
        lbDisenio.Text = BEProd.Diseno
        lbMarca.Text = BEProd.Marca
        lbTemporada.Text = BEProd.Temporada
        lbCategoria.Text = BEProd.Categoria
        lbLinea.Text = BEProd.Linea
        lbSubLinea.Text = BEProd.SubLinea

        ' A missing key returns Nothing, which VB's string = treats as equal to "", so absent and
        ' blank settings both mean no product folder and the commercial logo is used. With a
        ' folder, the path is folder + code + ".JPG" with no separator added, so C:\Fotos\ and
        ' A123 give C:\Fotos\A123.JPG. The logo is the fallback when that file is absent, and when
        ' neither file exists the previous picture stays.
        If System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "" Or System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") = "\" Then
            If System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
            Else
                If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                    Me.CambiarFoto(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                Else

                End If
            End If
        Else
            If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") + codigo_producto + ".JPG") Then
                Me.CambiarFoto(System.Configuration.ConfigurationManager.AppSettings("ruta_productos_pos") + codigo_producto + ".JPG")
            Else
                If System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos") = "" Then
                Else
                    If My.Computer.FileSystem.FileExists(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos")) Then
                        Me.CambiarFoto(System.Configuration.ConfigurationManager.AppSettings("ruta_logocomercial_pos"))
                    Else

                    End If
                End If
            End If
        End If

        ' Labels become visible only after a successful lookup, since an exception from Obtener
        ' skips these lines.
        lbCodigo.Visible = True
        lbProducto.Visible = True
        lbUM.Visible = True
        lbColor.Visible = True
        lbDisenio.Visible = True
        lbMarca.Visible = True
        lbModelo.Visible = True
        lbTemporada.Visible = True
        lbCategoria.Visible = True
        lbLinea.Visible = True
        lbSubLinea.Visible = True

    End Sub

    ''' <summary>
    ''' The new image is assigned before the old one is disposed, so the control never holds a
    ''' disposed image, and disposing releases the file lock Image.FromFile keeps. If FromFile
    ''' throws, the old image stays in place.
    ''' </summary>
    Private Sub CambiarFoto(ByVal ruta As String)
        Dim anterior As Image = Me.peFoto.Image
        Me.peFoto.Image = Image.FromFile(ruta)
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub

    ''' <summary>
    ''' Recomputes only the first grid row whose codigo_producto matches, then stops. With no match,
    ''' nothing changes.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)
        For Each r As DataRow In Tabla.Rows
            If r.Item("codigo_producto") = codigo_producto Then
                'CALCULAR IMPORTE DE SUBTOTAL
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' The line amount is quantity times unit price less the line's percentage
                    ' discount: 2 × (59 − 0% × 59) = 118. With rounding on, Math.Round gives whole
                    ' units and rounds halves to even.
                    r("importe_subtotal") = Math.Round(r.Item("cantidad") * (r.Item("precio_unitario") - ((r.Item("porc_descuento") / 100) * r.Item("precio_unitario"))))
                Else
                    r("importe_subtotal") = r.Item("cantidad") * (r.Item("precio_unitario") - ((r.Item("porc_descuento") / 100) * r.Item("precio_unitario")))
                End If


                'CALCULAR EL IMPUESTO
                If r("flag_inafecto") = "S" Then
                    ' Exempt rows carry no tax and put their whole amount in total_inafecto.
                    r("importe_impuesto") = 0.0

                    r("total_afecto") = 0.0
                    r("total_inafecto") = r.Item("importe_subtotal")
                Else
                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        ' Tax is treated as already included in the amount and is extracted from
                        ' it: with IGV 18, 118 − 118 / 1.18 = 118 − 100 = 18.
                        r("importe_impuesto") = Math.Round(r.Item("importe_subtotal") - (r.Item("importe_subtotal") / (1 + (IGV / 100))))
                    Else
                        r("importe_impuesto") = r.Item("importe_subtotal") - (r.Item("importe_subtotal") / (1 + (IGV / 100)))
                    End If

                    Dim importe_cal As Decimal
                    ' total_afecto also applies the header discount from txtDscto before removing
                    ' tax: with a 10% discount, 118 becomes 106.2, and 106.2 / 1.18 = 90.
                    importe_cal = r.Item("importe_subtotal") - ((txtDscto.EditValue / 100) * r.Item("importe_subtotal"))

                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        r("total_afecto") = Math.Round(importe_cal / (1 + (IGV / 100)))
                    Else
                        r("total_afecto") = importe_cal / (1 + (IGV / 100))
                    End If

                    r("total_inafecto") = 0.0

                End If

                ' importe_total keeps the gross, tax-inclusive amount with only the line discount,
                ' and ActualizarLabels sums it. Stock is then set to stock_fecha plus the returned
                ' quantity, so repeated calls do not accumulate.
                r("importe_total") = r.Item("importe_subtotal")


                'Aumentamos stock para el calculo instantaneo
                r.Item("stock") = r.Item("stock_fecha") + r.Item("cantidad")
                Exit For
            End If
        Next
    End Sub

    Public Sub ActualizarLabels()
        ' Totals are cleared on each call so the sums restart. Only rows with cantidad above zero
        ' count, and with no Tabla the labels keep their current text.
        S_Total = Nothing
        D_Total = Nothing
        Impuesto = Nothing
        Dcto = Nothing
        Total = Nothing
        T_Afecto = Nothing
        T_Inafecto = Nothing

        If Not IsNothing(Tabla) Then
            For Each r As DataRow In Tabla.Rows
                If r.Item("cantidad") > 0 Then
                    S_Total += r.Item("importe_total") 'Aqui esta el total del detalle
                    T_Afecto += r.Item("importe_total") - r.Item("total_inafecto")  'Aqui sumamos sin descontar ningun impuesto
                    T_Inafecto += r.Item("total_inafecto")
                End If
            Next

            'AQUI ES DONDE SE APLICA EL CALCULO DEL DESCUENTO
            If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                ' The header discount is txtDscto percent of the summed totals: 10% of 236 = 23.6,
                ' or 24 with rounding on.
                Dcto = Math.Round((txtDscto.EditValue / 100) * S_Total)
            ElseIf txtDscto.EditValue = 0 Then
                Dcto = 0
            Else
                Dcto = (txtDscto.EditValue / 100) * S_Total
            End If

            S_Total -= Dcto
            ' T_Afecto is cut by the same percentage but is never rounded, so with rounding on it
            ' can differ slightly from S_Total even when every row is taxable.
            T_Afecto -= (txtDscto.EditValue / 100) * T_Afecto

            ' The foreign-currency total divides by the tipo_cambio_pos setting, for example 212.4
            ' / 4 = 53.1. IIf evaluates both branches, so the division runs even when the total is
            ' zero.
            D_Total = IIf(CDec(S_Total) = 0, 0, S_Total / CDbl(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")))
            'aplicamos formato
            lbSoles.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " " & Format(S_Total, "n")
            lbDolares.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_me") & " " & Format(D_Total, "n")

            If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                ' T_Afecto here is the sum of taxable line totals from the loop above, net of the
                ' header discount.
                Impuesto = Math.Round(T_Afecto - (T_Afecto / (1 + (IGV / 100))))
            Else
                ' Without rounding, a fully taxable 212.4 yields 212.4 − 212.4 / 1.18 = 32.4 of
                ' tax, and a zero taxable base gives zero tax.
                Impuesto = IIf(CDec(T_Afecto) = 0, 0, T_Afecto - (T_Afecto / (1 + (IGV / 100))))
            End If

            ' Total is the amount net of tax: 212.4 − 32.4 = 180.
            Total = S_Total - Impuesto

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds T_Afecto and T_Inafecto as tax-free bases from importe_subtotal, walking every row
    ''' with no cantidad filter and overwriting what ActualizarLabels left there. Taxable rows take
    ''' the header discount and have tax removed per row, and each row is rounded separately when
    ''' rounding is on. The sum can therefore differ from rounding the total once.
    ''' </summary>
    Public Sub Carcular_Afecto_InAfecto()
        T_Afecto = Nothing
        T_Inafecto = Nothing

        For Each r As DataRow In Tabla.Rows
            If r("flag_inafecto") = "S" Then
                T_Afecto += 0.0
                T_Inafecto += r.Item("total_inafecto")

            Else
                Dim importe As Decimal = Nothing
                importe = r.Item("importe_subtotal") - ((txtDscto.EditValue / 100) * r.Item("importe_subtotal"))

                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    T_Afecto += Math.Round(importe / (1 + (IGV / 100)))
                Else
                    T_Afecto += importe / (1 + (IGV / 100))
                End If

                ' After Actualizar, total_inafecto is 0 on taxable rows, so this adds nothing for
                ' rows it has processed.
                T_Inafecto += r.Item("total_inafecto")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills the BE header for document code "003", linked to Codigo_Transaccion_Ref, dated today
    ''' and in currency "01".
    ''' </summary>
    Public Sub GrabarDocumento()
        BE.flag_ventaRapida = "S"
        BE.Codigo_Documento = "003"
        BE.Codigo_Movimiento_Caja_Ref = Nothing
        BE.Codigo_Transaccion_Ref = Codigo_Transaccion_Ref

        BE.Codigo_Documento_Ref = ""
        BE.Documento_Ref = ""

        BE.Codigo_Auxiliar = Codigo_Aux
        BE.Descripcion_Auxiliar = Desc_Aux
        BE.Identidad_Auxiliar = Identidad_Aux
        BE.Fecha = Now.Date
        BE.Codigo_Moneda = "01"

        ' ActualizarLabels must run first so S_Total, Impuesto, Dcto and Total reflect the grid.
        ' Importe_SubTotal is the net amount (S_Total − Impuesto, e.g. 180) and Importe_Total
        ' rebuilds the gross (Total + Impuesto, e.g. 212.4). Format "n" gives two decimals with
        ' the current culture's group separators.
        Me.ActualizarLabels()
        BE.Porcentaje_Impuesto = IGV
        BE.Importe_SubTotal = Format(S_Total - Impuesto, "n")
        BE.Importe_Impuesto = Format(Impuesto, "n")
        BE.Importe_Descuento = Format(Dcto, "n")
        BE.Importe_Total = Format(Total + Impuesto, "n")
        BE.Importe_ACuenta = 0
        BE.Codigo_Banco = System.Configuration.ConfigurationManager.AppSettings("codigo_banco")
        BE.Cuenta_Banco = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco")
        BE.Tipo_Cambio = Me.TipoCambio
        BE.Porcentaje_Descuento = txtDscto.EditValue

        BE.Flag_DocManual = "N"
        BE.Flag_OtroLocal = "S"

        ' This call must come after the header amounts above, because it replaces T_Afecto and
        ' T_Inafecto with tax-free bases. The same values then go to both the Importe_ and Total_
        ' fields.
        Me.Carcular_Afecto_InAfecto()
        BE.Importe_Afecto = Format(T_Afecto, "n")
        BE.Importe_InAfecto = Format(T_Inafecto, "n")
        BE.Total_Afecto = Format(T_Afecto, "n")
        BE.Total_InAfecto = Format(T_Inafecto, "n")

        ' The detail lines and kardex movement are attached to BE and BE_Kardex after the header
        ' is set.
        Me.GrabarDetalle()

        Me.GrabarKardex()

        Dim Codigo As Integer
        ' A Codigo of zero takes the error path with Tag "0". Any other value runs Ticket and sets
        ' Tag "1" before the form closes.
        If Codigo = 0 Then
            Me.AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            Me.Tag = "0"
            Me.Close()
        Else
            Me.Ticket(Codigo)

            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Documento de Nº " & Codigo, "Ok", My.Resources.ok)
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as GrabarDocumento for a manually numbered document. The number comes from
    ''' Me.Documento and the date from Fecha_DocManual, Flag_DocManual is "S", flag_ventaRapida is
    ''' not set, and no ticket is printed.
    ''' </summary>
    Public Sub GrabarDocManual()
        BE.Codigo_Documento = "003"
        BE.Documento = Me.Documento

        BE.Codigo_Movimiento_Caja_Ref = Nothing
        BE.Codigo_Transaccion_Ref = Codigo_Transaccion_Ref

        BE.Codigo_Documento_Ref = ""
        BE.Documento_Ref = ""

        BE.Codigo_Auxiliar = Codigo_Aux
        BE.Descripcion_Auxiliar = Desc_Aux
        BE.Identidad_Auxiliar = Identidad_Aux
        BE.Fecha = Me.Fecha_DocManual.Date
        BE.Codigo_Moneda = "01"

        Me.ActualizarLabels()
        BE.Porcentaje_Impuesto = IGV
        BE.Importe_SubTotal = Format(S_Total - Impuesto, "n")
        BE.Importe_Impuesto = Format(Impuesto, "n")
        BE.Importe_Descuento = Format(Dcto, "n")
        BE.Importe_Total = Format(Total + Impuesto, "n")

        BE.Importe_ACuenta = 0
        BE.Codigo_Banco = System.Configuration.ConfigurationManager.AppSettings("codigo_banco")
        BE.Cuenta_Banco = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco")
        BE.Tipo_Cambio = Me.TipoCambio
        BE.Porcentaje_Descuento = txtDscto.EditValue

        BE.Flag_DocManual = "S"
        BE.Flag_OtroLocal = "S"

        Me.Carcular_Afecto_InAfecto()
        BE.Importe_Afecto = Format(T_Afecto, "n")
        BE.Importe_InAfecto = Format(T_Inafecto, "n")
        BE.Total_Afecto = Format(T_Afecto, "n")
        BE.Total_InAfecto = Format(T_Inafecto, "n")

        Me.GrabarDetalle()

        Me.GrabarKardex()

        Dim Codigo As Integer
        If Codigo = 0 Then
            Me.AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            Me.Tag = "0"
            Me.Close()
        Else
            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Documento de Nº " & Codigo, "Ok", My.Resources.ok)
            Me.Tag = "1"
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds BE.Detalles from rows with cantidad above zero, numbering Codigo_Detalle 1, 2, 3 in
    ''' grid order. The shared Contador is reset first because GrabarKardex reuses it.
    ''' </summary>
    Public Sub GrabarDetalle()
        Contador = 0

        Dim listaDetalleDocumento As New List(Of Documento_Caja_BE.DetalleBE)

        Dim be_detalle As Documento_Caja_BE.DetalleBE
        For Each r As DataRow In Tabla.Rows
            If r("cantidad") > 0 Then
                be_detalle = New Documento_Caja_BE.DetalleBE
                Contador += 1
                be_detalle.Codigo_Detalle = Contador
                be_detalle.Codigo_Producto = r.Item("codigo_producto")
                be_detalle.Cantidad = r.Item("cantidad")
                be_detalle.Precio_Unitario = r.Item("precio_unitario")
                be_detalle.Porcentaje_Descuento = r.Item("porcentaje_descuento")

                ' The stored line subtotal is net of tax, 118 − 18 = 100, while Importe_Total
                ' keeps the gross 118.
                be_detalle.Importe_SubTotal = Format(r.Item("importe_subtotal") - r.Item("importe_impuesto"), "n")
                be_detalle.Importe_Impuesto = Format(r.Item("importe_impuesto"), "n")
                be_detalle.Importe_Total = Format(r.Item("importe_total"), "n")

                be_detalle.Precio_Unitario_Real = r.Item("precio_unitario_real")
                be_detalle.Porc_Descuento_Real = r.Item("porc_descuento_real")

                listaDetalleDocumento.Add(be_detalle)
            End If
        Next

        BE.Detalles = listaDetalleDocumento
    End Sub

    ''' <summary>
    ''' Builds an entry movement ("I") in the point-of-sale warehouse that returns the goods to
    ''' stock, using warehouse, document and movement codes held in form fields.
    ''' </summary>
    Public Sub GrabarKardex()
        BE_Kardex.Codigo_Almacen = Codigo_Almacen_PtoVta
        BE_Kardex.Codigo_Documento = Doc_Part_Ing_PtoVta
        BE_Kardex.Codigo_Movimiento = Mov_Ing_Dev_Venta_PtoVta
        BE_Kardex.Glosa = "INGRESO POR DEVOLUCION "
        BE_Kardex.Fecha = Now
        BE_Kardex.Codigo_Auxiliar = Codigo_Aux
        BE_Kardex.Tipo_Mov_I_S = "I"

        Contador = 0
        Dim be_detalle As Kardex_POS_BE.DetalleBE
        Dim listaDetalleDocumento As New List(Of Kardex_POS_BE.DetalleBE)
        For Each r As DataRow In Tabla.Rows
            If r("cantidad") > 0 Then
                ' Rows with flag_no_kardex "S" are left out, so Secuencia counts only included
                ' rows and can differ from Codigo_Detalle for the same product.
                If r("flag_no_kardex") <> "S" Then
                    be_detalle = New Kardex_POS_BE.DetalleBE
                    Contador += 1
                    be_detalle.Secuencia = Contador
                    ' Each line copies the header's movement code and timestamp, so the header
                    ' must be filled before this loop. The unit code is left blank.
                    be_detalle.Codigo_Movimiento = BE_Kardex.Codigo_Movimiento
                    be_detalle.Fecha = BE_Kardex.Fecha
                    be_detalle.Codigo_UniMed = ""
                    be_detalle.Cantidad = r.Item("cantidad")
                    be_detalle.Precio_Unitario = r.Item("precio_unitario")
                    be_detalle.Codigo_Producto = r.Item("codigo_producto")

                    listaDetalleDocumento.Add(be_detalle)
                End If
            End If
        Next

        BE_Kardex.Detalles = listaDetalleDocumento
    End Sub


    ''' <summary>
    ''' Nothing prints when flag_no_ticket_nc_pos is "S". For usuario_id "Q", a confirmation dialog
    ''' decides: a positive Respuesta prints with True, and a negative one with False, which the
    ''' message says goes to the ruta_impresion_pos file. A dialog Tag other than "1" prints
    ''' nothing, and any other usuario_id prints with True directly.
    ''' </summary>
    Public Sub Ticket(ID As String)
        Dim frm As Mensaje_Confirmacion
        If Not System.Configuration.ConfigurationManager.AppSettings("flag_no_ticket_nc_pos") = "S" Then
            If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                frm = New Mensaje_Confirmacion
                frm.Titulo = "Imprimir"

                frm.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")


                frm.ShowDialog()
                If frm.Tag = "1" Then
                    If frm.Respuesta Then
                        ImprimirTicket(ID, True)
                    Else
                        ImprimirTicket(ID, False)
                    End If
                End If
            Else
                ImprimirTicket(ID, True)
            End If
        End If
    End Sub

End Class
