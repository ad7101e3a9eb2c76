' Loads every SUNAT catalogue row into one shared table and, before binding it to the grid, gives
' each row a numeric copy of its code. The edit dialogs receive filtered copies of that table, not
' the grid's own rows. When Nuevo or Editar gets as far as showing a dialog, the table is rebuilt
' through Actualizar afterwards, whether or not anything was saved. Load runs Valida_Usuario
' before Actualizar. Nuevo and Editar test again the button visibility it sets, because the grid's
' double-click reaches Editar without going through a button.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Maintenance of SUNAT's product catalogue: segments, families and classes (nivel 1, 2, 3) in one list. Nuevo asks for
''' the level (Man_Familia_Categoria_Linea_SUNAT, limited by the focused row's level) and opens the segment or family
''' dialog with this screen as Padre and the rows of that level as TBFamilia (its secuencia_categoria is the code as a
''' number, from which the dialog proposes the next one); the list is reloaded afterwards.
''' </summary>
Public Class Man_Familia_SUNAT
    ''' <summary>
    ''' Replaced on every Actualizar, so Nivel copies the rows of the last reload.
    ''' </summary>
    Private TB As New DataTable

    Private Sub Man_Familia_SUNAT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Valida_Usuario()
        Actualizar()
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' If EsAccesible throws, the alert is shown and any button not yet set keeps the
            ' visibility it already had.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Familia, eTipoAcceso.Insertar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Familia, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            TB = Familia_Segmento_SUNAT_BL.Listar_Todos()
            ' The column is added to the freshly listed table on each reload. Val reads the
            ' leading number of the code, so "10" gives 10 and a code with no leading digits gives
            ' 0.
            TB.Columns.Add("secuencia_categoria", GetType(Integer))
            For Each r As DataRow In TB.Rows
                r("secuencia_categoria") = CInt(Val(r("codigo")))
            Next
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>The rows of one level (and parent), as the dialogs' TBFamilia.</summary>
    Private Function Nivel(ByVal Filtro As String) As DataTable
        ' Clone copies only the schema, including secuencia_categoria, and ImportRow copies values
        ' into new rows, so a dialog changing its TBFamilia does not touch TB or the grid.
        Dim T As DataTable = TB.Clone()
        For Each r As DataRow In TB.Select(Filtro)
            T.ImportRow(r)
        Next
        Return T
    End Function

    Public Sub Nuevo()
        If btnNuevo.Visibility <> BarItemVisibility.Always Then Exit Sub
        Dim fila As DataRow = GridView1.GetFocusedDataRow()
        Dim F_Nivel As New Man_Familia_Categoria_Linea_SUNAT
        F_Nivel.nivel = If(fila Is Nothing, 0, CInt(fila("nivel")))
        F_Nivel.ShowDialog()
        ' Tag "1" is the level dialog's confirmation; closing it any other way returns before the
        ' list is reloaded.
        If CStr(F_Nivel.Tag) <> "1" Then Exit Sub
        Try
            If F_Nivel.Id_Registro = "S" Then
                Dim F As New Man_Familia_Segmento_SUNAT_Edit
                F.Id_Registro = ""
                F.TBFamilia = Nivel("nivel = 1")
                F.Padre = Me
                F.ShowDialog()
            ElseIf F_Nivel.Id_Registro = "F" And fila IsNot Nothing Then
                Dim F As New Man_Familia_Familia_SUNAT_Edit
                F.Id_Registro = ""
                F._Codigo_Segmento = fila("codigo_segmento")
                F._Segmento = fila("segmento_sunat")
                F.TBFamilia = Nivel("nivel = 2 AND idsegmento_sunat = " & CInt(fila("idsegmento_sunat")))
                F.Padre = Me
                F.ShowDialog()
            Else
                ' Also reached when the level dialog returns something other than "S" or "F". Exit
                ' Sub skips the reload, but an exception thrown in a dialog still falls through to
                ' Actualizar.
                AlertControl1.Show(Me, "Error", "Seleccione el segmento (para una familia)", "error", My.Resources.problema)
                Exit Sub
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        Actualizar()
    End Sub

    Public Sub Editar()
        ' The visibility check is repeated here because a double-click on the grid calls Editar
        ' even when the edit button is hidden.
        If btnEditar.Visibility <> BarItemVisibility.Always OrElse GridView1.GetFocusedDataRow() Is Nothing Then Exit Sub
        Dim fila As DataRow = GridView1.GetFocusedDataRow()
        Try
            Select Case CInt(fila("nivel"))
                Case 1
                    Dim F As New Man_Familia_Segmento_SUNAT_Edit
                    F.Id_Registro = fila("idsegmento_sunat").ToString()
                    F.TBFamilia = Nivel("nivel = 1")
                    F.Padre = Me
                    F.ShowDialog()
                Case 2
                    Dim F As New Man_Familia_Familia_SUNAT_Edit
                    F.Id_Registro = fila("idfamilia_sunat").ToString()
                    F._Codigo_Segmento = fila("codigo_segmento")
                    F._Segmento = fila("segmento_sunat")
                    F.TBFamilia = Nivel("nivel = 2 AND idsegmento_sunat = " & CInt(fila("idsegmento_sunat")))
                    F.Padre = Me
                    F.ShowDialog()
                ' Rows of level 3, or any other level, have no dialog here, and leaving through
                ' Exit Sub also skips the reload.
                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        Actualizar()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.DoubleClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
