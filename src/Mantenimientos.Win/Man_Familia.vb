Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Maintenance of the product families: the tree of categories, lines, sublines and groups (nivel 1 to 4) keyed by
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
            TB = FamiliaCategoria_BL.ListarTodosNuevo(False, True)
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

    ''' <summary>
    ''' Asks for the level to create (the picker enables what the focused node's level allows: a line under a category, a
    ''' sub-line under a line, a group under a sub-line) and opens its dialog. A new record's Id_Registro stays Nothing: the
    ''' dialogs take it as new, as they do "", and it goes into their entity's numeric id as 0 where "" would not convert.
    ''' </summary>
    Public Sub Nuevo()
        If btnNuevo.Visibility <> BarItemVisibility.Always Then Exit Sub
        Dim nivel As Integer = If(TreeList1.Selection.Count > 0, CInt(Seleccion("nivel")), 0)
        Dim F_Nivel As New Man_Familia_Categoria_Linea_SubLinea With {.nivel = nivel}
        F_Nivel.ShowDialog()
        If F_Nivel.Tag <> "1" Then Exit Sub
        Dim F As Form
        If F_Nivel.Id_Registro = "C" Then
            F = New Man_Familia_Categoria_Edit With {.TBFamilia = TB, .Padre = Me}
        ElseIf F_Nivel.Id_Registro = "L" And nivel = 1 Then
            F = Linea(Nothing)
        ElseIf F_Nivel.Id_Registro = "S" And nivel = 2 Then
            F = SubLinea(Nothing)
        ElseIf F_Nivel.Id_Registro = "G" And nivel = 3 Then
            F = Grupo(Nothing)
        Else
            AlertControl1.Show(Me, "Error", "Seleccione la categoria (para una linea), la linea (para una sublinea) o la sublinea (para un grupo)", "error", My.Resources.problema)
            Exit Sub
        End If
        F.ShowDialog()
        Actualizar()
    End Sub

    Public Sub Editar()
        If btnEditar.Visibility <> BarItemVisibility.Always OrElse TreeList1.Selection.Count = 0 Then Exit Sub
        Dim F As Form
        Select Case CInt(Seleccion("nivel"))
            Case 1
                F = New Man_Familia_Categoria_Edit With {.Id_Registro = Seleccion("idcategoria"), .TBFamilia = TB, .Padre = Me}
            Case 2
                F = Linea(Seleccion("idlinea"))
            Case 3
                F = SubLinea(Seleccion("idsublinea"))
            Case Else
                F = Grupo(Seleccion("idgrupo"))
        End Select
        F.ShowDialog()
        Actualizar()
    End Sub

    ' The dialogs of a line, sub-line and group, for the focused node (a new one's parent, or the one edited): each row of
    ' the tree carries the codes, names and SUNAT codes of the nodes above it.
    Private Function Linea(ByVal Id As Object) As Form
        Return New Man_Familia_Linea_Edit With {.Codigo_Categoria = Seleccion("idcategoria"), .Categoria = Seleccion("categoria"), .IdSegmento_SUNAT = Seleccion("idsegmento_sunat"),
            .Segmento_SUNAT = Seleccion("segmento_sunat"), .TBFamilia = TB, .Id_Registro = Id, .Padre = Me}
    End Function

    ''' <summary>
    ''' Man_Familia_SubLinea_Edit asks for the sub-line's SUNAT class and requires its line's SUNAT family; the sub-lines of
    ''' a line without one are kept in Man_Familia_SubGrupo_Edit, the same dialog without the SUNAT fields.
    ''' </summary>
    Private Function SubLinea(ByVal Id As Object) As Form
        If Seleccion("familia_sunat") = "" Then
            Return New Man_Familia_SubGrupo_Edit With {.Codigo_Categoria = Seleccion("idcategoria"), .Codigo_Linea = Seleccion("idlinea"), .Categoria = Seleccion("categoria"),
                .Linea = Seleccion("linea"), .Id_Registro = Id, .Padre = Me}
        End If
        Return New Man_Familia_SubLinea_Edit With {.Codigo_Categoria = Seleccion("idcategoria"), .Codigo_Linea = Seleccion("idlinea"), .Categoria = Seleccion("categoria"),
            .Linea = Seleccion("linea"), .Segmento_Sunat = Seleccion("segmento_sunat"), .IdFamilia_SUNAT = Seleccion("idfamilia_sunat"),
            .Familia_SUNAT = Seleccion("familia_sunat"), .TBFamilia = TB, .Id_Registro = Id, .Padre = Me}
    End Function

    Private Function Grupo(ByVal Id As Object) As Form
        Return New Man_Familia_Grupo_Edit With {.Codigo_Categoria = Seleccion("idcategoria"), .Codigo_Linea = Seleccion("idlinea"), .IdsubLinea = Seleccion("idsublinea"),
            .Categoria = Seleccion("categoria"), .Linea = Seleccion("linea"), .Sublinea = Seleccion("sublinea"), .TBFamilia = TB, .Id_Registro = Id, .Padre = Me}
    End Function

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
