' Lets the user pick one of idPersona's pending vouchers from a grid and returns it through public
' properties. Aceptar, reached by the save button or a double click, copies the focused row and
' closes.
Imports TelviZo.BusinessLogic

''' <summary>Lists the customer's (idPersona) vouchers that can still be redeemed; the chosen one's idvale, importe and
''' numero_vale are left in the properties with Tag "1".</summary>
Public Class ValeConsumoPosBuscador

    Public Property idPersona As Integer
    Public Property idvale As Integer
    Public Property importe As Decimal
    Public Property numero_vale As String

    Private ReadOnly BL As New ValesConsumo_BL

    Private Sub ValeConsumoPosBuscador_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Tag starts at "0", so leaving by Salir or the close box reads as no choice.
        Me.Tag = "0"
        Try
            GridControl1.DataSource = BL.traerPendientes(idPersona)
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Aceptar()
        ' Val gives 0 when no row is focused or idvale is empty, so such a selection is refused
        ' and the form stays open.
        If Val(GridView2.GetFocusedRowCellValue("idvale")) = 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        idvale = CInt(GridView2.GetFocusedRowCellValue("idvale"))
        importe = CDec(Val(GridView2.GetFocusedRowCellValue("importe")))
        numero_vale = CStr(GridView2.GetFocusedRowCellValue("numero_vale"))
        ' Tag changes only after the three properties are filled, so a caller seeing "1" can read
        ' them.
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Aceptar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        Aceptar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
