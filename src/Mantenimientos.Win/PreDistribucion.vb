' Shows a purchase order's per-store distribution with the quantity already dispatched to each
' store and product, and lets the user import a new distribution. On load, inicio sets Tag to 0
' and MostrarPreDist fetches the distribution and the order's replenishments, totals dispatched
' quantities, and binds the table to the grid. Tag is set to 1 after saving or after an accepted
' import.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Linq

Public Class PreDistribucion
    Public Property TB_DistTRF As DataTable
    Dim TB_PreDistTRF As New DataTable
    Dim TB_Repos As New DataTable
    Public Property TB As DataTable
    Public Property IdOrden As Integer
    Public Property NroOrden As Integer

    Public Sub inicio()
        Try
            Me.Tag = 0
            MostrarPreDist()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub MostrarPreDist()
        TB_PreDistTRF = Compra_Orden_BL.Obtener_Dist_Tienda(IdOrden)
        TB_Repos = Reposiciones_BL.ObtenerPorOrden(IdOrden)

        For Each nl As DataRow In TB_PreDistTRF.Rows
            ' Rows without a destination store keep whatever cantidad_despachada the query
            ' returned.
            If Not IsDBNull(nl.Item("IDLOCAL_DESTINO")) Then
                Dim conteo As Integer = 0
                ' A replenishment counts only when warehouse, store and SKU all match, so two
                ' replenishments of 3 and 2 units for the same store and SKU give a total of 5.
                For Each rep As DataRow In (From r As DataRow In TB_Repos.AsEnumerable() Where r.Field(Of Integer)("IDALMACEN_DESTINO") = nl.Field(Of Integer)("IDALMACEN_DESTINO") And r.Field(Of Integer)("IDLOCAL_DESTINO") = nl.Field(Of Integer)("IDLOCAL_DESTINO") And r.Field(Of String)("CODIGO_PRODUCTO") = nl.Field(Of String)("sku"))
                    ' A null dispatched quantity adds 0, and CInt rounds each decimal to the
                    ' nearest whole number before adding.
                    conteo += If(IsDBNull(rep.Item("CANTIDAD_DESPACHADA")), 0, CInt(rep.Field(Of Decimal)("CANTIDAD_DESPACHADA")))
                Next
                nl.Item("cantidad_despachada") = conteo
            End If
        Next
        gcPrincipal.DataSource = TB_PreDistTRF
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub guardar()
        Try
            ' Tag 1 marks that the form was closed through save rather than exit.
            Me.Tag = 1
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim rf As New ImportarDistribucionTRF
        rf.idOrden = IdOrden
        rf.NroOrden = NroOrden
        rf.TB_OC = TB
        rf.ShowDialog()
        ' On an accepted import the imported table is kept in TB_DistTRF, while the grid is
        ' reloaded from the order's data.
        If rf.Tag = "1" Then
            TB_DistTRF = Nothing
            TB_DistTRF = rf.Tabla
            Me.Tag = 1
            MostrarPreDist()
        End If
    End Sub
End Class
