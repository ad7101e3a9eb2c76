' Purchase-order list form: the properties here keep the mini-window flag, the selected supplier
' and a user-filter flag, and each toolbar or button handler passes its action to a class method
' such as Nuevo, Editar, Actualizar, Anular or aprobar. Closing sets Tag to "0" for a plain exit
' or "1" for a double-clicked row, so whoever opened the form can read Tag afterwards to tell
' which happened. Refreshing runs in two steps through BackgroundWorker1: Actualizar_Inicio in
' DoWork, then Actualizar_Fin once the worker completes.
Imports Mantenimientos.Win.Win_Utilitarios
Imports Mantenimientos.BusinessLogic
Imports Mantenimientos.BusinessEntities
Imports Mantenimientos.Win.Reportes
Imports DevExpress.XtraReports.UI
Imports Utilitarios
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports System.Math
Imports DevExpress.XtraEditors

Partial Public Class Tran_Orden_Compra_List
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One reference shared by every instance of this form, starting as Nothing.
    ''' </summary>
    Private Shared ChildInstance As Tran_Orden_Compra_List = Nothing

    ''' <summary>
    ''' Indica si es la ventana de OCs mini
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Mini() As Boolean
        Get
            Return _mini
        End Get
        Set(ByVal value As Boolean)
            _mini = value
        End Set
    End Property

    ''' <summary>
    ''' selecciona a un proveedor
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IdProveedor() As Integer
        Get
            Return _idProveedor
        End Get
        Set(ByVal value As Integer)
            _idProveedor = value
        End Set
    End Property

    Public Property Filtrar_usuario() As Boolean
        Get
            Return _filtrar_usuario
        End Get
        Set(ByVal value As Boolean)
            _filtrar_usuario = value
        End Set
    End Property

    ''' <summary>
    ''' Hilo cancelar.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' The user is only asked when a background query is running; otherwise closing goes ahead
        ' untouched.
        If BackgroundWorker1.IsBusy Then
            ' Only Yes asks the worker to stop and lets the form close; No and Cancel both set
            ' e.Cancel, which keeps the form open. CancelAsync only raises a request flag and does
            ' not stop the worker by itself.
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Salir Formulario
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' "0" marks a close without choosing an order, unlike the "1" set by a double-click on the
        ' grid.
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Salir Formulario
    ''' </summary>
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        ' Same plain-exit marker as the toolbar Exit button.
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Habilita el formulario para ingresar una nueva Order de Compra
    ''' </summary>
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    ''' <summary>
    ''' Edita la Orden de Compra seleccionada
    ''' </summary>
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' Actualiza la informacion del formulario
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    ''' <summary>
    ''' Exporta la informarcion de la grilla
    ''' </summary>
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        ' "1" tells the caller that a row was chosen before the form closed.
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' A True result from seguridad() means the current user may not void the order, so the
        ' alert is shown and Anular is skipped.
        If seguridad() Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.Resources.problema)
            Exit Sub
        End If

        Anular()
    End Sub

    ''' <summary>
    ''' Realiza la actualizara Segundo plano
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' DoWork runs on a thread-pool thread, so this refresh step runs off the UI thread.
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' RunWorkerCompleted is raised after DoWork ends, whether it finished, was cancelled or
        ' threw an exception.
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As System.EventArgs) Handles btnBuscar.Click
        ' The search button starts the same refresh as the toolbar Refresh item.
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnAprobar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        ' Any open MDI child tagged "OC_" plus the focused row's idorden is closed first; for
        ' example, idorden 25 closes a window tagged "OC_25". This needs the form to be an MDI
        ' child, because MdiParent must not be Nothing.
        For Each Child As Form In Me.MdiParent.MdiChildren
            If Child.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden") Then Child.Close()
        Next

        ' Approval runs only after those windows for the order have been closed.
        aprobar()
    End Sub

End Class
