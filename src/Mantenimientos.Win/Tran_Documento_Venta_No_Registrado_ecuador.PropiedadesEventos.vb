' Wires the sale document window's events to the class's working methods. Loading calls Inicio,
' the save button calls Grabar, and each of the four menu toggles calls Validar. Price, quantity,
' discount and the unaffected-tax checkbox call Actualizar to recalculate the detail line. A
' finished product search shows that product's stock. It also reloads the grid of past sales for
' that product and the current customer. Both exit buttons set Tag to "0" before closing the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors


Partial Public Class Tran_Documento_Venta_No_Registrado_ecuador
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region "Propiedades"
    Public Property Filtro_almacen As String
    Public Property IGV As Decimal
    Public Property Anio As Integer
    Public Property Incluye As String
    Public Property Glosa As String
    ''' <summary>
    ''' Detail entity; its Cuenta, Partida, Codigo_Concepto and Codigo_Producto are read through _BE
    ''' in busGeneral_Actualizado.
    ''' </summary>
    Public Property BE As New TelviZo.BusinessEntities.Documento_Transaccion_BE.DetalleBE

    ''' <summary>
    ''' Stored in _idCliente. It is the customer filter that actualiza_historicos passes to
    ''' ventasPorClienteProducto, so it should be set before a product search.
    ''' </summary>
    Public Property cliente As Integer
        Get
            Return Me._idCliente
        End Get
        Set(ByVal value As Integer)
            Me._idCliente = value
        End Set
    End Property
#End Region

#Region "Metodos Eventos"
    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub
#End Region

#Region "Botones"
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit paths leave Tag as "0" on the closed form. Grabar is not called on this path.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()
    End Sub
#End Region

#Region "Botonoes Menu"
    Private Sub btnPartida_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged
        Me.Validar()
    End Sub

    Private Sub btnConcepto_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConcepto.CheckedChanged
        Me.Validar()
    End Sub

    Private Sub btnCuenta_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuenta.CheckedChanged
        Me.Validar()
    End Sub

    Private Sub btnProducto_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProducto.CheckedChanged
        Me.Validar()
    End Sub
#End Region

#Region "Detalle"
    Private Sub txtPU_EditValueChanged(sender As Object, e As EventArgs) Handles txtPU.EditValueChanged
        ' Recalculates only when the new value differs from OldEditValue and the editor is
        ' enabled. VB's And evaluates both operands, so the comparison runs even when the editor
        ' is disabled.
        If Me.txtPU.EditValue <> Me.txtPU.OldEditValue And Me.txtPU.Enabled Then
            Me.Actualizar()
        End If
    End Sub

    Private Sub txtCantidad_EditValueChanged(sender As Object, e As EventArgs) Handles txtCantidad.EditValueChanged
        If Me.txtCantidad.EditValue <> Me.txtCantidad.OldEditValue And Me.txtCantidad.Enabled Then
            Me.Actualizar()
        End If
    End Sub

    Private Sub txtPorcDscto_EditValueChanged(sender As Object, e As EventArgs) Handles txtPorcDscto.EditValueChanged
        If Me.txtPorcDscto.EditValue <> Me.txtPorcDscto.OldEditValue And Me.txtPorcDscto.Enabled Then
            Me.Actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the numeric fields, every check change recalculates, with no old-value or Enabled
    ''' test.
    ''' </summary>
    Private Sub chInafecto_CheckedChanged(sender As Object, e As EventArgs) Handles chInafecto.CheckedChanged
        Me.Actualizar()
    End Sub

    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' Either branch needs a non-empty Codigo and runs the same two steps. It reads Stock from
        ' the first row of busGeneral.Tabla, so that table must hold at least one row.
        If busGeneral.Codigo <> "" And _BE.Cuenta <> "" And _BE.Partida <> "" And _BE.Codigo_Concepto <> 0 And _BE.Codigo_Producto <> "" And busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ProductoDocumentoRegistrado Then

            txtStock.EditValue = busGeneral.Tabla.Rows(0).Item("Stock")
            actualiza_historicos(busGeneral.Codigo)

        ElseIf busGeneral.Codigo <> "" Then
            txtStock.EditValue = busGeneral.Tabla.Rows(0).Item("Stock")
            actualiza_historicos(busGeneral.Codigo)
        End If
    End Sub

    Public Sub actualiza_historicos(ByVal codigo_producto As String)
        ' Rebinds the history grid on every call, replacing any earlier result with sales for this
        ' product and the current cliente value.
        grdHistorico.DataSource = DocumentosNoRegistrados_BL.ventasPorClienteProducto(codigo_producto, cliente)
    End Sub
#End Region

End Class
