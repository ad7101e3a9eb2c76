' Shows an installments table, handed in through TB, in a grid without querying anything itself.
' On Load, inicio copies TB into TB_Cuotas, shows the progress bar item and starts
' BackgroundWorker1. Its DoWork runs verDetalleInicio, which stores any exception text in
' msg_error. On completion verdetalleFin hides the progress item and either shows that error or
' binds TB_Cuotas to gcDetalle.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data
Imports System.Data.SqlClient


Public Class GuiasMasivaLtCuotas

    ''' <summary>
    ''' Holds the same table TB refers to. It is filled by inicio and bound to the grid by
    ''' verdetalleFin.
    ''' </summary>
    Dim TB_Cuotas As New DataTable

#Region "PROPIEDADES"

    ''' <summary>
    ''' The caller must set this before the form loads, because Load runs inicio, which reads it.
    ''' </summary>
    Property TB As DataTable
    ''' <summary>
    ''' Set back to True after inicio even when starting the worker failed.
    ''' </summary>
    Dim init As Boolean = False

#End Region

#Region "MANTENIMIENTO"

    Sub inicio()
        init = False
        Try
            '*** PARAMETROS ***

            TB_Cuotas = TB

            ' Progress stays visible until verdetalleFin hides it when the worker completes.
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' If the worker is still busy, this call throws, and the Catch turns that into an
            ' alert.
            Me.BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        init = True
    End Sub

#End Region

#Region "FUNCIONES"

    Sub salir()
        Me.Close()
    End Sub

#End Region

#Region "FUNCIONES DE MANTENIMIENTO"

    Sub actualizar_fin()


    End Sub

#End Region

#Region "EVENTOS DE MANTENIMIENTO"

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick


    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork


    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

#End Region

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)

    End Sub


#Region "PROCEDIMIENTOS TRANSACCIONALES"

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub traerMovimientos()


    End Sub

    Private Sub gcPrincipal_Click_1(sender As System.Object, e As System.EventArgs)
        verDetalle()
    End Sub

    Sub verDetalle()

    End Sub
    ''' <summary>
    ''' An unset Nothing compares equal to "" in VB, so a run with no error takes the binding
    ''' branch.
    ''' </summary>
    Dim msg_error As String

    Sub verDetalleInicio()
        Try


        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub verdetalleFin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so the next completion does not repeat an old error.
            msg_error = ""
        Else

            gcDetalle.DataSource = TB_Cuotas
            gvCuotas.BestFitColumns()

        End If

    End Sub


#End Region

    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub


End Class
