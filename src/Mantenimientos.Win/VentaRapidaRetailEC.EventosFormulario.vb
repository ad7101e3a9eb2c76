' Handles the events of a quick-sale retail form and passes each one to routines elsewhere in this
' partial class. Toolbar clicks and form lifecycle events call those routines, and toggle buttons
' choose a mode for Validar_Panel_Producto. Search results from busGeneral are routed by their
' TipoBusqueda. Grid edits recalculate the sale detail table Tabla. Most recalculations follow the
' same order: Actualizar for the affected product, then PromocionesMxN on TablaAgrupada, then
' Validar_Panel_Producto(False, 0). They also share the form-level state porc_descuento_editado,
' ModificarDescuento and total_vale.
Imports Mantenimientos.Win.GeneralImpresion
Imports TelviZo.BusinessEntities
Imports System.Windows.Forms
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Printing.Core.Native
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports DevExpress.XtraGrid
Imports Reportes.Win
Imports SPM
Imports DevExpress.PivotGrid.OLAP.Mdx
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Utilitarios
Imports System.Configuration
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessLogic.General_spm
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports RabbitMQ.Client
Imports TelviZo.DocumentoElectronico
Imports Utilitarios.LiberarMemoria

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Of these public properties, only TBAnalizadoHD is used in the handlers below: its
    ''' DESCRIPCION values are written to glosa_descuento when a discount percentage is edited.
    ''' </summary>
    Public Property BEParametrosPuntos As ParametrosPuntos_BE
    Public Property TBFormaPagoVenta As DataTable
    Public Property TBPuntosSucursales As DataTable
    Public Property TBPromociones As DataTable
    Public Property TBTarjeta As DataTable
    Public Property TBLiquidaciones As DataTable
    Public Property codigo_marca_sucursal As Integer
    Public Property TBValesAutomaticos As DataTable
    Public Property TBValesXAplicar As DataTable
    Public Property TBValesXAplicarCategoria As DataTable
    Public Property TBValesXAplicarTemporada As DataTable
    Public Property vale_prom_id As Integer
    Public Property IdModulo As Integer
    Public Property vale_prom_activo As Boolean
    Public Property TBAnalizadoHD As DataTable

    ''' <summary>
    ''' Stopping the timer here ensures Timer1_Tick no longer writes to lbFecha once the form has
    ''' closed.
    ''' </summary>
    Private Sub VentaRapidaRetail_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' The form's data is loaded before it is shown, so Cargar_Datos runs ahead of the focus set in
    ''' the Shown handler.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Cargar_Datos()
    End Sub

    ''' <summary>
    ''' Focus goes to the search control so the cashier can start a search without clicking first.
    ''' </summary>
    Private Sub Tran_VentaRapida_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.busGeneral.Focus()
    End Sub

    ''' <summary>
    ''' Refreshes the header clock on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' The weekday and month names follow the current culture. Only their first letter is
        ' uppercased and the rest is kept. The day is always two digits, and the time uses the
        ' "Medium Time" named format.
        lbFecha.Text = Microsoft.VisualBasic.Now.Date.ToString("dddd").Substring(0, 1).ToUpper + Microsoft.VisualBasic.Now.Date.ToString("dddd").Substring(1) + ", " + Microsoft.VisualBasic.Now.Date.ToString("dd") + " de " + Microsoft.VisualBasic.Now.Date.ToString("MMMM").Substring(0, 1).ToUpper + Microsoft.VisualBasic.Now.Date.ToString("MMMM").Substring(1) + " del " & Microsoft.VisualBasic.Now.Year & " " & Format(Now, "Medium Time")
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, so the panel is only opened, in mode
    ''' 1, when the button becomes checked.
    ''' </summary>
    Private Sub btnProducto_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProducto.CheckedChanged
        If btnProducto.Checked Then
            Validar_Panel_Producto(True, 1)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the product toggle, using mode 2.
    ''' </summary>
    Private Sub btnVendedor_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedor.CheckedChanged
        If btnVendedor.Checked Then
            Validar_Panel_Producto(True, 2)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the product toggle, using mode 3.
    ''' </summary>
    Private Sub btnCliente_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCliente.CheckedChanged
        If btnCliente.Checked Then
            Validar_Panel_Producto(True, 3)
        End If
    End Sub

    ''' <summary>
    ''' This is a plain click rather than a toggle, so it opens mode 4 on every click.
    ''' </summary>
    Private Sub btnVtaPersonal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVtaPersonal.ItemClick
        Validar_Panel_Producto(True, 4)
    End Sub

    Private Sub btnSeparacionGuardar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparacionGuardar.ItemClick
        Separacion_Guardar()
    End Sub

    Private Sub btnSeparacionListar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeparacionListar.ItemClick
        Separacion_Listar()
    End Sub

    Private Sub btnGuardarDetalle_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardarDetalle.ItemClick
        Detalle_Guardar()
    End Sub

    Private Sub btnRecuperarDetalle_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecuperarDetalle.ItemClick
        Detalle_Listar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Two payment paths, chosen by the sucursal_concesionario app setting: the normal Cobrar flow,
    ''' or collecting a concessionaire ticket.
    ''' </summary>
    Private Sub btnCobrar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCobrar.ItemClick
        If Not CBool(System.Configuration.ConfigurationManager.AppSettings("sucursal_concesionario")) Then
            ' The birthday warning is shown only when the customer is not 79637,
            ' VALIDANDOCUMPLEANIOS is empty and the identity type is "02". The dialog only informs
            ' the user: Cobrar still runs after it closes.
            If Aux_Codigo <> "79637" Then
                If VALIDANDOCUMPLEANIOS = "" Then
                    If Aux_Tipo_Identidad = "02" Then
                        Dim frmMensajeLibre As New MensajeSimple
                        Dim Codigo As String = ""
                        Dim Tabla As New DataTable
                        frmMensajeLibre.Titulo = "FECHA DE CUMPLEAÑOS INCORRECTA"
                        frmMensajeLibre.Mensaje = " Ud. " & Vend_Desc & " hizo caso omiso a la primera advertencia de actualizacion de datos del cliente." & _
                            vbNewLine & vbNewLine & "La Fecha de Cumpleaños del Cliente es INCORRECTA, Verifique con el DNI del Cliente y Comuníquese con HELPDESK para Actualizar la información." & vbNewLine & vbNewLine & "Luego vuelva a ingresar el DNI del Cliente."
                        frmMensajeLibre.ShowDialog()

                    End If
                End If
            End If
            Cobrar()
        Else
            ' The ticket dialog signals that a ticket was chosen by setting its Tag to "1". The
            ' focused row of its grid is then read for the ticket, seller, person and amount.
            Dim frm As New TicketRecaudacion
            frm.ShowDialog()

            If frm.Tag = "1" Then
                ' The form is cleared before the ticket's values are copied in, so no earlier sale
                ' data mixes with the ticket.
                Limpiar()
                IDTICKET_CS = frm.BandedGridView1.GetFocusedRowCellValue("IDTICKET")
                Vend_Codigo = frm.BandedGridView1.GetFocusedRowCellValue("IDVENDEDOR")
                Aux_Codigo = frm.BandedGridView1.GetFocusedRowCellValue("IDPERSONA")
                Aux_Desc = frm.BandedGridView1.GetFocusedRowCellValue("PERSONA")
                Me.busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PERSONA_CONCESIONARIO
                Me.busGeneral.Codigo = Vend_Codigo
                Me.lblNombreCliente.Text = Aux_Desc
                Me.Tabla.Rows.Clear()
                ' Replaces the detail table with the ticket's lines. Each line is then
                ' recalculated one by one through Actualizar.
                Me.Tabla = BLTicketRecaudacion.TraerTodosDetalleVenta(IDTICKET_CS)
                ' The edited discount is forced to 0 while the loaded rows are recalculated. It is
                ' set back to -1 afterwards, so the 0 applies only to this loop.
                porc_descuento_editado = 0
                For Each Row As DataRow In Me.Tabla.Rows
                    Actualizar(Row("codigo_producto"))
                Next
                porc_descuento_editado = -1
                Me.Tabla.AcceptChanges()
                Actualizar_Labels()
                GridControl1.DataSource = Tabla
                GridView2.BestFitColumns()
                Validar_Panel_Producto(False, 0)
                ' The ticket amount is read from the dialog's grid here, so this call must stay
                ' before frm.Dispose below.
                Cobrar_Concesionario(IDTICKET_CS, frm.BandedGridView1.GetFocusedRowCellValue("IMPORTE"))
            Else
                Limpiar()
                Validar_Panel_Producto(False, 0)
            End If
            frm.Dispose()

        End If
    End Sub

    Private Sub btnPorcDescuento_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPorcDescuento.ItemClick
        Descuento()
    End Sub

    ''' <summary>
    ''' Runs when the search control reports a result. An empty code resets the panel. Otherwise the
    ''' lookup routine is chosen by the search type; any other type matches no branch and no lookup
    ''' runs.
    ''' </summary>
    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then
            If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PRODUCTO_TODOS Then
                ' Product-wide searches exclude rows whose flag_icbper is 'S'. The filter stays
                ' set on busGeneral for later searches that do not reset it.
                busGeneral.Filtro = "flag_icbper<>'S'"
                Bus_Producto()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PERSONA_CONCESIONARIO Then
                Bus_Vendedor()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PERSONA_CLIENTE Then
                Bus_Cliente()
            ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PERSONAL Then
                Bus_Personal()
            End If
        Else
            Validar_Panel_Producto(False, 0)
        End If
        Me.busGeneral.Focus()
        ' Called after every result, including an empty code.
        LiberarMemoria.Liberar()
    End Sub

    ''' <summary>
    ''' Recalculates the sale after a grid edit, chosen by the column edited. It then merges
    ''' quantities of tied products and rebinds the grid.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' The Enabled check lets the currency conversion below write the price back while skipping
        ' this whole recalculation block.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" And GridControl1.Enabled = True Then
            If e.Column.Name = "colCantidad" Then
                ' A zero or negative quantity only raises an alert. Exit Sub then also skips the
                ' AcceptChanges and tied-product steps below.
                If Val(GridView2.GetFocusedRowCellValue("cantidad")) > 0 Then
                    total_vale = 0
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"))
                    ' This assigns the same DataTable reference, so PromocionesMxN works on the
                    ' live detail rows.
                    TablaAgrupada = Tabla
                    PromocionesMxN()
                    Validar_Panel_Producto(False, 0)
                Else
                    Me.AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Validar_Panel_Producto(False, 0)
                    Exit Sub
                End If
            ElseIf e.Column.Name = "colCantidadRegalo" Then
                ' A gift quantity above the quantity is reset to the quantity. For example,
                ' quantity 2 with gift 5 leaves a gift of 2.
                If Val(GridView2.GetFocusedRowCellValue("cantidad_regalo")) > Val(GridView2.GetFocusedRowCellValue("cantidad")) Then
                    Me.AlertControl1.Show(Me, "Error", "La cantidad de regalo no puede ser mayor a la cantidad", "error", My.Resources.problema)
                    GridView2.SetFocusedValue(Val(GridView2.GetFocusedRowCellValue("cantidad")))
                End If
                ' The line is recalculated only when the selected promotion is none of the listed
                ' MxN, combo, second-product or group promotions. Under those promotions the gift
                ' quantity is kept as entered.
                If RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "2x1" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x1" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "3x2" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x1" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x2" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "4x3" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 1" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 2" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Combo 3" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Dsc 2do Pro" And _
                   RadioGroupPromociones.Properties.Items(RadioGroupPromociones.SelectedIndex).Description <> "Grupo" Then
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"))
                    Validar_Panel_Producto(False, 0)
                End If
            ElseIf e.Column.Name = "colPrecioUnitario" Then
                If Val(GridView2.GetFocusedRowCellValue("precio_unitario")) > 0 Then
                    ' When the POS currency code is "02", the entered price is multiplied by
                    ' tipo_cambio_pos. For example, 10 with a rate of 3.7 becomes 37. The grid is
                    ' disabled around the write so the nested change event skips the recalculation
                    ' block.
                    If ConfigurationManager.AppSettings("codigo_moneda_pos") = "02" Then
                        GridControl1.Enabled = False
                        GridView2.SetFocusedRowCellValue("precio_unitario", GridView2.GetFocusedRowCellValue("precio_unitario") * ConfigurationManager.AppSettings("tipo_cambio_pos"))
                        GridControl1.Enabled = True
                    End If
                    ' The first selected row is marked as having an edited price. Its
                    ' porc_descuento1 value is carried into porc_descuento_editado before
                    ' Actualizar runs.
                    GridView2.GetDataRow(GridView2.GetSelectedRows()(0))("PrecioEditado") = "1"
                    porc_descuento_editado = GridView2.GetDataRow(GridView2.GetSelectedRows()(0))("porc_descuento1")
                    Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"))
                    TablaAgrupada = Tabla
                    PromocionesMxN()
                    Validar_Panel_Producto(False, 0)
                Else
                    AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                    Validar_Panel_Producto(False, 0)
                    Exit Sub
                End If
            ElseIf e.Column.Name = "colPorcentajeDescuento" Or e.Column.Name = "colPorcentajeDescuento1" Then
                ' The typed value is taken before the cap below is applied. A value of 120 becomes
                ' 100, both in the cell and in porc_descuento_editado.
                porc_descuento_editado = e.Value
                If Val(GridView2.GetFocusedRowCellValue("porcentaje_descuento")) > 100 Or
                    Val(GridView2.GetFocusedRowCellValue("porcentaje_descuento1")) > 100 Then
                    AlertControl1.Show(Me, "Error", "El %Dscto. no puede ser mayor al 100 %", "error", My.Resources.problema)
                    GridView2.SetFocusedValue(100.0)
                    porc_descuento_editado = 100
                End If
                ' Editing a line discount clears the header percentage and amount discount fields
                ' and their message.
                txtDsctoPorc.EditValue = 0.0
                txtDsctoPrecio.EditValue = 0.0
                lblMensajeDescuento.Text = ""
                ' Every row overwrites the same cell, so only the last row's DESCRIPCION remains
                ' in glosa_descuento.
                For Each row As System.Data.DataRow In TBAnalizadoHD.Rows
                    GridView2.SetFocusedRowCellValue("glosa_descuento", row("DESCRIPCION"))
                Next
                ' ModificarDescuento is False only for this Actualizar call and is set back to
                ' True right after it.
                ModificarDescuento = False
                Actualizar(GridView2.GetFocusedRowCellValue("codigo_producto"))
                ModificarDescuento = True
                TablaAgrupada = Tabla
                PromocionesMxN()
                Validar_Panel_Producto(False, 0)
            End If
        End If
        Tabla.AcceptChanges()

        Dim cant As Integer = 0
        Dim count As Integer

        ' Adds up the cantidad of every row whose product equals the focused row's codigo_amarre,
        ' excluding the focused product itself.
        count = Tabla.AsEnumerable().Where(Function(x) x("codigo_producto") <> GridView2.GetFocusedRowCellValue("codigo_producto") And _
                                          x("codigo_producto") = GridView2.GetFocusedRowCellValue("codigo_amarre")).Sum(Function(y) y("cantidad"))
        If count > 0 Then
            Dim codproducto As String = ""
            ' The handler is detached so that writing the merged quantity does not raise this
            ' event again.
            RemoveHandler GridView2.CellValueChanged, AddressOf GridView2_CellValueChanged
            For cont As Integer = 0 To GridView2.RowCount - 1
                ' The first grid row with that tied code receives the total. For example, two tied
                ' rows with quantities 1 and 2 leave 3 on the first one. That product is then
                ' recalculated.
                If GridView2.GetDataRow(cont)("codigo_producto").Equals(GridView2.GetFocusedRowCellValue("codigo_amarre")) Then
                    GridView2.SetRowCellValue(cont, "cantidad", count)
                    codproducto = GridView2.GetDataRow(cont)("codigo_producto")
                    Exit For
                End If
            Next
            Actualizar(codproducto)
            AddHandler GridView2.CellValueChanged, AddressOf GridView2_CellValueChanged
        End If



        ' The table is rebound and refreshed after every edit, including edits that skipped the
        ' recalculation block above.
        Me.Tabla.AcceptChanges()
        GridControl1.DataSource = Tabla
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Validar_Panel_Producto(False, 0)
    End Sub

    ''' <summary>
    ''' Takes the text typed on the on-screen keyboard and opens the search popup, with the search
    ''' type set by the checked toggle. Only client searches allow adding and editing.
    ''' </summary>
    Private Sub UcLetras_OK(ByVal Valor As String) Handles UcLetras.OK
        If btnProducto.Checked Then
            ' The product branch does not reset Filtro, so a filter set earlier, such as
            ' flag_icbper<>'S', still applies to this search.
            Me.busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PRODUCTO
            Me.busGeneral.Agregar = False
            Me.busGeneral.Editar = False
            Me.busGeneral.Flag_Sede_Central = False
            Me.busGeneral.popTexto.EditValue = UcLetras.EditValue
            Me.busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnCliente.Checked Then
            Me.busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.CLIENTE
            Me.busGeneral.Filtro = Nothing
            Me.busGeneral.Agregar = True
            Me.busGeneral.Editar = True
            Me.busGeneral.Flag_Sede_Central = False
            Me.busGeneral.popTexto.EditValue = UcLetras.EditValue
            Me.busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnVendedor.Checked Then
            Me.busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.VENDEDOR
            Me.busGeneral.Filtro = Nothing
            Me.busGeneral.Agregar = False
            Me.busGeneral.Editar = False
            Me.busGeneral.Flag_Sede_Central = False
            Me.busGeneral.popTexto.EditValue = UcLetras.EditValue
            Me.busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False

        ElseIf btnProducto.Checked = False And btnCliente.Checked = False And btnVendedor.Checked = False Then
            Me.busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.PERSONAL
            Me.busGeneral.Filtro = Nothing
            Me.busGeneral.Agregar = False
            Me.busGeneral.Editar = False
            Me.busGeneral.Flag_Sede_Central = True
            Me.busGeneral.popTexto.EditValue = UcLetras.EditValue
            Me.busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closing the keyboard without a value hides it and resets the panel.
    ''' </summary>
    Private Sub UcLetras_Salir(ByVal Valor As String) Handles UcLetras.Salir
        UcLetras.Visible = False
        Validar_Panel_Producto(False, 0)
    End Sub

    Private Sub cbDecimal_Popup(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub UcDecimal_OK(ByVal Valor As String)

    End Sub

    Private Sub UcDecimal_Salir(ByVal Valor As String)

    End Sub


    ''' <summary>
    ''' Opens the customer editing routine.
    ''' </summary>
    Private Sub btnEditarCliente_Click(sender As Object, e As System.EventArgs) Handles btnEditarCliente.Click
        Cliente()
    End Sub
End Class
