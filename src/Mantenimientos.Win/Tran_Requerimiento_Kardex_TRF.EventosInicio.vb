' Lists requirement records in two grids, one on a pending tab and one on a historical tab, and
' routes the toolbar buttons, the search button and grid double-clicks to the class's action
' methods. On load, Inicio sets a default date range, colours the grids' format conditions from
' the shared status table, shows or hides the project columns from configuration, applies the
' user's permissions and then refreshes. The refresh runs on BackgroundWorker1: DoWork calls
' Actualizar_Inicio and completion calls Actualizar_Fin. Closing the form while that worker is
' busy asks the user first.
Imports Utilitarios
Imports Reportes.Win
Imports System.Configuration
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Partial Public Class Tran_Requerimiento_Kardex_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handed unchanged to the edit form opened by Nuevo.
    ''' </summary>
    Public Property IdModulo As Integer

    ''' <summary>
    ''' While a query runs, Yes requests cancellation and lets the form close, and No or Cancel keep
    ''' it open. Because the form can close before the worker finishes, the completion handler
    ''' checks IsDisposed.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                ' Cancel the form closing.
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Both grids lead to the same Editar call.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub


    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Aprobar()
    End Sub


    ''' <summary>
    ''' DoWork runs off the UI thread, so Actualizar_Inicio executes in the background.
    ''' RunWorkerCompleted is raised back on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Me.IsDisposed Then Return
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    ''' <summary>
    ''' Every check uses the same program key. IIf returns 0 (BarItemVisibility.Always) when access
    ''' is granted and 1 (Never) when it is not. If a check throws, the later buttons keep their
    ''' current visibility and an alert is shown instead.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PAGOS_EVDETEC, eTipoAcceso.Nuevo), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PAGOS_EVDETEC, eTipoAcceso.Editar), 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PAGOS_EVDETEC, eTipoAcceso.Eliminar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PAGOS_EVDETEC, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PAGOS_EVDETEC, eTipoAcceso.VerDetallesLog), 0, 1)
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PAGOS_EVDETEC, eTipoAcceso.Aprobar), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The grid exported is the one on the selected tab, and nothing happens for any other tab.
    ''' GetTempFileName creates an empty temp file, and the suffix yields a second path beside it.
    ''' Process.Start then opens the workbook with its associated program.
    ''' </summary>
    Public Sub Exportar()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Dim Hoja_Trabajo As String = My.Computer.FileSystem.GetTempFileName & "_Requerimientos_Pendientes.xls"
            GridView1.ExportToXls(Hoja_Trabajo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", _
                               "OK", _
                               My.Resources.ok)
            System.Diagnostics.Process.Start(Hoja_Trabajo)
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Dim Hoja_Trabajo As String = My.Computer.FileSystem.GetTempFileName & "_Requerimientos_Historicos.xls"
            GridView2.ExportToXls(Hoja_Trabajo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", _
                               "OK", _
                               My.Resources.ok)
            System.Diagnostics.Process.Start(Hoja_Trabajo)
        End If
    End Sub

    ''' <summary>
    ''' Any exception here, such as a missing status row, jumps to the alert and skips both the
    ''' permission check and the first refresh.
    ''' </summary>
    Public Sub Inicio()
        Dim Drows_Cerrada() As DataRow
        Dim Drows_Aprobado() As DataRow
        Dim Drows_Atendido() As DataRow
        Dim Drows_Creado() As DataRow
        Dim Drows_Pagado() As DataRow
        Try
            ' The range defaults to the first day of the current month.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            ' The end date is the later of today and the date from Obtener_Fecha. If that date is
            ' yesterday, the end becomes Now, including the time. If it is tomorrow, the end is
            ' tomorrow's date at midnight.
            deFechaFin.EditValue = IIf(Requerimiento_Kardex_BL.Obtener_Fecha.Date.CompareTo(Now.Date) < 0, Now, Requerimiento_Kardex_BL.Obtener_Fecha.Date)
            ' Each status code is looked up in TB_Estados, and its first row's id_color is used as
            ' an ARGB value for the format condition at the same index in both grids. Indexes 0 to
            ' 5 map to codes 09, 25, 10, 26, 05 and 06 in that order. The designer's conditions
            ' must therefore exist in that order. A code with no row makes index 0 fail.
            Drows_Cerrada = General.TB_Estados.Select("codigo_estado='09'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(Drows_Cerrada(0).Item("id_color"))
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(Drows_Cerrada(0).Item("id_color"))

            Drows_Aprobado = General.TB_Estados.Select("codigo_estado='25'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Drows_Aprobado(0).Item("id_color"))
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Drows_Aprobado(0).Item("id_color"))

            Drows_Atendido = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(Drows_Atendido(0).Item("id_color"))
            GridView2.FormatConditions(2).Appearance.BackColor = Color.FromArgb(Drows_Atendido(0).Item("id_color"))

            Drows_Creado = General.TB_Estados.Select("codigo_estado='26'")
            GridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(Drows_Creado(0).Item("id_color"))
            GridView2.FormatConditions(3).Appearance.BackColor = Color.FromArgb(Drows_Creado(0).Item("id_color"))

            Drows_Pagado = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(4).Appearance.BackColor = Color.FromArgb(Drows_Pagado(0).Item("id_color"))
            GridView2.FormatConditions(4).Appearance.BackColor = Color.FromArgb(Drows_Pagado(0).Item("id_color"))

            Dim drow_pagado2() As DataRow
            drow_pagado2 = General.TB_Estados.Select("codigo_estado='06'")
            GridView1.FormatConditions(5).Appearance.BackColor = Color.FromArgb(drow_pagado2(0).Item("id_color"))
            GridView2.FormatConditions(5).Appearance.BackColor = Color.FromArgb(drow_pagado2(0).Item("id_color"))

            ' The columns are shown only when the setting is exactly "S". A missing key compares
            ' as not equal, so the columns are hidden.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto_P.Visible = True
                colProyecto_H.Visible = True
            Else
                colProyecto_P.Visible = False
                colProyecto_H.Visible = False
            End If

            ' Permissions are applied before the first refresh, so buttons are already set when
            ' data arrives.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit form with Id_Registro 0 as a sibling child of the same MDI parent. Show is
    ''' non-modal, so this list is not refreshed when the edit form closes.
    ''' </summary>
    Public Sub Nuevo()
        Dim fTran_Requerimiento_Edit As New Tran_Requerimiento_Kardex_Edit_TRF
        fTran_Requerimiento_Edit.Id_Registro = 0
        fTran_Requerimiento_Edit.IdModulo = IdModulo
        fTran_Requerimiento_Edit.MdiParent = MdiParent
        fTran_Requerimiento_Edit.Show()
    End Sub


End Class
