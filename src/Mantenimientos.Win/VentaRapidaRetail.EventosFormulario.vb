' Connects the quick-sale retail form's events to the sale routines of its class: the form's
' lifecycle, the clock timer, the toolbar buttons, the shared search box and the detail grid's
' cell edits. The toolbar toggles call Validar_Panel_Producto with a mode number, and the search
' box's Actualizado event then runs the lookup that matches busGeneral.TipoBusqueda. Grid edits
' recompute the edited line with Actualizar, rerun PromocionesMxN over Tabla, commit and rebind
' Tabla to GridControl1. Charging depends on the sucursal_concesionario setting: otherwise the
' sale is checked and passed to Cobrar, and when it is set a ticket picked in TicketRecaudacion is
' loaded into Tabla and charged with Cobrar_Concesionario.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports SPM
Imports System.Configuration
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports DevExpress
Imports DevExpress.Data
Imports DevExpress.Utils

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"

#End Region

#Region "Metodos Formulario"
    Private Sub VentaRapidaRetail_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer keeps Tick from writing to lbFecha once the form has closed.
        Timer1.Stop()
    End Sub

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cargar_Datos()
    End Sub

    Private Sub Tran_VentaRapida_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set in Shown rather than Load because a control can only take focus once the
        ' form is visible.
        busGeneral.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Builds a long date in the current culture with the first letter of the day and month
        ' names uppercased, so "lunes" becomes "Lunes", then day number, month, year and the
        ' "Medium Time" named format for the time.
        lbFecha.Text = Now.Date.ToString("dddd").Substring(0, 1).ToUpper() & _
            Now.Date.ToString("dddd").Substring(1) & _
            ", " & _
            Now.Date.ToString("dd") & _
            " de " & _
            Now.Date.ToString("MMMM").Substring(0, 1).ToUpper() & _
            Now.Date.ToString("MMMM").Substring(1) & _
            " del " & _
            CStr(Now.Year) & _
            " " & _
            Format(Now, "Medium Time")
    End Sub

#End Region

#Region "TOOLBAR"
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

        Nuevo()
    End Sub

#Region "IndexIndex"

    Private Sub btnProducto_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProducto.CheckedChanged
        ' CheckedChanged also fires when a toggle is cleared; only checking switches the search
        ' mode, here mode 1 for products, so clearing the previous toggle does nothing.
        If btnProducto.Checked Then
            Validar_Panel_Producto(True, 1)
        End If
    End Sub

    Private Sub btnVendedor_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedor.CheckedChanged
        If btnVendedor.Checked Then
            Validar_Panel_Producto(True, 2)
        End If
    End Sub

    Private Sub btnCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCliente.CheckedChanged
        If btnCliente.Checked Then
            Validar_Panel_Producto(True, 3)
        End If
    End Sub

    Private Sub btnVtaPersonal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVtaPersonal.ItemClick
        ' A plain click item rather than a toggle, so mode 4 is applied on every click.
        Validar_Panel_Producto(True, 4)
    End Sub

    Private Sub GridView2_SelectionChanged(sender As Object, e As SelectionChangedEventArgs) Handles GridView2.SelectionChanged

    End Sub

    Private Sub btnSeparacionGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparacionGuardar.ItemClick
        Separacion_Guardar()
    End Sub

    Private Sub btnSeparacionListar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparacionListar.ItemClick
        Separacion_Listar()
    End Sub

    Private Sub btnGuardarDetalle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardarDetalle.ItemClick

        Detalle_Guardar()
    End Sub

    Private Sub btnRecuperarDetalle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecuperarDetalle.ItemClick

        Detalle_Listar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Close()
    End Sub
#End Region

    Private Sub btnCobrar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCobrar.ItemClick


        '====================== Validando la orden de compra ===========================
        If Idsucursal = 298 Or Idsucursal = 300 Or Idsucursal = 305 Or Idsucursal = 312 Then
            ' For the listed branch ids a purchase order in txtoc is required; an empty value
            ' stops the charge before any other check.
            If txtoc.EditValue = "" Then

                AlertControl1.Show(Me, "Error", "Ingrese la Orden de Compra", "error", My.Resources.problema)
                Exit Sub
            End If
        End If
        '=========fin de validacion de orden de compra========
        If Not CBool(ConfigurationManager.AppSettings("sucursal_concesionario")) Then
            If Not Aux_Codigo = "79637" Then ''Importante: ESTA VALIDACION ES PARA EL CAMBIO DE FORMATO EN FECHA DE CUMPLEAÑOS 
                ' The birthday warning appears only when VALIDANDOCUMPLEANIOS is empty, the client
                ' code is not 79637 and the identity type is "02".
                If VALIDANDOCUMPLEANIOS = "" Then
                    If Aux_Tipo_Identidad = "02" Then 'dni
                        Dim msj As New MensajeSimple
                        Dim orden_venta As String = ""
                        Dim TBVentas As New DataTable
                        msj.Titulo = "FECHA DE CUMPLEAÑOS INCORRECTA"

                        msj.Mensaje = " Ud. " + Vend_Desc + " hizo caso omiso a la primera advertencia de actualizacion de datos del cliente." + vbCrLf + _
            vbCrLf + _
        "La Fecha de Cumpleaños del Cliente es INCORRECTA, Verifique con el DNI del Cliente y Comuníquese con HELPDESK para Actualizar la información." + vbCrLf + _
            vbCrLf + _
        "Luego vuelva a ingresar el DNI del Cliente."
                        ' The dialog only informs; after it closes the charge still goes ahead at
                        ' Cobrar.
                        msj.ShowDialog()
                    End If
                End If
            End If
            ' Cobrar runs whether or not the warning was shown.
            Cobrar()
        Else
            ' Concession path: the ticket dialog sets Tag to "1" when a ticket is chosen, and its
            ' focused row is read before the form is disposed.
            Dim frm As New TicketRecaudacion
            frm.ShowDialog()
            If frm.Tag = "1" Then
                ' Clearing first keeps the previous sale's lines and client from mixing with the
                ' ticket's data.
                Limpiar()

                IDTICKET_CS = CInt(frm.BandedGridView1.GetFocusedRowCellValue("IDTICKET"))
                Vend_Codigo = CInt(frm.BandedGridView1.GetFocusedRowCellValue("IDVENDEDOR"))
                Aux_Codigo = CInt(frm.BandedGridView1.GetFocusedRowCellValue("IDPERSONA"))
                Aux_Desc = CStr(frm.BandedGridView1.GetFocusedRowCellValue("PERSONA"))

                ' Points the search box at the ticket's vendor and shows the ticket's client name
                ' on the dock panel.
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.cVendedorVta
                busGeneral.Codigo = CStr(Vend_Codigo)
                DockPanel2.Text = Aux_Desc


                Tabla.Rows.Clear()

                ' Tabla is replaced by the ticket's detail lines; the old table's rows are cleared
                ' just before.
                Tabla = BLTicketRecaudacion.TraerTodosDetalleVenta(IDTICKET_CS)
                ' Actualizar reads porc_descuento_editado; it is 0 for every ticket line while
                ' they are recomputed and set to -1 once the loop ends.
                porc_descuento_editado = 0
                For Each fila As DataRow In Tabla.Rows
                    Actualizar(CStr(fila("codigo_producto")))
                Next
                porc_descuento_editado = -1
                ' Commits the recomputed rows so later edits start from a clean row state.
                Tabla.AcceptChanges()
                Actualizar_Labels()
                GridControl1.DataSource = Tabla
                GridView2.BestFitColumns()
                Validar_Panel_Producto(False, 0)
                ' The amount charged is the ticket's IMPORTE, not a total recomputed here.
                Cobrar_Concesionario(IDTICKET_CS, CDec(frm.BandedGridView1.GetFocusedRowCellValue("IMPORTE")))
            Else
                ' A cancelled dialog leaves an empty sale with the panel reset to mode 0.
                Limpiar()
                Validar_Panel_Producto(False, 0)
            End If
            frm.Dispose()
        End If
    End Sub

    Private Sub btnPorcDescuento_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPorcDescuento.ItemClick
        Descuento()
    End Sub

#End Region

#Region " Buscadores "

    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' An empty code skips the lookup and only resets the panel.
        If busGeneral.Codigo <> "" Then

            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.cProducto Then
                Bus_Producto()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.cVendedorVta Then
                Bus_Vendedor()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.cCliente Then
                Bus_Cliente()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.cPersonal Then
                Bus_Personal()
            End If

        Else
            Validar_Panel_Producto(False, 0)

        End If
        ' Focus returns to the search box after every lookup, ready for the next entry.
        busGeneral.Focus()
    End Sub

#End Region

    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged

        ' Rows without a product code are ignored, and so is any change made while GridControl1 is
        ' disabled, which is how the price conversion below writes a cell without handling it
        ' twice.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" And GridControl1.Enabled = True Then
            If e.Column.Name = "colCantidad" Then
                ' Val gives 0 for blank or non-numeric text, so those quantities are rejected
                ' along with zero and negatives.
                If Val(GridView2.GetFocusedRowCellValue("cantidad")) > 0 Then
                    total_vale = 0
                    Actualizar(CStr(GridView2.GetFocusedRowCellValue("codigo_producto")))
                    ' TablaAgrupada refers to the same DataTable as Tabla, so PromocionesMxN works
                    ' on the live sale lines.
                    TablaAgrupada = Tabla
                    PromocionesMxN()
                    Validar_Panel_Producto(False, 0)
                Else
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Validar_Panel_Producto(False, 0)
                    Exit Sub
                End If
            ElseIf e.Column.Name = "colCantidadRegalo" Then
                ' A gift quantity above the quantity is reset to it: quantity 3 with gift 5
                ' becomes gift 3.
                If Val(GridView2.GetFocusedRowCellValue("cantidad_regalo")) > Val(GridView2.GetFocusedRowCellValue("cantidad")) Then
                    AlertControl1.Show(Me, "Error", "La cantidad de regalo no puede ser mayor a la cantidad", "error", My.Resources.problema)
                    GridView2.SetFocusedValue(Val(GridView2.GetFocusedRowCellValue("cantidad")))
                End If
                ' The line is only recomputed when the selected promotion is none of the listed
                ' M×N, combo, second-product or group options.
                If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "2x1" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x1" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x2" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x1" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x2" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x3" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 1" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 2" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 3" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Dsc 2do Pro" _
                                And RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Grupo" Then

                    Actualizar(CStr(GridView2.GetFocusedRowCellValue("codigo_producto")))
                    Validar_Panel_Producto(False, 0)
                End If
            ElseIf e.Column.Name = "colPrecioUnitario" Then
                If Val(GridView2.GetFocusedRowCellValue("precio_unitario")) > 0 Then
                    ' With POS currency "02" the typed price is multiplied by tipo_cambio_pos,
                    ' e.g. 10 at a rate of 3.5 becomes 35; the grid is disabled around the write
                    ' so the guard above skips the event this write raises.
                    If ConfigurationManager.AppSettings("codigo_moneda_pos") = "02" Then
                        GridControl1.Enabled = False
                        GridView2.SetFocusedRowCellValue("precio_unitario", GridView2.GetFocusedRowCellValue("precio_unitario") * ConfigurationManager.AppSettings("tipo_cambio_pos"))
                        GridControl1.Enabled = True
                    End If
                    ' Marks the first selected row as having a hand-edited price.
                    GridView2.GetDataRow(GridView2.GetSelectedRows()(0))("PrecioEditado") = "1"

                    ' Actualizar receives the row's existing porc_descuento1 so the new price
                    ' keeps the current discount.
                    porc_descuento_editado = CDec(GridView2.GetDataRow(GridView2.GetSelectedRows()(0))("porc_descuento1"))
                    Actualizar(CStr(GridView2.GetFocusedRowCellValue("codigo_producto")))
                    TablaAgrupada = Tabla
                    PromocionesMxN()
                    Validar_Panel_Producto(False, 0)
                Else
                    AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                    Validar_Panel_Producto(False, 0)
                    Exit Sub
                End If
            ElseIf e.Column.Name = "colPorcentajeDescuento" Or e.Column.Name = "colPorcentajeDescuento1" Then

                ' The typed discount is taken from the event value before the range check.
                porc_descuento_editado = CDec(e.Value)

                ' A discount over 100 is clamped to 100 on both the cell and the variable, so 120
                ' becomes 100.
                If Val(GridView2.GetFocusedRowCellValue("porcentaje_descuento")) > 100 Or Val(GridView2.GetFocusedRowCellValue("porcentaje_descuento1")) > 100 Then
                    AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                    GridView2.SetFocusedValue(100.0)
                    porc_descuento_editado = 100
                End If

                ' A per-line discount clears the general discount fields and their message.
                txtDsctoPorc.EditValue = 0.0
                txtDsctoPrecio.EditValue = 0.0
                lblMensajeDescuento.Text = ""

                ' Each row of TBAnalizadoHD writes its DESCRIPCION into the focused row's
                ' glosa_descuento, so the last row wins and an empty table leaves the gloss
                ' unchanged.
                For Each fila As DataRow In TBAnalizadoHD.Rows
                    GridView2.SetFocusedRowCellValue("glosa_descuento", fila("DESCRIPCION"))
                Next
                ' ModificarDescuento is false only for the duration of this Actualizar call.
                ModificarDescuento = False
                Actualizar(CStr(GridView2.GetFocusedRowCellValue("codigo_producto")))
                ModificarDescuento = True
                TablaAgrupada = Tabla
                PromocionesMxN()
                Validar_Panel_Producto(False, 0)
            End If
        End If

        ' Reached after every handled edit; only the rejected quantity and price cases leave
        ' early.
        Tabla.AcceptChanges()
        Dim suma_cantidad_regalo As Integer = 0
        Dim cantidad_regalo_total As Integer

        ' Totals cantidad_regalo over the "Dsc 2do Pro" rows, e.g. rows with 1 and 2 give 3.
        cantidad_regalo_total = Tabla.AsEnumerable().Where(Function(ing) ing.Field(Of String)("promocion") = "Dsc 2do Pro").Sum(Function(ing) ing.Field(Of Integer)("cantidad_regalo"))

        If cantidad_regalo_total > 0 Then
            Dim elegido As String = ""
            ' The handler is detached so writing the linked row's quantity does not re-enter this
            ' method; it is attached again after Actualizar.
            RemoveHandler GridView2.CellValueChanged, AddressOf GridView2_CellValueChanged
            For i As Integer = 0 To GridView2.RowCount() - 1
                ' The linked row is the one whose codigo_producto equals the focused row's
                ' codigo_amarre; if none matches, elegido stays empty and Actualizar gets an empty
                ' code.
                If GridView2.GetDataRow(i)("codigo_producto").Equals(GridView2.GetFocusedRowCellValue("codigo_amarre")) Then
                    GridView2.SetRowCellValue(i, "cantidad", cantidad_regalo_total)
                    elegido = GridView2.GetDataRow(i)("codigo_producto")
                    Exit For
                End If
            Next
            Actualizar(elegido)
            AddHandler GridView2.CellValueChanged, AddressOf GridView2_CellValueChanged
        End If

        Tabla.AcceptChanges()
        ' Rebinding and refreshing shows the recomputed values and promotions in the grid.
        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()

        ' Every edit ends with the panel reset to mode 0.
        Validar_Panel_Producto(False, 0)

    End Sub


#Region "Controles"
#Region "Variables Publicas"
#End Region

#End Region

End Class
