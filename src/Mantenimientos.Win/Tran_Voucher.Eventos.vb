' Event handlers for the voucher form. The toolbar buttons and a double-click on the grid call the
' form's action methods. Load calls Inicio. A BackgroundWorker runs Actualizar_Inicio off the UI
' thread, then Actualizar_Fin once it completes. Closing the form while that worker is busy first
' asks whether to cancel the query.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns

Imports Reportes.Win

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.BLFunciones
Imports System.ComponentModel

Partial Public Class Tran_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

#Region " ATRIBUTOS "


#End Region


#Region " PROPIEDADES "

#End Region

#Region " CONSTRUCTOR "
#End Region


#Region " METODOS "


#End Region

#Region " METODOS ABSTRACTOS "
#End Region

#Region " EVENTOS "
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only while the worker is running; an idle form closes without asking.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' Answering Yes lets the close go ahead. CancelAsync only raises the worker's
                ' CancellationPending flag, so the background work keeps running until it checks
                ' that flag.
                BackgroundWorker1.CancelAsync()
            Else
                ' No and Cancel both keep the form open, and the query keeps running.
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#Region " BOTONES PRINCIPALES "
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

    ''' <summary>
    ''' A double-click on the grid takes the same path as the Editar button.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

#End Region


#Region " LISTA "
#End Region

#Region " PAGINA ANULAR "
#End Region

    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

#End Region

#Region " METODO PRIVADOS "


#End Region


#Region " BACKGROUD WORKER "
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' DoWork runs on a thread-pool thread, while RunWorkerCompleted is raised back on the UI
        ' thread.
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The form may already be closed after a Yes to cancel, so Actualizar_Fin is skipped
        ' rather than run against disposed controls.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub

#End Region

End Class
