' Lets the user pick one ticket from a grid and reports the outcome through the form's Tag. On
' load, ticket header rows filtered to type 'V' fill the banded grid. Accept closes with Tag "1"
' only when the focused row's IDTICKET is positive; exit closes with Tag "0".
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Public Class TicketRecaudacion
    Dim BL As New TelviZo.BusinessLogic.TicketRecaudacion_BL

    Dim Tabla As DataTable

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs)
        Call Salir()
    End Sub

    Private Sub TicketRecaudacion_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call CargarDatos()
    End Sub

    Sub CargarDatos()
        Call Buscar_Inicio()
    End Sub

    Sub Salir()
        ' Tag "0" marks a close without a chosen ticket.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Sub Buscar_Inicio()
        Try
            ' The extra condition is appended to the query so only rows with TIPO 'V' come back.
            Tabla = BL.TraerTodosCabeceraBasico(False, " and A.TIPO = 'V' ")
            ' Marks every loaded row as unchanged before it is bound to the grid.
            Tabla.AcceptChanges()

            Me.GridControl2.DataSource = Tabla


            Me.BandedGridView1.BestFitColumns()
        Catch ex As Exception
            ' On failure the grid keeps whatever source it had before.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' A positive IDTICKET on the focused row counts as a valid selection.
        If Me.BandedGridView1.GetFocusedRowCellValue("IDTICKET") > 0 Then
            Me.Tag = "1"
            Me.Close()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun ticket", "error", My.Resources.problema)
        End If
    End Sub
End Class
