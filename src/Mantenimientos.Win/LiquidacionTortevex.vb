' Lists consignment settlements for a date range in a grid and opens the edit, audit and Excel
' export actions on them. Loading applies the user's access rights to the toolbar, colours the
' grid by status and starts the first query. Each query copies the chosen dates into fields, runs
' the business-layer call on BackgroundWorker1 and hands the resulting table or error text back to
' the UI thread in the completed handler. Toolbar buttons stay disabled while a query runs and are
' re-enabled when it finishes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports Notificaciones
Imports TelviZo.BusinessEntities.Definiciones

Public Class LiquidacionTortevex
#Region "Atributos"
    ''' <summary>
    ''' Holds the last table returned by the worker; it is only bound to the grid when the query
    ''' reported no error.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Copied from the date editors on the UI thread so the background query reads plain fields
    ''' instead of controls.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    ''' <summary>
    ''' Empty when the last query succeeded; otherwise the exception message that Actualizar_Fin
    ''' shows instead of binding the grid.
    ''' </summary>
    Dim Msje_Error As String
    Dim IdAlmacen As Integer
    Dim BESucursal As New Sucursal_BE

    Dim BLConsignaciones As New ConsignacionesTortevex_BL
#End Region

#Region "Eventos"
    ''' <summary>
    ''' Closing is allowed freely when no query runs; during a query, Yes requests cancellation and
    ''' lets the form close, while No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick
        Anular()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
#End Region

#Region "Metodos"
    Sub validaUsuario()
        Try
            'visibilidad por boton
            Me.btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_Consignaciones, eTipoAcceso.Nuevo), 0, 1)
            Me.btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_Consignaciones, eTipoAcceso.Editar), 0, 1)
            Me.btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_Consignaciones, eTipoAcceso.Borrar), 0, 1)
            Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_Consignaciones, eTipoAcceso.Imprimir), 0, 1)
            Me.btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_Consignaciones, eTipoAcceso.Auditar), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Inicio()
        Try
            validaUsuario()
            Me.Text = "Lista Consignaciones"
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now
            ' Each status colour comes from the first row whose codigo_estado matches; if a code
            ' has no row, the index throws, the catch shows the alert and the initial query is
            ' skipped.
            Dim estadoCerrado() As DataRow = TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(estadoCerrado(0).Item("id_color"))
            Dim Colorfacturado() As DataRow = TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Colorfacturado(0).Item("id_color"))
            Dim estadoPorAprobar() As DataRow = TB_Estados.Select("codigo_estado='23'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(estadoPorAprobar(0).Item("id_color"))

            ' Starts the first load for the month so far, for example from the 1st of the current
            ' month to now.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        ' Only one query may run at a time, because the worker's fields and the single
        ' BackgroundWorker are shared.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            ' Shows the progress item and locks the actions until Actualizar_Fin restores them, so
            ' no edit or new query starts against a table being replaced.
            BarEditItem1.Visibility = BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnEliminar.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

    Sub Actualizar_Inicio()
        ' Cleared first so an error from an earlier run is not reported again after a successful
        ' one.
        Msje_Error = ""
        Try

            ' Runs on the worker thread; any exception is kept as text for Actualizar_Fin, which
            ' runs after the worker finishes.
            TB = BLConsignaciones.traerConsignaciones(fechaIni, fechaFin)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Actualizar_Fin()
        ' Buttons are re-enabled in both the success and error cases.
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub

    Sub Exportar()
        Dim resultPath As String

        ' GetTempFileName creates a temp file and the suffix gives a separate name beside it, so
        ' each export writes a new .xls file.
        resultPath = My.Computer.FileSystem.GetTempFileName + "_Partes_Salida.xls"
        GridView1.ExportToXls(resultPath)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(resultPath)
    End Sub

    Sub Nuevo()
        Try
            Dim n As New LiquidacionTortevexEdit
            n.MdiParent = Me.MdiParent
            ' The edit form receives this list as its parent.
            n.Padre = Me
            n.Show()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Editar()
        ' Editing also depends on the access check, because a double-click on the grid reaches
        ' here even when the Edit button is hidden.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            ' Only rows with a positive settlement id open the editor; otherwise the user is told
            ' no record is selected.
            If GridView1.GetFocusedRowCellValue("idliqconripley") > 0 Then
                Dim n As New LiquidacionTortevexEdit
                n.Idliquidacion = GridView1.GetFocusedRowCellValue("idliqconripley")
                n.MdiParent = Me.MdiParent
                n.Padre = Me

                n.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If

    End Sub

    Sub Anular()

    End Sub

    Sub Auditoria()
        ' Unlike Editar, this does not check the button's visibility, and it reloads the list
        ' after the modal audit window closes.
        If GridView1.GetFocusedRowCellValue("idauditoria") > 0 Then
            Dim a As New Ver_Auditoria
            a.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            a.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region

End Class
