' Saves a purchase order from this edit form. Grabar validates the header through Validar_Cabecera
' and each grid row in TB, then asks for confirmation. It then calls Grabar_Orden_Compra to copy
' the controls, totals and detail rows into the shared BE object, and passes BE to
' Compra_Orden_BL.Nuevo or Actualiza. Distribucion keeps the distribution table edited in a dialog
' in TB_Dist, which Grabar_Orden_Compra filters by product and warehouse for each detail row.
' Tasa_IGV loads the rate kept in IGV, which becomes BE's tax percentage.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities


Partial Public Class Tran_Orden_Compra_Mini_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hands the focused row's product, quantity and the form's delivery date to the distribution
    ''' dialog, along with the current TB_Dist, so earlier edits are shown again.
    ''' </summary>
    Public Sub Distribucion()
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim F As New Tran_Distribucion

            F.Codigo_Producto = GridView2.GetFocusedRowCellValue("codigo_producto")
            F.Cantidad = GridView2.GetFocusedRowCellValue("cantidad")
            F.Fecha_Entrega = deFechaEntrega.EditValue
            F.TB = TB_Dist

            F.ShowDialog()

            ' The dialog's table is taken back however the dialog was closed, so TB_Dist always
            ' holds the latest state that Grabar_Orden_Compra will read.
            TB_Dist = F.TB
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Fills BE from the form. It is called only from Grabar after validation, and _Id_Registro
    ''' decides there whether BE is inserted or updated.
    ''' </summary>
    Public Sub Grabar_Orden_Compra()
        BE.IdOrden = _Id_Registro
        BE.IdAuditoria = Me.IdAuditoria
        BE.Fecha_Emision = deFechaEmision.EditValue
        BE.IdPersona = busProveedor.Codigo
        BE.Local_Exterior = rgLocalExterior.EditValue
        BE.Fecha_Vencimiento = deFechaVencimiento.EditValue
        BE.Fecha_Entrega = deFechaEntrega.EditValue
        BE.Codigo_ForPag = cboFormaPago.Codigo
        BE.Condicion_Pago = txtCondicionPago.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Direccion_Entrega = txtDireccionEntrega.EditValue
        BE.Incluye_Impuesto = chIncluyeIGV.EditValue
        BE.Observacion = txtObs.EditValue


        ' These run before the total boxes are read, so BE gets whatever values they leave in the
        ' boxes.
        Actualizar("")
        Actualizar_Labels()

        ' The exchange rate is always stored as zero here. The tax rate comes from IGV, so
        ' Tasa_IGV must have run for it to hold a rate.
        BE.Tipo_Cambio = Decimal.Zero
        BE.Porc_Impuesto = IGV

        ' Formatting with "n" rounds each amount to two decimals before it is converted back, for
        ' example 12.346 becomes 12.35.
        BE.Importe_SubTotal = Format(txtSubTotal.EditValue, "n")
        BE.Importe_Inafecto = Format(txtInafecto.EditValue, "n")
        BE.Importe_Descuento = Format(txtDescuento.EditValue, "n")
        BE.Importe_Impuesto = Format(txtImpuesto.EditValue, "n")
        BE.Importe_Total = Format(txtTotal.EditValue, "n")

        BE.titulo_uso = txtTitulo.Text
        BE.referencia = txtNroRef.Text

        Dim x As Decimal
        Dim oDet As Compra_Orden_BE.DetalleBE

        Dim L_Det As New List(Of Compra_Orden_BE.DetalleBE)
        For Each rowDet As DataRow In TB.Rows
            oDet = New Compra_Orden_BE.DetalleBE
            oDet.Codigo_Producto = rowDet("codigo_producto")
            oDet.Descripcion_Articulo = rowDet("producto")
            oDet.Marca = rowDet("marca")
            oDet.Flag_Inafecto = rowDet("flag_inafecto")
            ' The unit price keeps eight decimals, while the discount and line total are cut to
            ' two.
            oDet.Precio_Unitario = Format(rowDet("precio_unitario"), "n8")
            oDet.Porc_Descuento = Format(rowDet("porc_descuento"), "n")
            oDet.Precio_Total = Format(rowDet("importe_total"), "n")
            oDet.Codigo_UniMed = Trim(rowDet("codigo_unimed"))
            oDet.Obs = rowDet("obs")
            oDet.IdSolicitud = rowDet("idsolicitud")
            oDet.idalmacen = rowDet("idalmacen")
            oDet.fecha_entrega = rowDet("fecha_entrega")
            ' The quantity is worked out per row. With the DRALELIA credential and a unit other
            ' than "04", it is summed over the unit's presentations. With unit "04" it is the
            ' cajas count. With any other credential it is the plain cantidad.
            x = 0
            If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.CREDENCIAL_DRALELIA Then
                If rowDet("codigo_unimed") <> "04" Then
                    ' TBPresentaciones is a shared field that is overwritten for every detail row.
                    ' If the unit has no presentations, x stays 0.
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(rowDet("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        For Each rowVar As DataRow In TBPresentaciones.Rows
                            If rowVar.Item("flag_predeterminado") = "S" Then
                                x = x + rowDet.Item("botellas")
                            Else
                                ' Non-default presentations add cajas times their factor, rounded
                                ' to a whole number. For example, botellas 3 on the default
                                ' presentation plus cajas 2 with factor 12 gives 3 + 24 = 27.
                                x = x + Format(rowDet.Item("cajas") * rowVar.Item("factor_alm_multiplica_por"), 0)

                            End If
                        Next
                    End If
                Else
                    x = CDec(rowDet.Item("cajas"))
                End If
            Else
                x = CDec(rowDet("cantidad"))
            End If
            ' The quantity is stored with four decimals.
            oDet.Cantidad = Format(x, "n4")
            L_Det.Add(oDet)

            Dim ba As Integer = 0
            Dim oDistribucion As Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
            Dim L_Dist As New List(Of Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
            ' Single quotes in the product code are doubled so the Select filter stays valid.
            ' idalmacen goes in unquoted, as a number.
            Dim rows() As DataRow = TB_Dist.Select("codigo_producto='" & Replace(rowDet.Item("codigo_producto").ToString(), "'", "''") & "' and idalmacen=" & rowDet.Item("idalmacen"))
            For Each row As DataRow In rows
                oDistribucion = New Compra_Orden_BE.DetalleBE.DetalleDistribucionBE
                ' Secuencia restarts at 1 for every detail row, numbering only that row's
                ' distributions.
                ba = ba + 1
                oDistribucion.Secuencia = ba
                oDistribucion.Partida = Trim(row("partida"))
                oDistribucion.IdAlmacen = row("idalmacen")
                oDistribucion.Centro_Costo = Trim(row("centro_costo"))
                oDistribucion.IdProyecto = row("idproyecto")
                oDistribucion.Fecha_Entrega = row("fecha_entrega")
                oDistribucion.Cantidad_Solicitada = Format(row("cantidad_solicitada"), "n4")
                oDistribucion.IdCentroGestion = Trim(row("idcentrogestion"))
                L_Dist.Add(oDistribucion)
            Next

            ' A detail with no matching distribution rows gets an empty list rather than Nothing.
            oDet.Distribuciones = L_Dist
        Next
        BE.Detalles = L_Det

    End Sub
    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, focusing the control that needs
    ''' input. The date check compares date parts only, so a delivery on the issue day passes.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If busProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proveedor", "error", My.Resources.problema)
            busProveedor.Focus()
            Return False
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If
        If cboFormaPago.Codigo = "" Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Forma de Pago", "error", My.Resources.problema)
            cboFormaPago.Focus()
            Return False
        End If
        If CDate(deFechaEntrega.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Error", "La Fecha de Entrega no puede ser menor a la Fecha de Emision", "error", My.Resources.problema)
            deFechaEntrega.Focus()
            Return False
        End If
        Return True
    End Function
    Public Sub Grabar()

        Try

            ' Commits any pending cell edit in the grid, so TB holds the last typed values before
            ' they are validated and copied.
            GridView2.UpdateCurrentRow()

            If Not Validar_Cabecera() Then Exit Sub
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar la Orden de Compra", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each row As DataRow In TB.Rows
                ' A single row with zero quantity blocks the whole save.
                If row.Item("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
                ' A zero unit price is allowed only under the DRALELIA credential. Any other
                ' credential stops the save here.
                If row.Item("precio_unitario") = 0 Then
                    If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.CREDENCIAL_DRALELIA Then
                    Else
                        AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                        Exit Sub
                    End If

                End If
            Next

            Dim Fm As New Mensaje_Confirmacion
            Dim FrmPadre As Tran_Orden_Compra
            FrmPadre = Tran_Orden_Compra.Instance()
            Fm.Titulo = "Orden de Compra"
            Fm.Mensaje = "¿Desea Grabar la Orden de Compra?"
            Fm.ShowDialog()
            ' Saving needs both the dialog's Tag of "1" and a positive Respuesta. Anything else
            ' leaves the form open with nothing saved.
            If Fm.Tag = "1" Then
                If Fm.Respuesta Then
                    Me.Grabar_Orden_Compra()

                    If _Id_Registro = Nothing Then
                        Dim a As Integer
                        ' Nuevo returns the new order's id. Any value above zero counts as
                        ' success.
                        a = Compra_Orden_BL.Nuevo(BE, Nothing, Nothing)
                        If a > 0 Then
                            AlertControl1.Show(Me, "Nueva Orden de Compra", "Se grabo la Orden de Compra", "Ok", My.Resources.ok)
                            ' The parent list is refreshed only while it is visible.
                            If FrmPadre.Visible = True Then
                                FrmPadre.Actualizar()
                            End If
                            _Id_Registro = a
                            ' The form's Tag records the new id before closing, for example id 57
                            ' gives "ORDEN-COMPRA-57".
                            Tag = "ORDEN-COMPRA-" & _Id_Registro
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Orden de Compra", "error", My.Resources.problema)
                        End If
                    Else
                        ' An existing order is updated with the same BE, and Actualiza's boolean
                        ' result decides success.
                        If Compra_Orden_BL.Actualiza(BE, Nothing, Nothing) Then
                            AlertControl1.Show(Me, "Orden de Compra Actualizada", "Se actualizo la Orden de Compra", "Ok", My.Resources.ok)
                            If FrmPadre.Visible = True Then
                                FrmPadre.Actualizar()
                            End If
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Orden de Compra", "error", My.Resources.problema)
                        End If
                    End If


                End If
            End If


        Catch ex As Exception
            ' Any exception is reported with its message, and the form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Loads the "tasa_igv" parameter for the given year and month. If the lookup throws, IGV keeps
    ''' its previous value.
    ''' </summary>
    Public Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try

            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
