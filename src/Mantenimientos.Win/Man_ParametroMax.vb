' Lists maximum-parameter records per local and product in a grid, and lets the user add, edit,
' import, export and bulk-delete them. Loading the form sets button visibility from the user's
' permissions and then fills the shared table TB through Actualizar. TB gains an in-memory ACTIVO
' checkbox column that the mark and delete handlers query. Every dialog and every deletion ends
' with a call to Actualizar, which rebuilds TB and clears all marks. The caption of btnMarcar
' holds the mark toggle's state.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid

Public Class Man_ParametroMax
    ''' <summary>
    ''' Chooses which program's permissions Valida_Usuario applies, so it must be set before the
    ''' form loads.
    ''' </summary>
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the table from the last Actualizar, and each reload replaces it, so checkbox marks do
    ''' not survive a reload.
    ''' </summary>
    Dim TB As DataTable
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportarLocal.ItemClick
        ImportarLocal()
    End Sub

#Region "Mis Funciones"

    Sub Valida_Usuario()
        Try


            ' Only modules 22 and 28 are handled; any other value leaves the buttons as designed.
            ' IIf gives 0 for an allowed action, and Editar and the delete handler later test
            ' Visibility for exactly 0.
            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAX, eTipoAcceso.Nuevo), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAX, eTipoAcceso.Editar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAX, eTipoAcceso.Exportar), 0, 1)
                    ' The import button is gated by the AlmacenListaPrecio access type instead of
                    ' one of its own.
                    btnImportarLocal.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAX, eTipoAcceso.AlmacenListaPrecio), 0, 1)
                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAXM, eTipoAcceso.Nuevo), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAXM, eTipoAcceso.Editar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAXM, eTipoAcceso.Exportar), 0, 1)
                    btnImportarLocal.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONPARAMETROMAXM, eTipoAcceso.AlmacenListaPrecio), 0, 1)
            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            btnMarcar.Caption = "Marcar Todos"
            TB = ParametroMaximo_BL.Listar_Todos("")
            TB.Columns.Add("ACTIVO", GetType(Boolean))
            For Each row As DataRow In TB.Rows
                row("ACTIVO") = False
            Next
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim f As New Man_ParametroMax_Edit
        ' Editar only sends an idlocal above 0, so this 0 is a value an edit never passes.
        f.Id_Local = 0
        f.TBParametros = TB
        f.ShowDialog()
        ' Reloads whatever the dialog's outcome, which drops any marks the user had made.
        Actualizar()
    End Sub

    Sub Editar()
        ' A grid double-click also reaches this method, so this permission check covers both ways
        ' of opening an edit.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            ' A focused row with idlocal 0 or below shows the error instead of opening the dialog.
            If GridView2.GetFocusedRowCellValue("idlocal") > 0 Then
                Dim f As New Man_ParametroMax_Edit
                f.Id_Local = GridView2.GetFocusedRowCellValue("idlocal")
                f.Codigo_Producto = GridView2.GetFocusedRowCellValue("codigo_producto")
                f.Nombre_Local = GridView2.GetFocusedRowCellValue("descripcionlocal")
                f.TBParametros = TB
                f.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        Dim strPathFile As String
        ' GetTempFileName creates an empty temp file and returns its path, and the suffix turns
        ' that into a new path such as "tmpA1.tmp_ParametroMaximo.xlsx".
        strPathFile = My.Computer.FileSystem.GetTempFileName + "_ParametroMaximo.xlsx"
        GridView2.ExportToXlsx(strPathFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xlsx.
        Process.Start(strPathFile)
    End Sub

    Sub ImportarLocal()
        Dim f As New ImportarLocalProducto
        f.ShowDialog()
        Actualizar()
    End Sub

#End Region

    Private Sub chkActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkActivo.EditValueChanged
        ' Commits the checkbox edit to the DataRow at once, so TB.Select("ACTIVO=True") sees it
        ' without the user leaving the row.
        GridView2.CloseEditor()
        GridView2.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' The question gives the number of checked rows, and the loop deletes every checked row.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Try
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            ' The count is taken before confirmation, so the question can show 0.
            f.Mensaje = "¿Esta seguro de eliminar los " & TB.Select("ACTIVO=True").Count & " registros marcados?"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' Deleting is allowed under the same Visibility and Enabled test that Editar uses.
                If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
                    If TB.Select("ACTIVO=True").Count > 0 Then
                        For Each row In TB.Select("ACTIVO=True")
                            ' Each record is removed by its idlocal and codigo_producto pair, one
                            ' call per marked row.
                            ParametroMaximo_BL.Eliminar(row("idlocal"), row("codigo_producto"))
                        Next
                        btnMarcar.Caption = "Marcar Todos"
                        Actualizar()
                    Else
                        AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "Denegado", My.Resources.problema)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure lands here. Rows deleted before the failure stay deleted, so the grid
            ' is reloaded.
            AlertControl1.Show(Me, "Denegado", "El registro esta siendo usado", ex.Message, My.Resources.problema)
            Actualizar()
        End Try
    End Sub

    Private Sub btnMarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcar.ItemClick
        If btnMarcar.Caption = "Marcar Todos" Then
            ' Marking follows the grid's current filter, so only rows the user can see are meant
            ' to be marked.
            Dim filtro As String = GridView2.ActiveFilterString
            ' Rewrites the grid filter into DataTable.Select syntax. For example,
            ' "StartsWith([codtienda], '01')" becomes "codtienda like '01%'".
            ' A Contains filter gets a wildcard on both sides.
            filtro = System.Text.RegularExpressions.Regex.Replace(filtro, "Contains\(\[([^\]]+)\], '", "$1 like '%")
            ' Worked example: "StartsWith([codtienda], '01') And StartsWith([nombre], 'A')" loses
            ' its prefixes, then "], '" becomes " like '", then "') And " becomes "%' and ", and
            ' the final "')" becomes "%'", giving "codtienda like '01%' and nombre like 'A%'".
            filtro = filtro.Replace("StartsWith([", "")
            filtro = filtro.Replace("], '", " like '")
            filtro = filtro.Replace("') And ", "%' and ")
            filtro = filtro.Replace("')", "%'")
            ' Any Contains prefix left over is dropped.
            If filtro.Contains("Contains([") Then
                filtro = filtro.Replace("Contains([", " ")
            End If
            ' An empty filter marks every unmarked row. The ACTIVO=False term skips rows that are
            ' already marked.
            If filtro.Trim() <> "" Then
                filtro = "ACTIVO=False And " & filtro
            Else
                filtro = "ACTIVO=False"
            End If
            For Each row In TB.Select(filtro, "")
                row("ACTIVO") = True
            Next
            ' The caption records that a mark-all has run. Actualizar and the delete handler reset
            ' it.
            btnMarcar.Caption = "Desmarcar Todos"
        Else
            ' Clears every marked row in TB, including rows the grid filter hides.
            For Each row In TB.Select("ACTIVO=True")
                row("ACTIVO") = False
            Next
            btnMarcar.Caption = "Marcar Todos"
        End If
    End Sub
End Class
