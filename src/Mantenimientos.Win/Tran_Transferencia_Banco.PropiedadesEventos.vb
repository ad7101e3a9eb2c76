' Routes the transfer form's UI events to its operations: toolbar buttons, the Buscar and Salir
' buttons, a grid double-click and the form's load and closing events. Two background workers
' split long tasks into a worker-thread step and a completion step. BackgroundWorker1 runs
' Actualizar_Inicio and then Actualizar_Fin, and BackgroundWorker2 runs Contabilizar_Inicio and
' then Contabilizar_Fin. The closing handler checks both workers so the form is not closed
' unprompted while either one runs.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win.Rep_Modelos
Imports Utilitarios
Imports System.ComponentModel
Imports Newtonsoft.Json
Partial Public Class Tran_Transferencia_Banco
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Plain wrapper over _transferencia_cheques, with no validation or change notification.
    ''' </summary>
    Public Property Transferencia_cheques() As Boolean
        Get
            Return _transferencia_cheques
        End Get
        Set(ByVal value As Boolean)
            _transferencia_cheques = value
        End Set
    End Property

    ''' <summary>
    ''' Yes requests cancellation and lets the form close, while No or Cancel keep it open.
    ''' BackgroundWorker1 is checked first, so if both workers are busy only the query prompt
    ''' appears. CancelAsync only sets CancellationPending, so the worker may still be running after
    ''' the form closes.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Contabilizacion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so Actualizar_Inicio runs off the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Actualizar_Fin runs whether the work succeeded, failed or was cancelled, because e is never
    ''' inspected.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Actualizar_Fin()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Bound to btnNuevo despite the method's name.
    ''' </summary>
    Private Sub btnVerDetalle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    ''' <summary>
    ''' The toolbar Actualizar item and the btnBuscar button both trigger the same refresh.
    ''' </summary>
    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    ''' <summary>
    ''' Bound to btnEliminar despite the method's name.
    ''' </summary>
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid opens the same edit path as the toolbar Editar item.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnContabilizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContabilizar.ItemClick
        Contabilizar()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Contabilizar_Inicio()
    End Sub

    ''' <summary>
    ''' As with the first worker, the completion step runs without checking e.Error or e.Cancelled.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Contabilizar_Fin()
    End Sub

    Private Sub btnCambiarPeriodo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarPeriodo.ItemClick
        Cambiar_Periodo()
    End Sub

End Class
