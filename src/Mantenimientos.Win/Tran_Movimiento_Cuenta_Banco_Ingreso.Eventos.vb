' Wires the form's toolbar buttons, grid and lifecycle events to routines of the same class, such
' as Inicio, Actualizar, Editar and Contabilizar. Two background workers carry the long tasks.
' BackgroundWorker1 runs the query through Actualizar_Inicio and finishes it with Actualizar_Fin,
' and BackgroundWorker2 does the same for accounting through Contabilizar_Inicio and
' Contabilizar_Fin. Load runs Inicio before Shown preselects a bank account and queries, and
' closing is held back while either worker is busy.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Partial Public Class Tran_Movimiento_Cuenta_Banco_Ingreso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Plain pass-through to _tipo_movimiento; setting it starts no refresh or query.
    ''' </summary>
    Public Property Tipo_movimiento As Integer
        Get
            Return _tipo_movimiento
        End Get
        Set(value As Integer)
            _tipo_movimiento = value
        End Set
    End Property

    ''' <summary>
    ''' BackgroundWorker1 is checked first and both of its branches return, so while it is busy the
    ''' user is never asked about BackgroundWorker2. Yes calls CancelAsync, which only sets
    ''' CancellationPending, and lets the close go ahead; No or Cancel sets e.Cancel and keeps the
    ''' form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
                Return
            End If
            e.Cancel = True
            Return
        End If


        If BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Contabilizacion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
                Return
            End If
            e.Cancel = True
            Return
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    ''' <summary>
    ''' Runs after Load, so Inicio has already run. The account combo is set to 1 only when
    ''' TB_Banco_Cuenta has rows, but Actualizar runs either way.
    ''' </summary>
    Private Sub Tran_Cheque_Recibo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If TB_Banco_Cuenta.Rows.Count > 0 Then
            cbBancoCuenta.EditValue = 1
        End If
        Actualizar()
    End Sub
    ''' <summary>
    ''' Executes on a thread-pool thread; the completed handler below is raised back on the UI
    ''' thread, where Actualizar_Fin can update controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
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
    ''' Handles btnNuevo despite its name; go by the Handles clause.
    ''' </summary>
    Private Sub btnVerDetalle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    ''' <summary>
    ''' The toolbar's btnActualizar and the btnBuscar button below run the same refresh.
    ''' </summary>
    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub btnContabilizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContabilizar.ItemClick
        Contabilizar()
    End Sub
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Contabilizar_Inicio()
    End Sub
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Contabilizar_Fin()
    End Sub
    Private Sub btnCambiarPeriodo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarPeriodo.ItemClick
        Cambiar_Periodo()
    End Sub
End Class
