' Shows the detail lines of one order, chosen by idpedido, and lets the user enter how much of
' each line to serve now. Loading the form starts BackgroundWorker1. Its DoWork handler fetches
' the rows through Pedidos_BL and computes the pending quantity off the UI thread. Its completion
' handler then hides the progress item and either binds the table to the grid or reports the error
' kept in msg_error. Each later cell edit is checked against the ordered quantity.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports Utilitario

Public Class GuiasMasivaDet
    Private TB As New DataTable
    ''' <summary>
    ''' Holds the order detail rows plus the computed atender_ahora column. It is filled on the
    ''' worker thread and bound to gcDetalle only after the worker completes.
    ''' </summary>
    Private TBDet As New DataTable
    Private TBMotivos As New DataTable
    Private Tabla_FPV As New DataTable
    Private TB_Serie As New DataTable
    Private TBFormaPago As New DataTable
    Private TBSeries As New DataTable
    Private TBDocumento As New DataTable 'para percepcion
    Private TBPercepciones As New DataTable
    Private TBListaPrecios As New DataTable

    Private total, subtotal, impuesto, total_descuento, descuento_global, total_inafecto, descuento_importe As Decimal
    ''' <summary>
    ''' Carries an error message from the worker thread to verdetalleFin, since DoWork cannot show
    ''' alerts. verdetalleFin clears it after reporting, so a later load starts clean.
    ''' </summary>
    Private msg_error As String
    Private IGV As Decimal
    Private numero_actual As Decimal
    Private BECanalCliente As Persona_BE.ClienteCanalVenta

    Private BL As New Pedidos_BL

    Private init As Boolean = False
    Private BE_Kardex As New Kardex_BE
    Private BE As New Documento_Transaccion_BE
    Private BE_Vou As New Voucher_BE

    'PERCEPCION
    Private base_percepcion As Decimal 'base percepcion
    Private BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
    Private ID As Integer

    ''' <summary>
    ''' Must be set before the form loads, because Load starts the detail query with this value.
    ''' </summary>
    Public Property idpedido As Integer = 0
    Dim flag_agente_percepcion As Boolean

    Dim idmovimiento As Integer

    Public Sub inicio()
        init = False
        Try
            beProgreso.Visibility = BarItemVisibility.Always
            ' RunWorkerAsync throws if the worker is still busy, which lands in the catch below.
            ' init becomes True as soon as the work is queued, not when the rows arrive.
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        init = True
    End Sub

#Region "Metodos"

    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar_fin()

    End Sub
#End Region

#Region "Botones Opciones"
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#End Region
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork

    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub traerMovimientos()

    End Sub
    Private Sub gcPrincipal_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        verDetalle()
    End Sub

    Public Sub verDetalle()
    End Sub
    Public Sub verDetalleInicio()
        Try
            TBDet = BL.traerDetallePorId(Me.idpedido)

            TBDet.Columns.Add("atender_ahora", GetType(Decimal))
            For Each Fila As DataRow In TBDet.Rows
                ' Each row starts out proposing what is still pending: ordered minus already
                ' served minus sent to warehouse.
                Fila("atender_ahora") = CDec(Fila("cantidad")) - CDec(Fila("cantidad_atendida")) - CDec(Fila("atendido_almacen"))
            Next

            ' Marks the computed column values as original, so the table reports no pending
            ' modifications until the user edits a cell.
            TBDet.AcceptChanges()

        Catch ex As Exception
            ' This runs on the worker thread, so the error is only recorded here and shown later
            ' on the UI thread.
            msg_error = ex.Message

        End Try
    End Sub
    Public Sub verdetalleFin()
        beProgreso.Visibility = BarItemVisibility.Never
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Binding happens here on the UI thread, after DoWork has finished filling TBDet.
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork1(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub

    ''' <summary>
    ''' Fires after an edit to any cell and re-reads all four quantities from the focused row.
    ''' </summary>
    Private Sub gvDetalle_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        Dim AtenderAhora As Decimal = gvDetalle.GetFocusedRowCellValue("atender_ahora")
        Dim cantidadatendida As Decimal = gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
        Dim almacen As Decimal = gvDetalle.GetFocusedRowCellValue("atendido_almacen")
        Dim Pedido As Decimal = gvDetalle.GetFocusedRowCellValue("cantidad")

        ' For example, ordered 10, already served 3 and sent to warehouse 2 leaves 5 proposed.
        ' Entering 6 gives 6+3+2=11, which is more than 10, so the cell is reset to 0 and the user
        ' is warned. Entering exactly 5 passes.
        If Pedido < AtenderAhora + cantidadatendida + almacen Then
            ' SetFocusedValue writes to the focused cell, which is the one just edited.
            gvDetalle.SetFocusedValue(0)
            Me.AlertControl1.Show(Me, "Denegado", "No puedo ingresar una cantidad mayor al Pedido.", "", My.Resources.problema)
            Exit Sub
        End If
    End Sub
End Class
