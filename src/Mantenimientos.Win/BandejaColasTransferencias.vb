' Shows transfer records from Reposiciones_BL in a grid and lets the user resend one. Load runs
' Inicio, which binds GridControl1 to the data and sizes the GridView2 columns. The resend button
' asks for confirmation, sends the focused row's IDORDER to ReenviarSqlCompact, then calls Inicio
' again so the grid is reloaded.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Drawing.Printing
Public Class BandejaColasTransferencias

    Dim TB As DataTable

    Dim TBLog As DataTable
    Dim BL As New BandejaColas_BL
    Dim TBRabbitReenvio As DataTable

    Private Sub BandejaColasPedidos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call Salir()
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Public Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            Dim todoS As String
            ' Both status values OK and NO go in one string, joined by a quote-comma-quote
            ' separator, and are passed as a single argument.
            todoS = "OK','NO"
            GridControl1.DataSource = Reposiciones_BL.TraerDataSqlCompact(todoS)
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnReenviarTransferencia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReenviarTransferencia.ItemClick
        ' Acts only when the focused row has an IDORDER value, so nothing happens when no row is
        ' focused.
        If GridView2.GetFocusedRowCellValue("IDORDER") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro que desea reenviar la transferencia " & GridView2.GetFocusedRowCellValue("IDORDER") & "?"
            msg.ShowDialog()
            ' The transfer is resent only when the user confirms, and reloading afterwards lets
            ' the grid show the updated records.
            If msg.Respuesta Then
                Reposiciones_BL.ReenviarSqlCompact(GridView2.GetFocusedRowCellValue("IDORDER"))
                Call Inicio()
            End If
        End If
    End Sub

End Class
