Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Maintenance of the product families: the tree of categories, lines and sublines (nivel 1, 2, 3) keyed by
''' familia_codigo ("05", "05.12", "05.12.3"). Each level is created and edited in its Man_Familia_*_Edit dialog, which
''' gets this screen as Padre and, on saving, sets Id_Registro to the code of the saved node; the tree is then reloaded
''' with that node focused.
''' </summary>
Public Class Man_Familia
    Private TB As New DataTable

    Public Property Id_Registro As String = ""

    Private Sub Man_Familia_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Valida_Usuario()
        Actualizar()
    End Sub

    Public Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Familia, eTipoAcceso.Insertar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Familia, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            TB = FamiliaCategoria_BL.ListarTodosNuevo(False)
            TreeList1.DataSource = TB
            TreeList1.ExpandAll()
            If Id_Registro <> "" Then TreeList1.SetFocusedNode(TreeList1.FindNodeByFieldValue("familia_codigo", Id_Registro))
            TreeList1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Function Seleccion(ByVal Campo As String) As Object
        Return TreeList1.Selection(0).Item(Campo)
    End Function

    ''' <summary>Asks for the level to create; a line goes under the focused category, a subline under the focused line.</summary>
    Public Sub Nuevo()
        If btnNuevo.Visibility <> BarItemVisibility.Always Then Exit Sub
        Dim nivel As Integer = If(TreeList1.Selection.Count > 0, CInt(Seleccion("nivel")), 0)
        Dim F_Nivel As New Man_Familia_Categoria_Linea_SubLinea
        F_Nivel.ShowDialog()
        If F_Nivel.Tag <> "1" Then Exit Sub
        If F_Nivel.Id_Registro = "C" Then
            Dim F As New Man_Familia_Categoria_Edit
            F.Id_Registro = ""
            F.Padre = Me
            F.ShowDialog()
        ElseIf F_Nivel.Id_Registro = "L" And nivel = 1 Then
            Dim F As New Man_Familia_Linea_Edit
            F.Codigo_Categoria = Seleccion("idcategoria")
            F.Categoria = Seleccion("categoria")
            F.Id_Registro = ""
            F.Padre = Me
            F.ShowDialog()
        ElseIf F_Nivel.Id_Registro = "S" And nivel = 2 Then
            Dim F As New Man_Familia_SubLinea_Edit
            F.Codigo_Categoria = Seleccion("idcategoria")
            F.Codigo_Linea = Seleccion("idlinea")
            F.Categoria = Seleccion("categoria")
            F.Linea = Seleccion("linea")
            F.Id_Registro = ""
            F.Padre = Me
            F.ShowDialog()
        Else
            AlertControl1.Show(Me, "Error", "Seleccione la categoria (para una linea) o la linea (para una sublinea)", "error", My.Resources.problema)
            Exit Sub
        End If
        Actualizar()
    End Sub

    Public Sub Editar()
        If btnEditar.Visibility <> BarItemVisibility.Always OrElse TreeList1.Selection.Count = 0 Then Exit Sub
        Select Case CInt(Seleccion("nivel"))
            Case 1
                Dim F As New Man_Familia_Categoria_Edit
                F.Id_Registro = Seleccion("idcategoria")
                F.Padre = Me
                F.ShowDialog()
            Case 2
                Dim F As New Man_Familia_Linea_Edit
                F.Codigo_Categoria = Seleccion("idcategoria")
                F.Categoria = Seleccion("categoria")
                F.Id_Registro = Seleccion("idlinea")
                F.Padre = Me
                F.ShowDialog()
            Case 3
                Dim F As New Man_Familia_SubLinea_Edit
                F.Codigo_Categoria = Seleccion("idcategoria")
                F.Codigo_Linea = Seleccion("idlinea")
                F.Categoria = Seleccion("categoria")
                F.Linea = Seleccion("linea")
                F.Id_Registro = Seleccion("idsublinea")
                F.Padre = Me
                F.ShowDialog()
        End Select
        Actualizar()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub TreeList1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TreeList1.DoubleClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
