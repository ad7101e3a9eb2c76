' Form for converting stock from one product code to another within the warehouse in Idalmacen.
' Picking a source or target product shows its available stock. On save, guardar validates the
' input and adds one conversion row to the detail table loaded at startup. It then exposes that
' table's rows through Filas, sets Tag to "1" and closes. The caller must set Idalmacen,
' codigo_moneda and TipoCambio before saving.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraTreeList.Nodes
Imports <xmlns:NS="NumeroaLetra">
Imports DevExpress.XtraEditors
Imports System.Configuration

Public Class ProductosInventariosCambioCodigo

    ''' <summary>
    ''' Filled on load with Listar_Todos_Detalles(0, 0); guardar builds its new row from this
    ''' table's columns.
    ''' </summary>
    Dim TB As New DataTable
    Private _idalmacen As Integer
    Private _Filas As DataRow()
    Private _partida As String
    Private _tipoCambio As Decimal
    Public Property codigo_moneda As String
    Public Property flag_cantidad_cero As String
    Public Property frente As Integer

    ''' <summary>
    ''' Stored as Decimal but exposed as String, so a non-numeric value throws on set. guardar
    ''' divides by it, so it must be a nonzero number before saving.
    ''' </summary>
    Public Property TipoCambio() As String
        Get
            Return _tipoCambio
        End Get
        Set(ByVal value As String)
            _tipoCambio = value
        End Set
    End Property

    Public Property Partida() As String
        Get
            Return _partida
        End Get
        Set(ByVal value As String)
            _partida = value
        End Set
    End Property

    ''' <summary>
    ''' Read by the caller after the form closes.
    ''' </summary>
    Public Property Filas() As DataRow()
        Get
            Return _Filas
        End Get
        Set(ByVal value As DataRow())
            _Filas = value
        End Set
    End Property

    Public Property Idalmacen() As Integer
        Get
            Return _idalmacen
        End Get
        Set(ByVal value As Integer)
            _idalmacen = value
        End Set
    End Property
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub ProductoInventarioCambio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TB = Kardex_BL.Listar_Todos_Detalles(0, 0)
    End Sub

    ''' <summary>
    ''' Stock is looked up for the current Idalmacen, so that must be set before a product is
    ''' chosen.
    ''' </summary>
    Private Sub cboProducto1_Actualizado(Valor As String) Handles cboProducto1.Actualizado
        If (cboProducto1.Codigo <> Nothing) Then
            txtStock1.EditValue = Kardex_BL.buscarStockDisponible(cboProducto1.Codigo, Idalmacen)
        End If
    End Sub

    Private Sub cboProducto2_Actualizado(Valor As String) Handles cboProducto2.Actualizado
        If (cboProducto2.Codigo <> Nothing) Then
            txtStock2.EditValue = Kardex_BL.buscarStockDisponible(cboProducto2.Codigo, Idalmacen)
        End If
    End Sub

    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick

        guardar()

    End Sub

    Public Sub guardar()

        If cboProducto1.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un código de origen.", "", My.Resources.problema)
            cboProducto1.Focus()
            Exit Sub
        End If

        If cboProducto2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un código de destino.", "", My.Resources.problema)
            cboProducto2.Focus()
            Exit Sub
        End If

        ' IsNumeric runs first so that CDec never sees text. Zero is rejected, but negative
        ' quantities pass.
        If Not IsNumeric(txtCantidad.EditValue) OrElse CDec(txtCantidad.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar una cantidad valida.", "", My.Resources.problema)
            txtCantidad.Focus()
            Exit Sub
        End If

        ' The stock limit applies only when the setting is exactly "N". Any other value, or a
        ' missing setting, skips it.
        If (ConfigurationManager.AppSettings("flag_salidaSinStock") = "N") Then
            If (txtCantidad.EditValue > txtStock1.EditValue) Then
                AlertControl1.Show(Me, "Denegado", "La cantidad del código " & cboProducto1.Codigo & " supera la cantidad disponible.", "", My.Resources.problema)
                Exit Sub
            End If
        End If

        Dim costo_actual As Decimal = 0

        ' Cost is taken for the source product in codigo_moneda.
        costo_actual = Kardex_BL.buscarCostoPorProductoMoneda(cboProducto1.Codigo, Idalmacen, codigo_moneda)

        Dim Fila As DataRow = TB.NewRow
        Fila("codigo_producto") = cboProducto1.Codigo
        Fila("cantidad") = txtCantidad.EditValue
        Fila("producto") = cboProducto1.Descripcion
        Fila("stock_fecha") = txtStock1.EditValue
        Fila("codigo_producto_conversion") = cboProducto2.Codigo
        ' The unit of measure comes from the first row of the source picker's table.
        Fila("codigo_unimed") = cboProducto1.Tabla.Rows(0)("codigo_unimed")
        Fila("codigo_barras") = ""
        Fila("idmaquinaria") = 0
        ' Example: a cost of 2.5 and a quantity of 4 give 10. With TipoCambio at 3.5,
        ' costo_movimientod is 10 / 3.5 ≈ 2.857.
        Fila("costo_movimiento") = costo_actual * txtCantidad.EditValue
        Fila("costo_movimientod") = (costo_actual * txtCantidad.EditValue) / Me.TipoCambio
        ' This always equals costo_actual. A quantity of zero is rejected by the quantity check
        ' above.
        Fila("precio_unitario") = (costo_actual * txtCantidad.EditValue) / txtCantidad.EditValue
        Partida = ""
        frente = 0
        TB.Rows.Add(Fila)
        ' Select("1=1") returns every row in TB, including any rows loaded at startup, not just
        ' the new one.
        TB.AcceptChanges()
        Filas = TB.Select("1=1")
        ' A Tag of "1" tells the caller that a save happened. Closing through btnSalir leaves Tag
        ' unchanged.
        Me.Tag = "1"
        Me.Close()

    End Sub
End Class
