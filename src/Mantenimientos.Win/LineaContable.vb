' Shows accounting lines in a DevExpress grid, with toolbar actions to create, edit, void, export
' and audit them. Loading goes through a background worker: actualizar locks the toolbar and shows
' progress, DoWork fetches the list into TB or stores the error text in msg_error, and
' RunWorkerCompleted unlocks the toolbar and either reports the error or binds TB. Clicking the
' grid or changing the year reloads the plan accounts and the focused line's accounts for that
' year, but only once inicio has set init.
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic


Public Class LineaContable
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each button asks UsuarioBL for the matching access type on this program; IIf yields 0 or 1,
    ''' which is assigned as a BarItemVisibility value (0 shows the item, 1 hides it). An exception
    ''' stops the remaining checks and raises an alert.
    ''' </summary>
    Public Sub validaUsuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.EM_LINEA_CONTABLE, eTipoAcceso.Agregar), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.EM_LINEA_CONTABLE, eTipoAcceso.Editar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.EM_LINEA_CONTABLE, eTipoAcceso.Exportar_datos), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.EM_LINEA_CONTABLE, eTipoAcceso.Auditoria), 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.EM_LINEA_CONTABLE, eTipoAcceso.Anular), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' TB is filled on the worker thread and bound to the main grid only after the worker
    ''' completes; TBDet holds the accounts of the focused line.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Written on the worker thread when loading fails, then read and cleared on the UI thread.
    ''' Nothing and "" both count as success, because VB string comparison treats Nothing as equal
    ''' to "".
    ''' </summary>
    Dim msg_error As String
    Dim BLLineaContable As New LineaContable_BL
    Dim tipo_producto As Integer

    ''' <summary>
    ''' Stays False while inicio runs, so setting txtAnio (which raises EditValueChanged) does not
    ''' trigger traerCuentas before the form is ready.
    ''' </summary>
    Dim init As Boolean

    ''' <summary>
    ''' init becomes True as soon as the worker starts, not when the list has loaded.
    ''' </summary>
    Public Sub inicio()
        init = False
        txtAnio.EditValue = Now.Year
        cboPlanContable.DataSource = Plan_Contable_BL.traerCuentas(txtAnio.EditValue)
        actualizar()
        init = True
    End Sub
    Public Sub nuevo()
        Dim f As New LineaContableEdit

        f.ShowDialog()

        ' The list reloads only when the dialog leaves its Tag set to "1".
        If f.Tag = "1" Then actualizar()
    End Sub
    Public Sub editar()
        ' With late binding, a focused value of Nothing, 0 or "" compares equal to Nothing, so any
        ' of these is treated as no row selected.
        If (gvPrincipal.GetFocusedRowCellValue("tipo_producto") <> Nothing) Then
            Dim f As New LineaContableEdit
            f.Id = gvPrincipal.GetFocusedRowCellValue("tipo_producto")
            f.ShowDialog()

            If f.Tag = "1" Then actualizar()
        End If
    End Sub
    Public Sub anular()
        ' Acts only when the row has a status and that status is not "05".
        If (gvPrincipal.GetFocusedRowCellValue("codigo_estado") IsNot Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05") Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar al Linea Contable " & gvPrincipal.GetFocusedRowCellValue("descripcion") & "?"
            f.ShowDialog()
            If f.Respuesta Then
                ' Voiding uses the row's audit type and audit id rather than tipo_producto; the
                ' list reloads only when the call returns True.
                If BLLineaContable.anular(gvPrincipal.GetFocusedRowCellValue("tipo_auditoria"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se Anulo el registro selecionado.", "", My.Resources.ok)
                    actualizar()
                End If
            End If
        End If

    End Sub
    Public Sub eliminar()
        If (gvPrincipal.GetFocusedRowCellValue("tipo_producto") <> Nothing) Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar la Linea " & gvPrincipal.GetFocusedRowCellValue("descripcion") & "?"
            f.ShowDialog()
            If f.Respuesta Then
                ' Deletes by tipo_producto; the grid is refreshed only when the business layer
                ' reports success.
                If BLLineaContable.eliminar(gvPrincipal.GetFocusedRowCellValue("tipo_producto")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro selecionado.", "", My.Resources.ok)
                    actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName creates an empty temp file, and appending "_datos.xls" gives a distinct
        ' file beside it. Process.Start then opens that file with the program associated with
        ' .xls.
        Dim Nombre As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(Nombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(Nombre)
    End Sub
    Public Sub auditoria()
        If (gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing) Then
            Dim f As New Ver_Auditoria
            f.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            f.ShowDialog()
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Disabling the buttons that call this method prevents a second RunWorkerAsync while the
    ''' worker is busy, which would throw.
    ''' </summary>
    Public Sub actualizar()
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and touches no controls. Nothing is passed for both filters, so
    ''' the whole list is fetched.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BLLineaContable.traerLineasContables(Nothing, Nothing)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it is safe to touch controls here.
    ''' </summary>
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = BarItemVisibility.Never

        ' On error the grid keeps its previous data, and msg_error is reset so the next load
        ' starts clean.
        If (msg_error <> "") Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub


    Private Sub txtAnio_EditValueChanged(sender As Object, e As System.EventArgs) Handles txtAnio.EditValueChanged
        traerCuentas()
    End Sub

    ''' <summary>
    ''' Does nothing until init is set and a row is focused. It reloads the plan-account lookup for
    ''' the chosen year, then that line's account detail for the same year.
    ''' </summary>
    Public Sub traerCuentas()
        If init Then
            If (gvPrincipal.GetFocusedRowCellValue("tipo_producto") <> Nothing) Then
                cboPlanContable.DataSource = Plan_Contable_BL.traerCuentas(txtAnio.EditValue)
                TBDet = BLLineaContable.traerDetalleCuentasPorID(gvPrincipal.GetFocusedRowCellValue("tipo_producto"), txtAnio.EditValue)
                gcCuentas.DataSource = TBDet

                gvCuentas.BestFitColumns()


            End If

        End If
    End Sub

    ''' <summary>
    ''' A click anywhere on the grid, not only on a row change, reloads the focused line's accounts.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As System.EventArgs) Handles gcPrincipal.Click
        traerCuentas()
    End Sub
End Class
