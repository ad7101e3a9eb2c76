' Shows a product's sales history in the first grid and, when that grid is clicked, the detail of
' the focused document in the second grid. The caller must set Codigo_producto and Nombre_Producto
' before the form loads, because the Load handler fills the first grid from them. Both grids are
' filled by the same business-logic query, and each grid can be exported to Excel.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class MotorPromocionesReporteVentas2_Detalle
    Public Property Codigo_producto As String

    Public Property Nombre_Producto As String

    ''' <summary>
    ''' Each table holds the last result bound to its grid; every reload replaces it.
    ''' </summary>
    Dim Tabla As New DataTable
    Dim Tabla2 As New DataTable

    Sub CargarDatos()
        lblmensaje1.Text = "HISTORIAL DEL PRODUCTO : " + Nombre_Producto
        Dim objBl As New TelviZo.BusinessLogic.MotorPromociones_BL
        Tabla = objBl.TraerDatosReporteMotorVentas(Codigo_producto)
        gcPrincipal.DataSource = Tabla
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
    End Sub

    Sub CargarDetalle()
        lblmensaje2.Text = "DETALLE DEL DOCUMENTO : " & gvPrincipal.GetFocusedRowCellValue("NUMERO_DOCUMENTO") & " - " & gvPrincipal.GetFocusedRowCellValue("FECHA_CREACION")

        Dim objBl As New TelviZo.BusinessLogic.MotorPromociones_BL
        ' Calls the same query as CargarDatos, but passes a condition on the focused row's
        ' IDTRANSACCION instead of a product code.
        Tabla2 = objBl.TraerDatosReporteMotorVentas(" AND IDTRANSACCION=" & gvPrincipal.GetFocusedRowCellValue("IDTRANSACCION"))
        gcPrincipal2.DataSource = Tabla2
        gvPrincipal2.RefreshData()
        gvPrincipal2.BestFitColumns()

    End Sub

    Private Sub DetalleDescuentoCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any click reloads the detail, even one that leaves the focused row unchanged.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        CargarDetalle()
    End Sub

    Private Sub btnExportar1_Click(sender As Object, e As EventArgs) Handles btnExportar1.Click
        Dim ruta As String
        ' GetTempFileName yields a unique path; the added suffix ends it in .xls, so Process.Start
        ' opens it with the program registered for that extension.
        ruta = My.Computer.FileSystem.GetTempFileName() + "_HistorialProducto.xls"
        gvPrincipal.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(ruta)
    End Sub

    Private Sub btnExportar2_Click(sender As Object, e As EventArgs) Handles btnExportar2.Click
        Dim ruta As String
        ruta = My.Computer.FileSystem.GetTempFileName() + "_DetalleDocumento.xls"
        gvPrincipal2.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(ruta)
    End Sub
End Class
