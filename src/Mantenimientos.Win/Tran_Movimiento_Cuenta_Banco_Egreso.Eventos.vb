' Routes this form's load, show and close events, its toolbar buttons and its grid double-click to
' the form's own routines. Refreshing and posting entries each run on their own BackgroundWorker:
' the Inicio routine runs in DoWork and the matching Fin routine runs when the worker completes.
Imports DevExpress.XtraEditors
Imports Utilitarios

Partial Public Class Tran_Movimiento_Cuenta_Banco_Egreso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only one worker is checked per close, and BackgroundWorker1 comes first. Yes calls
    ''' CancelAsync and lets the form close. No or Cancel sets e.Cancel to keep the form open.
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

    Private Sub Tran_Cheque_Recibo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The combo is set to 1 only when the account table has rows, before the refresh runs.
        If TB_Banco_Cuenta.Rows.Count > 0 Then
            cbBancoCuenta.EditValue = 1
        End If

        Actualizar()
    End Sub

    ''' <summary>
    ''' DoWork runs on a pool thread, so Actualizar_Inicio must not touch controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Actualizar_Fin runs after Actualizar_Inicio returns, on the thread that started the worker.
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
    ''' The Handles clause binds this to btnNuevo, whatever the method name says.
    ''' </summary>
    Private Sub btnVerDetalle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    ''' <summary>
    ''' The toolbar refresh and the btnBuscar button below both call Actualizar.
    ''' </summary>
    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    ''' <summary>
    ''' Bound to btnEliminar through Handles, so it calls Eliminar.
    ''' </summary>
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' A double-click on the grid does the same as btnEditar.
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
    ''' <summary>
    ''' Contabilizar_Inicio runs on a pool thread, while the close handler can ask to cancel it.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Contabilizar_Inicio()
    End Sub
    ''' <summary>
    ''' Contabilizar_Fin follows Contabilizar_Inicio, like the refresh pair.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Contabilizar_Fin()
    End Sub
    Private Sub btnCambiarPeriodo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarPeriodo.ItemClick
        Cambiar_Periodo()
    End Sub
End Class
