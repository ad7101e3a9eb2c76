' A form that loads a ranking table from Varios_BL.rankingTablas, limited by the top count in
' txtTop, on BackgroundWorker1 and shows it in gcProveedor. Actualizar shows the progress item and
' disables the buttons, DoWork calls Actualizar_Incio to fill TB or Msje_Error, and
' RunWorkerCompleted calls Actualizar_Fin to restore the UI and either alert or bind and call
' dibujar. The detail methods follow the same setup, fetch and finish split, using idpersona and
' Compra_Orden_BL. The grid can also be exported to a temporary xls file, and the chart can be
' print-previewed.
Option Strict On
Option Explicit On

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Public Class RankingTablas
    Dim fechaIni As Date
    Dim fechaFin As Date

    ''' <summary>
    ''' Carries exception text from the worker thread to the completion handler. An empty string
    ''' means success, so each fetch resets it first.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Written on the worker thread and bound to the grid only after completion, on the UI thread.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Det As New DataTable
    ''' <summary>
    ''' Set from the focused grid row in Actualizar_Detallado and read by
    ''' Actualizar_Detallado_Inicio to build its filter.
    ''' </summary>
    Dim idpersona As Integer
    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub
    Public Sub Actualizar()
        ' Val gives 0 for blank or non-numeric text, so "" or "abc" skips the load, while "10"
        ' fetches the top 10.
        If Val(txtTop.EditValue) = 0 Then Exit Sub
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' The grid stays empty until Actualizar_Fin binds the new table, and on error it stays
        ' empty.
        gcProveedor.DataSource = Nothing
        ' Disabling both triggers prevents a second RunWorkerAsync while the worker is busy, which
        ' would throw InvalidOperationException.
        Me.btnBuscar.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub Actualizar_Incio()
        Msje_Error = ""
        Try
            ' Exceptions are stored, not shown, because the alert must be raised on the UI thread
            ' in Actualizar_Fin.
            TB = Varios_BL.rankingTablas(CInt(Me.txtTop.EditValue))
        Catch ex As Exception
            Msje_Error = ex.Message
            Exit Sub
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        gcProveedor.DataSource = TB
        gvProveedor.BestFitColumns()

        dibujar()
    End Sub
    Public Sub Actualizar_Detallado()
        Me.idpersona = CInt(Me.gvProveedor.GetFocusedRowCellValue("idpersona"))
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        gcProveedor.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.btnBuscar.Enabled = False
    End Sub
    Public Sub Actualizar_Detallado_Inicio()
        Msje_Error = ""
        Try
            ' For idpersona 42 this gives "a.idpersona=42 and a.codigo_estado<>'05' ", excluding
            ' orders whose state is '05'.
            Dim where As String = "a.idpersona=" & Me.idpersona & " and a.codigo_estado<>'05' "
            TB_Det = Compra_Orden_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, where)
        Catch ex As Exception
            Msje_Error = ex.Message
            Exit Sub
        End Try
    End Sub
    Public Sub Actualizar_Detallado_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' Re-enables the grid that Actualizar_Detallado disabled. This happens before the error
        ' check, so the UI recovers on failure too.
        gcProveedor.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        gvProveedor.BestFitColumns()
        gvProveedor.Focus()
    End Sub
    Public Sub Auditoria(ByVal ID As Integer)
    End Sub
    Private Sub RankingProveedor_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub
    Public Sub inicio()
        Valida_Usuario()
        Actualizar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Incio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub XtraTabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.Click
        ' The chart print button is visible only on the second tab page.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Me.btnImprimirGrafico.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Me.btnImprimirGrafico.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
    End Sub
    Public Sub imprimirGrafico()

        Me.PrintableComponentLink1.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)
    End Sub
    Private Sub btnImprimirGrafico_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimirGrafico.ItemClick
        imprimirGrafico()
    End Sub
    Private Sub btnExpotar2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpotar2.ItemClick
        Exportar()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file, and the appended suffix yields a separate
        ' new path such as "...tmp1A.tmp_Tablas.xls".
        Dim strNombreArchivo As String = My.Computer.FileSystem.GetTempFileName() & "_Tablas.xls"
        Me.gvProveedor.ExportToXls(strNombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the application associated with .xls.
        Process.Start(strNombreArchivo)
    End Sub
End Class
