' Shows stock valued against a price list in a pivot grid, for the warehouse and price list picked
' in two combos. The query runs on a background worker. actualizar clears the grid, disables the
' buttons and shows the progress item, then starts the worker. DoWork calls hilo_inicio, which
' fills the shared table TB. RunWorkerCompleted calls hilo_fin to bind TB and restore the
' controls, then reports any error. Exportar writes the grid to an .xls file.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository


Public Class StockConListaPrecios
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Shared result table: the worker thread writes it in hilo_inicio, and the UI thread reads it
    ''' in hilo_fin only after the worker has completed.
    ''' </summary>
    Dim TB As New DataTable
    Public Property idmodulo As Integer

#Region "Eventos"
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub
  
    Public Sub actualizar()
        ' RunWorkerAsync throws InvalidOperationException while the worker is busy, so a second
        ' click during a query is ignored.
        If BackgroundWorker1.IsBusy Then Return
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnExportar.Enabled = False
        PivotGridControl1.DataSource = Nothing
        PivotGridControl1.Refresh()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. If the query throws, TB is emptied and the exception is
    ''' passed on to RunWorkerCompleted.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            TB = ConsultasStock_BL.stockConListaPrecios(CInt(cbAlmacen.EditValue), CInt(cbListaPrecios.EditValue))
        Catch ex As Exception
            TB = New DataTable
            Throw
        End Try

    End Sub
    Public Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        ' On a failed query TB is the empty table set in hilo_inicio, so the grid ends up blank
        ' instead of showing stale data.
        PivotGridControl1.DataSource = TB

        PivotGridControl1.BestFit()

    End Sub
    Private Sub btnActulizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()

    End Sub

   

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' If the user closed the form mid-query, the completion event can still arrive, and
        ' touching controls of a disposed form would fail.
        If Me.IsDisposed Then Return
        hilo_fin()
        ' hilo_fin runs before the error check so the buttons are re-enabled even when the query
        ' failed.
        If e.Error IsNot Nothing Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", e.Error.Message, My.Resources.problema)
        End If
    End Sub

#End Region

   
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()
        Dim nombreArchivo As String
        Dim strRutaTemporal As String = ""
        ' The timestamped name (a 14-digit yyyyMMddHHmmss stamp) is appended straight to ruta_xls,
        ' so the configured folder must end with a path separator.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            nombreArchivo = "AnalisisMovimientos_" + Date.Now().ToString("yyyyMMddHHmmss") + ".xls"
            PivotGridControl1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") + nombreArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nombreArchivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName creates an empty temp file. Appending the suffix gives a separate
            ' .xls path, which Process.Start then opens with the associated program.
            strRutaTemporal = My.Computer.FileSystem.GetTempFileName()
            nombreArchivo = strRutaTemporal + "_AnalisisMovimientos.xls"
            PivotGridControl1.ExportToXls(nombreArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(nombreArchivo)
        End If

    End Sub

    Private Sub XtraForm2_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If BackgroundWorker1.IsBusy Then
            ' Yes requests cancellation and lets the form close. No or Cancel sets e.Cancel and
            ' keeps the form open.
            If (MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes) Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

   
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub XtraForm2_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
        ' Selecting the first row of each list gives the query a value for both combos before the
        ' first search.
        cbAlmacen.ItemIndex = 0
        cbListaPrecios.Properties.DataSource = ListaPrecio_BL.Lista_CB()
        cbListaPrecios.ItemIndex = 0
    End Sub


  
End Class
