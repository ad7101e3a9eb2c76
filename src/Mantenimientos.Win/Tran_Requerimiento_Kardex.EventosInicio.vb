' Event handlers and startup logic for a form that lists requirement records on two tabbed grids,
' one per tab. On load, Inicio sets the default date range and row colours and applies per-user
' button visibility before the first Actualizar. Toolbar buttons and grid double-clicks route to
' shared routines such as Nuevo, Editar, Anular and Exportar. Loading is split across
' BackgroundWorker1: Actualizar_Inicio runs on the worker, and Actualizar_Fin runs on completion,
' so closing the form has to account for a query still in flight.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports System.Configuration

Partial Public Class Tran_Requerimiento_Kardex
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only intervenes while a query is running. Yes requests cancellation and lets the close
    ''' proceed. No or Cancel sets e.Cancel so the form stays open. When the worker is idle, the
    ''' close is never blocked.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' The toolbar and the plain button both end in Close, so both pass through the FormClosing
    ''' check above.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Both grids open Editar on double-click, whichever tab is active, so Editar must work out the
    ''' row from the current context.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Aprobar()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, so Actualizar_Inicio must not touch controls directly. Results
    ''' are presumably handed over to Actualizar_Fin.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The form can close while the worker is still running, after the user answers Yes above.
        ' This guard stops Actualizar_Fin from touching disposed controls.
        If Me.IsDisposed Then Return
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Sub Valida_Usuario()
        Try
            ' Each button gets 0 when the user's access check passes and 1 otherwise. These match
            ' the DevExpress BarItemVisibility values Always and Never. Approval is gated on the
            ' Costeo access type, not a dedicated approve type.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Requerimiento_Almacen_Kardex, Definiciones.eTipoAcceso.Nuevo) = True, 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Requerimiento_Almacen_Kardex, Definiciones.eTipoAcceso.Modificar) = True, 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Requerimiento_Almacen_Kardex, Definiciones.eTipoAcceso.Eliminar) = True, 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Requerimiento_Almacen_Kardex, Definiciones.eTipoAcceso.Exportar) = True, 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Requerimiento_Almacen_Kardex, Definiciones.eTipoAcceso.Auditoria) = True, 0, 1)
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Requerimiento_Almacen_Kardex, Definiciones.eTipoAcceso.Costeo) = True, 0, 1)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Exportar()
        ' Exports only the grid on the selected tab. Any other tab does nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' GetTempFileName creates an empty temp file and returns its path. Appending the
            ' suffix yields a new name beside it, for example
            ' "tmp1A.tmp_Requerimientos_Pendientes.xls", and that is the file that gets written.
            Dim TempName As String = My.Computer.FileSystem.GetTempFileName() + "_Requerimientos_Pendientes.xls"
            GridView1.ExportToXls(TempName)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the file with whatever program the system associates with .xls.
            System.Diagnostics.Process.Start(TempName)
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Dim TempName As String = My.Computer.FileSystem.GetTempFileName() + "_Requerimientos_Historicos.xls"
            GridView2.ExportToXls(TempName)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(TempName)
        End If
    End Sub

    Sub Inicio()
        Try

            ' Always the first day of the current month. For example, on the 17th the range starts
            ' on the 1st.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            ' Picks the later of the local clock and the date returned by Obtener_Fecha. When the
            ' local clock is later, the value keeps its time part; otherwise only the date is
            ' used.
            deFechaFin.EditValue = IIf(Requerimiento_Kardex_BL.Obtener_Fecha.Date < Now.Date, Now, Requerimiento_Kardex_BL.Obtener_Fecha().Date)
            ' Format conditions 0 to 5 on both grids take their colours from status codes 09, 25,
            ' 10, 26, 05 and 06, in that order. Reordering either the conditions or these lookups
            ' mismatches the colours.
            Dim drEstado_hallazgo As DataRow() = General.TB_Estados.Select("codigo_estado='09'")
            ' id_color is read as a packed ARGB integer. If a status code has no row, indexing (0)
            ' throws, the catch shows an alert, and Valida_Usuario and Actualizar are skipped.
            GridView1.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo(0).Item("id_color"))
            GridView2.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo(0).Item("id_color"))
            Dim drEstado_hallazgo1 As DataRow() = General.TB_Estados.Select("codigo_estado='25'")
            GridView1.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo1(0).Item("id_color"))
            GridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo1(0).Item("id_color"))
            Dim drEstado_hallazgo2 As DataRow() = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo2(0).Item("id_color"))
            GridView2.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo2(0).Item("id_color"))

            Dim drEstado_hallazgo21 As DataRow() = General.TB_Estados.Select("codigo_estado='26'")
            GridView1.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo21(0).Item("id_color"))
            GridView2.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo21(0).Item("id_color"))
            Dim drEstado_hallazgo22 As DataRow() = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(4).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo22(0).Item("id_color"))
            GridView2.FormatConditions(4).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo22(0).Item("id_color"))
            Dim drEstado_hallazgo23 As DataRow() = General.TB_Estados.Select("codigo_estado='06'")
            GridView1.FormatConditions(5).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo23(0).Item("id_color"))
            GridView2.FormatConditions(5).Appearance.BackColor = System.Drawing.Color.FromArgb(drEstado_hallazgo23(0).Item("id_color"))

            ' Only the exact value "S" shows the project columns on both grids. A missing key or
            ' any other value hides them.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto_P.Visible = True
                colProyecto_H.Visible = True
            Else
                colProyecto_P.Visible = False
                colProyecto_H.Visible = False
            End If
            ' Button visibility is set before the first load, so restricted actions are hidden
            ' while data arrives.
            Valida_Usuario()
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim edit As New Tran_Requerimiento_Kardex_Edit
        ' An Id_Registro of 0 is what the edit form receives from the "new" path here, as opposed
        ' to Editar.
        edit.Id_Registro = 0
        ' Opened as a sibling MDI child and not modally, so this list is not refreshed when the
        ' edit form closes.
        edit.MdiParent = Me.MdiParent

        edit.Show()
    End Sub

End Class
