' Partial form class that routes toolbar, button and grid events to the form's own operations
' (new, edit, refresh, export, void, audit) and exposes three flag/ID properties. Loading runs in
' two stages through BackgroundWorker1: Actualizar_Inicio runs on the worker thread, and
' Actualizar_Fin runs when the worker completes. The closing handler checks whether that worker is
' still busy before letting the form close.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraPrinting

Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.Skins
Imports Utilitarios

Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports TelviZo.BusinessObject

Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared by every instance of the form; it starts as Nothing.
    ''' </summary>
    Private Shared ChildInstance As Tran_Orden_Compra = Nothing

    ''' <summary>
    ''' Reads and writes the _idimportacion field directly, with no validation.
    ''' </summary>
    Public Property idimportacion As Integer
        Get
            Return _idimportacion
        End Get
        Set(value As Integer)
            _idimportacion = value
        End Set
    End Property

    Public Property Mini As Boolean
        Get
            Return _mini
        End Get
        Set(value As Boolean)
            _mini = value
        End Set
    End Property

    Public Property Filtrar_usuario As Boolean
        Get
            Return _filtrar_usuario
        End Get
        Set(value As Boolean)
            _filtrar_usuario = value
        End Set
    End Property

    ''' <summary>
    ''' Asks only while the worker is running. Yes requests cancellation and lets the close go
    ''' ahead. No or Cancel sets e.Cancel, so the form stays open and the query keeps running.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs)
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If

        End If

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

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' A double-click on the grid does the same as the Editar toolbar button.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()

    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' seguridad() returning True means the action is denied. The user gets an alert and Anular
        ' is not called.
        If seguridad() Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.Resources.problema)
        Else
            Anular()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a background thread, so Actualizar_Inicio must not touch controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Raised after DoWork ends, including after a cancellation request, so Actualizar_Fin always
    ''' follows Actualizar_Inicio.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()

    End Sub

    ''' <summary>
    ''' The search button shares its refresh path with the toolbar's Actualizar button.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
End Class
