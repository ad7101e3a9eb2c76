' A detail window that, on load, fetches the manual-discount report rows for the transaction in
' IdTransaccion and shows them in a grid. It can also export that grid to an .xls file in the temp
' folder and open it. IdTransaccion and Nombre_Producto must be set before the form loads, because
' Load reads them.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes

Public Class MotorPromocionesReporteVentasManuales_Detalle

    Public Property IdTransaccion As Int32

    Public Property Nombre_Producto As String
    Dim Tabla As New DataTable
    Dim Tabla2 As New DataTable
    ''' <summary>
    ''' Each call replaces Tabla2 and the grid source outright, so calling it again reloads rather
    ''' than appends.
    ''' </summary>
    Public Sub CargarDatos()
        lblmensaje2.Text = "DETALLE DEL DOCUMENTO : " & Nombre_Producto

        Dim objmotor As New MotorPromociones_BL
        Tabla2 = objmotor.TraerDatosReporteMotorDescuentosManuales(IdTransaccion)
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

    Private Sub btnExportar2_Click(sender As Object, e As EventArgs) Handles btnExportar2.Click
        ' GetTempFileName returns a unique temp path, for example "...\tmp1A2B.tmp"; appending the
        ' suffix gives "...\tmp1A2B.tmp_DetalleDocumento.xls", and its .xls extension lets the
        ' shell pick a spreadsheet program.
        Dim _rutaArchivo As String = My.Computer.FileSystem.GetTempFileName() + "_DetalleDocumento.xls"
        'exportar
        gvPrincipal2.ExportToXls(_rutaArchivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program is registered for .xls files.
        Process.Start(_rutaArchivo)
    End Sub
End Class
