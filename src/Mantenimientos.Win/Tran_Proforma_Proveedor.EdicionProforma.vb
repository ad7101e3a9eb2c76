' Lets the user edit one supplier's reply to a proforma: the supplier's header data, and grid
' lines with quantity, unit price, discount and a tax-exempt flag. Load runs Inicio, which reads
' the header into BEProv and the lines into the DataTable TB, gets the IGV rate and binds the
' grid. Each edit reruns Actualizar, then Actualizar_Labels; both share TB, IGV and the total
' fields. Grabar validates, asks for confirmation and saves through Compra_Proforma_BL. The caller
' must set every property below before showing the form, because Load and Grabar read them.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Proforma_Proveedor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The calling form. After a successful save its supplier and detail lists are refreshed. If it
    ''' is left unset, that refresh throws after the data is already saved, and Grabar's Catch shows
    ''' the error.
    ''' </summary>
    Public Property Padre() As Tran_Proforma_Edit
        Get
            Return _Padre
        End Get
        Set(value As Tran_Proforma_Edit)
            _Padre = value
        End Set
    End Property
    ''' <summary>
    ''' Copied into IdAuditoria during Inicio and sent with the save.
    ''' </summary>
    Public Property IdAuditoriaProforma() As Integer
        Get
            Return _idAuditoriaProforma
        End Get
        Set(value As Integer)
            _idAuditoriaProforma = value
        End Set
    End Property
    ''' <summary>
    ''' Status "05" or "10" adds a title suffix and disables saving and editing. "06" only adds a
    ''' suffix.
    ''' </summary>
    Public Property codigoEstadoProforma() As String
        Get
            Return _codigoEstadoProforma
        End Get
        Set(value As String)
            _codigoEstadoProforma = value
        End Set
    End Property

    ''' <summary>
    ''' Used only in the title, padded to six digits, so 42 shows as "000042".
    ''' </summary>
    Public Property numero_proforma() As Integer
        Get
            Return _numero_proforma
        End Get
        Set(value As Integer)
            _numero_proforma = value
        End Set
    End Property


    ''' <summary>
    ''' Proforma key, used together with IdPersona to load the supplier header and lines and to save
    ''' them.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property

    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(value As Integer)
            _IdPersona = value
        End Set
    End Property

#Region " Programacion de Eventos del Formulario "

    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Reacts only to the four columns that change an amount, and only when the focused row has a
    ''' product code. Whatever column changed, the edit is committed and the totals are recomputed.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            If e.Column.FieldName = "cantidad" Then
                Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "precio_unitario" Then
                Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "porc_descuento" Then
                ' A discount above 100 would give a negative amount. For example, 150 is reported
                ' and replaced with 100 before the row is recalculated.
                If gvDetalle.GetFocusedRowCellValue("porc_descuento") > 100 Then
                    AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                    gvDetalle.SetFocusedValue(100.0)
                End If
                Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
            ElseIf e.Column.FieldName = "flag_inafecto" Then
                Actualizar(gvDetalle.GetFocusedRowCellValue("codigo_producto"))
            End If
        End If

        ' Commits row states so TB holds no pending changes between edits.
        TB.AcceptChanges()
        gvDetalle.BestFitColumns()
        Actualizar_Labels()
    End Sub

    Private Sub GridView2_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanging

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub


    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Switching between tax-inclusive and tax-exclusive prices changes how tax is taken from every
    ''' row, so all rows and totals are recomputed.
    ''' </summary>
    Private Sub chIncluyeIGV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chIncluyeIGV.CheckedChanged
        Actualizar("")
        Actualizar_Labels()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick

    End Sub


    Private Sub GridView2_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvDetalle.ShowingEditor
        If Editar = False Then
        End If
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvDetalle.FocusedRowChanged
        Editar = False
    End Sub

#End Region
#Region " Progamacion de Procedimientos y Funciones "

    Sub Exportar()
        ' A GUID in the file name keeps each export from overwriting an earlier one in the temp
        ' folder. The file is then opened with whatever program the shell associates with .xls.
        Dim excelFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.Guid.NewGuid().ToString() + "_Proforma_Proveedor.xls")
        gvDetalle.ExportToXls(excelFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(excelFile)
    End Sub

    Sub Inicio()

        Try
            ' Lookup sources are bound before any EditValue is assigned, so the saved codes can
            ' match an item in the list.
            cbFormaPago.Properties.DataSource = FormaPagoBL.listarTodos
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            IdAuditoria = IdAuditoriaProforma

            busProveedor.Codigo = CType(_IdPersona, String)

            Me.Text = "Proforma-Proveedor N° " + Format(numero_proforma, "000000")

            BEProv = Compra_Proforma_BL.Obtener_Proveedores(_Id_Registro, _IdPersona)
            TB = Compra_Proforma_BL.Listar_Todos_Proveedores_Detalles(_Id_Registro, _IdPersona, False)
            Dim dt As DataRow
            For Each dt In TB.Rows
                ' Lines without a delivery date default to today, so Grabar_Proforma_Proveedor
                ' always finds a date to copy.
                If IsDBNull(dt("fecha_entrega")) Then
                    dt("fecha_entrega") = Now.Date
                End If
            Next

            ' No saved header means a first reception: today's date, the first payment form,
            ' currency "01" and tax-exclusive prices.
            If IsNothing(BEProv) Then
                deFechaRecepcion.EditValue = Now
                cbFormaPago.ItemIndex = 0
                cbMoneda.EditValue = "01"

                deFechaEnvio.EditValue = Nothing
                chIncluyeIGV.EditValue = chIncluyeIGV.Properties.ValueUnchecked
            Else
                ' A stored date equal to CDate("#12:00:00 AM#") is treated as unset: reception
                ' falls back to today and the send date is left empty.
                If BEProv.Fecha_Recepcion_Proforma = CDate("#12:00:00 AM#") Then
                    deFechaRecepcion.EditValue = Now
                Else
                    deFechaRecepcion.EditValue = BEProv.Fecha_Recepcion_Proforma
                End If
                If BEProv.Fecha_Envio_Proforma = CDate("#12:00:00 AM#") Then
                    deFechaEnvio.EditValue = Nothing
                Else
                    deFechaEnvio.EditValue = BEProv.Fecha_Envio_Proforma
                End If
                cbFormaPago.EditValue = BEProv.Codigo_ForPag
                txtCondicionPago.EditValue = BEProv.Condiciones_Pago
                cbMoneda.EditValue = BEProv.Codigo_Moneda
                chIncluyeIGV.EditValue = BEProv.Flag_Precios_Con_Impuestos
                txtReferencia.EditValue = BEProv.Documento_referencia
                txtGlosa.EditValue = BEProv.Glosa
            End If

            ' The rate is taken from the month of the reception date and must be in IGV before
            ' Actualizar runs. In this file it is looked up only here, so later changes to the
            ' reception date do not change it.
            Tasa_IGV(deFechaRecepcion.DateTime.Year, deFechaRecepcion.DateTime.Month)

            If codigoEstadoProforma = "05" Then
                Me.Text += " - Anulado"
            End If
            If codigoEstadoProforma = "06" Then
                Me.Text += " - En Proceso"
            End If
            If codigoEstadoProforma = "10" Then
                Me.Text += " - Atendida"
            End If
            ' Cancelled ("05") and served ("10") proformas become read-only.
            If codigoEstadoProforma = "05" Or codigoEstadoProforma = "10" Then
                btnGrabar.Enabled = False
                btnEditar.Enabled = False
            End If

            gcDetalle.DataSource = TB
            gvDetalle.BestFitColumns()

            Actualizar("")
            Actualizar_Labels()

            busProveedor.Focus()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar(ByVal codigo_producto As String)
        Dim dr As DataRow
        ' Single quotes are doubled so a code such as O'NEIL stays a valid Select filter. Every
        ' row with a matching code is updated, duplicates included.
        Dim drs() As DataRow = TB.Select("codigo_producto='" & Replace(codigo_producto, "'", "''") & "'")

        ' An empty code recomputes every row. Otherwise only the rows found above are recomputed.
        For Each dr In IIf(codigo_producto = "", TB.Rows, drs)
            dr("porc_impuesto") = IGV
            dr("precio_con_impuesto") = dr("precio_unitario")
            dr("precio_sin_impuesto") = dr("precio_unitario")
            ' Net amount is quantity × price × (1 − discount/100). For example, 10 × 5.00 with 20
            ' % gives 50 − 10 = 40.
            dr("importe_total") = (dr("cantidad") * dr("precio_unitario")) - (dr("porc_descuento") / 100 * (dr("cantidad") * dr("precio_unitario")))
        Next
        TB.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Recomputes the totals from scratch on each call, so it must follow Actualizar, which sets
    ''' importe_total.
    ''' </summary>
    Sub Actualizar_Labels()

        Dim dr As DataRow

        SubTotal = 0
        TotalPU = 0
        Impuesto = 0
        Descuento = 0
        Inafecto = 0
        Total = 0
        Dim incluyeIGV As String = chIncluyeIGV.EditValue

        For Each dr In TB.Rows
            SubTotal += dr("importe_total")
            TotalPU += (dr("cantidad") * dr("precio_unitario"))
            ' Exempt lines add no tax and are counted separately, so they are kept out of the
            ' taxed subtotal.
            If dr("flag_inafecto") = "S" Then
                Impuesto += 0.0
                Inafecto += dr("importe_total")
            Else
                ' With IGV 18, an inclusive amount of 118 contains 118 − 118/1.18 = 18 of tax. An
                ' exclusive amount of 100 adds 100 × 1.18 − 100 = 18.
                If incluyeIGV = "S" Then
                    Impuesto += dr("importe_total") - (dr("importe_total") / (1 + (IGV / 100)))
                Else
                    Impuesto += (dr("importe_total") * (1 + (IGV / 100))) - dr("importe_total")
                End If
                Inafecto += 0.0
            End If
        Next

        ' Discount is gross (quantity × price) minus net. For example, 50 − 40 = 10.
        Descuento = TotalPU - SubTotal

        ' Either way the displayed subtotal is the taxed base without tax, and the total includes
        ' tax. With the examples above, this gives 100 and 118.
        If incluyeIGV = "S" Then
            txtSubTotal.EditValue = SubTotal - Impuesto - Inafecto
            txtTotal.EditValue = SubTotal
        Else
            txtSubTotal.EditValue = SubTotal - Inafecto
            txtTotal.EditValue = SubTotal + Impuesto
        End If

        txtInafecto.EditValue = Inafecto
        txtDescuento.EditValue = Descuento
        txtImpuesto.EditValue = Impuesto

    End Sub

    ''' <summary>
    ''' Builds BE with a single supplier entry. Header amounts come from the total boxes as they
    ''' read on entry, before the recomputation below.
    ''' </summary>
    Sub Grabar_Proforma_Proveedor()

        BE.IdProforma = _Id_Registro
        BE.IdAuditoria = IdAuditoria

        Dim ListadoProveedores As New List(Of Compra_Proforma_BE.ProveedorBE)
        Dim Proveedor As New Compra_Proforma_BE.ProveedorBE
        Proveedor.IdPersona = _IdPersona

        Proveedor.Proforma_Proveedor = ""
        Proveedor.Fecha_Recepcion_Proforma = deFechaRecepcion.EditValue
        Proveedor.Flag_Precios_Con_Impuestos = chIncluyeIGV.EditValue
        Proveedor.Codigo_ForPag = cbFormaPago.EditValue
        Proveedor.Condiciones_Pago = txtCondicionPago.EditValue
        Proveedor.Codigo_Moneda = cbMoneda.EditValue
        Proveedor.Porc_impuesto = IGV
        Proveedor.Importe_subtotal = txtSubTotal.EditValue
        Proveedor.Importe_descuento = txtDescuento.EditValue
        Proveedor.Importe_impuesto = txtImpuesto.EditValue
        Proveedor.Importe_total = txtTotal.EditValue
        Proveedor.Documento_referencia = txtReferencia.EditValue
        Proveedor.Glosa = txtGlosa.EditValue

        ListadoProveedores.Add(Proveedor)

        Actualizar("")
        Actualizar_Labels()

        Dim DetalleProveedor As Compra_Proforma_BE.ProveedorBE.DetalleBE
        Dim ListadoDetalleProveedor As New List(Of Compra_Proforma_BE.ProveedorBE.DetalleBE)

        For Each dr As DataRow In TB.Rows
            DetalleProveedor = New Compra_Proforma_BE.ProveedorBE.DetalleBE
            DetalleProveedor.Codigo_Producto = dr("codigo_producto")
            DetalleProveedor.Fecha_Entrega = dr("fecha_entrega")
            DetalleProveedor.Porc_Impuesto = IGV
            DetalleProveedor.Porc_Descuento = dr("porc_descuento")

            ' Per-line tax uses the same formulas as Actualizar_Labels, so the line taxes add up
            ' to the header tax.
            If dr("flag_inafecto") = "S" Then
                DetalleProveedor.Impuesto = 0
            Else
                If chIncluyeIGV.EditValue = "S" Then
                    DetalleProveedor.Impuesto = dr("importe_total") - (dr("importe_total") / (1 + (IGV / 100)))
                Else
                    DetalleProveedor.Impuesto = (dr("importe_total") * (1 + (IGV / 100))) - dr("importe_total")
                End If
            End If

            DetalleProveedor.Precio_Sin_Impuesto = dr("precio_unitario")
            DetalleProveedor.Precio_Con_Impuesto = dr("precio_unitario")
            DetalleProveedor.Obs = dr("obs")

            ListadoDetalleProveedor.Add(DetalleProveedor)
        Next

        Proveedor.Detalles = ListadoDetalleProveedor

        BE.Proveedores = ListadoProveedores

    End Sub

    ''' <summary>
    ''' Checks supplier, then currency, then payment form. It stops at the first missing value,
    ''' focusing that control and returning False.
    ''' </summary>
    Function Validar_Cabecera() As Boolean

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

        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Forma de Pago", "error", My.Resources.problema)
            cbFormaPago.Focus()
            Return False
        End If

        Return True

    End Function


    Sub Grabar()
        Try
            ' Pushes any value still open in the grid editor into TB, so it is validated and
            ' saved.
            gvDetalle.UpdateCurrentRow()

            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            Using mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Proforma-Proveedor"
            mensaje.Mensaje = "¿Desea Grabar la Proforma-Proveedor?"
            mensaje.ShowDialog()

            ' Saves only when the dialog reports both Tag "1" and a positive answer. Any other
            ' outcome leaves the form open and unchanged.
            If mensaje.Tag = "1" Then
                If mensaje.Respuesta = True Then
                    Grabar_Proforma_Proveedor()
                    ' On success the parent's lists are refreshed and the form closes. On failure
                    ' the form stays open so the user can retry.
                    If Compra_Proforma_BL.Recepciona_Proveedores(BE, busProveedor.Descripcion) Then
                        AlertControl1.Show(Me, "Proforma-Proveedor Actualizada", "Se actualizo la Proforma-Proveedor", "Ok", My.Resources.ok)
                        Padre.actualizaProveedores()
                        Padre.actualizaDetalles()
                        Me.Close()
                    Else
                        AlertControl1.Show(Me, "Error", "No se actualizo la Proforma-Proveedor", "error", My.Resources.problema)
                        Exit Sub
                    End If
                End If
            End If
            End Using
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' The rate is a percentage, and every formula in this form divides it by 100.
    ''' </summary>
    Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            ' If the lookup fails, IGV keeps its previous value, which starts at 0, so saving is
            ' disabled.
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            btnGrabar.Enabled = False
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
