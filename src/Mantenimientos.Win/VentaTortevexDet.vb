' Shows sales detail rows for one branch and date in a grid, and exports that grid to an Excel
' file. On load, inicio shows the progress item and starts BackgroundWorker1. Its DoWork handler
' runs verDetalleInicio off the UI thread, and RunWorkerCompleted runs verdetalleFin back on the
' UI thread. The two halves pass results through the TB and msg_error fields, so the worker never
' touches a control. Callers must set idsucursal, fecha and idmodulo before the form loads,
' because the query and the export path read them.
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.Configuration

Public Class VentaTortevexDet

    Dim TB As DataTable
    Dim msg_error As String
    Private init As Boolean = False
    Private ID As Integer
    Public Property fecha() As String
    Public Property idsucursal() As Integer
    Private _idmodulo As Integer
    Public Property idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    Sub New()
        fecha = 0
        idsucursal = 0

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Public Sub inicio()
        init = False

        ' Module 30 hides the export button, but Exportar stays public and has its own branch for
        ' module 30.
        If idmodulo = 30 Then
            blbExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If


        Try
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' Calling RunWorkerAsync while the worker is still busy throws, and the Catch below
            ' turns that into an alert.
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        ' Set as soon as the worker has started, before any data has arrived.
        init = True
    End Sub

    Public Sub salir()
        Close()
    End Sub


    Public Sub actualizar_fin()

    End Sub

    '----------------EVENTOS DE TODO
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

    End Sub
    '---------CERRAR
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    'Hilo para traer datos
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork


    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        inicio()

    End Sub

    Private Sub gcPrincipal_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        verDetalle()

    End Sub

    Sub verDetalle()

    End Sub

    Sub verDetalleInicio()
        'PRIMER METODO HILO
        '-------------------------------------------------------------------------------
        Try

            Dim RN As New RPTComercial_BL
            TB = RN.RptConcesionarioDet(idsucursal, fecha)
            ' Marks every fetched row as unchanged, so the grid starts with no pending edits.
            TB.AcceptChanges()

        Catch ex As Exception
            ' Only the message is kept; verdetalleFin reads it after the worker finishes.
            msg_error = ex.Message
        End Try

    End Sub

    Sub verdetalleFin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' In VB, a Nothing string compares equal to "", so an unset field counts as no error here.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing the message keeps it from showing again on the next load.
            msg_error = ""
        Else
            ' Binding happens here because this runs on the UI thread after the worker completes.
            gcDetalle.DataSource = TB
            gvDetalle.BestFitColumns()
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub

    Private Sub blbExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles blbExportar.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()
        Dim strReporte As String

        ' The file name is the setting plus a name, joined with no separator added, so the
        ' configured path must already end in one. And evaluates both conditions.
        If idmodulo = 30 And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            strReporte = "ListaVentasDetConcesionario_" + DateTime.Now.ToString("yyyyMMddHHmmss") + ".xls"

            gvDetalle.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") + strReporte)

            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", strReporte), "OK", My.Resources.ok)

        Else
            ' GetTempFileName creates an empty temp file. Appending the suffix gives a different
            ' path, and the export writes to that path.
            strReporte = My.Computer.FileSystem.GetTempFileName + "_ListaVentas.xls"

            gvDetalle.ExportToXls(strReporte)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the file with whatever program the system has associated with .xls.
            System.Diagnostics.Process.Start(strReporte)
        End If

    End Sub

End Class
