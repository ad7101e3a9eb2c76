' Sales report form for the promotions engine: it filters by date range, brand and branch, shows
' the results in a grid, exports them to Excel and opens a product detail dialog. Actualizar
' checks the inputs and starts hiloDatos. DoWork then runs Actualizar_inicio, which builds an SQL
' filter fragment and loads TB. RunWorkerCompleted then runs Actualizar_fin, which binds TB or
' shows the error. TB and msg_error are the only state passed from the worker side to the
' completion side.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Public Class MotorPromocionesReporteVentas2
    ''' <summary>
    ''' Result of the last query; Actualizar_inicio replaces it and Actualizar_fin binds it to the
    ''' grid.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBSucursal As New DataTable

    ''' <summary>
    ''' Holds the exception message from the worker until Actualizar_fin shows it and resets it.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New MotorPromociones_BL
    Public Sub Inicio()
        ' The default range runs from the first day of the current month to the current moment.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CB(False)
    End Sub
    Public Sub Exportar()
        ' The suffix is appended to the temp file's name, so the grid is exported to a new path
        ' ending in .xls.
        Dim direcciontemp As String = My.Computer.FileSystem.GetTempFileName + "_MotorPromociones.xls"
        gvPrincipal.ExportToXls(direcciontemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(direcciontemp)
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Actualizar()

        If IsNothing(cboMarca.EditValue) And IsNothing(cboSucursal.EditValue) Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar un parametro de busqueda", msg_error, My.Resources.problema)
        ElseIf hiloDatos.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
        Else
            ' The progress item is hidden again in Actualizar_fin.
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            hiloDatos.RunWorkerAsync()

        End If

    End Sub
    ''' <summary>
    ''' Runs through hiloDatos.DoWork; exceptions go into msg_error instead of propagating, so TB
    ''' keeps its previous contents on failure.
    ''' </summary>
    Public Sub Actualizar_inicio()
        Try
            Dim PARSQL As String = ""
            ' Both dates use the invariant yyyyMMdd format, so the SQL string does not depend on
            ' the machine's culture.
            PARSQL += " and CONVERT(CHAR(10), FECHA_CREACION, 23) between convert(date,'" & CDate(deFechaInicio.EditValue).ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "')  and convert(date,CONVERT(CHAR(10),  '" & CDate(deFechaFin.EditValue).ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', 23)) "

            ' The editor value is a comma-separated list of checked values, so "A, B" becomes
            ' 'A','B' inside the IN clause.
            If cboMarca.EditValue <> "" Then
                PARSQL += " and CODIGO_MARCA in ( " & ListaLiterales(Convert.ToString(cboMarca.EditValue)) & ")"
            End If

            If cboSucursal.EditValue <> "" Then
                PARSQL += " and IDSUCURSAL in (" & ListaLiterales(Convert.ToString(cboSucursal.EditValue)) & ")"
            End If

            TB = BL.TraerDatosReporteMotorVentas(PARSQL)
        Catch ex As Exception
            msg_error = ex.Message
        End Try


    End Sub
    Public Sub Actualizar_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On error it exits before rebinding, so the grid keeps the previously loaded data.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        ' The detail button reads the focused row, so it is shown only when there are rows.
        If TB.Rows.Count > 0 Then

            btnVerDetalle.Visible = True
        Else
            btnVerDetalle.Visible = False
        End If

        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles hiloDatos.DoWork
        Actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        Actualizar()

    End Sub

    Private Sub MotorPromociones_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnVerDetalle_Click(sender As Object, e As EventArgs) Handles btnVerDetalle.Click
        Dim f As New MotorPromocionesReporteVentas2_Detalle()
        ' The detail form receives a ready-made SQL condition on the focused product's code.
        f.Codigo_producto = " and CODIGO_PRODUCTO=" & Literal(Convert.ToString(gvPrincipal.GetFocusedRowCellValue("CODIGO_PRODUCTO")))
        f.Nombre_Producto = gvPrincipal.GetFocusedRowCellValue("CODIGO_PRODUCTO") & " - " & gvPrincipal.GetFocusedRowCellValue("PRODUCTO")
        f.ShowDialog()
    End Sub

    Private Function Literal(ByVal valor As String) As String
        ' Wraps the value in single quotes and doubles any embedded quote, so a'b becomes 'a''b'.
        Return "'" & valor.Replace("'", "''") & "'"
    End Function

    Private Function ListaLiterales(ByVal valores As String) As String
        Dim partes As New List(Of String)
        ' Each comma-separated item is trimmed before it is quoted, and the quoted items are
        ' joined again with commas.
        For Each v As String In valores.Split(","c)
            partes.Add(Literal(v.Trim()))
        Next
        Return String.Join(",", partes)
    End Function
End Class
