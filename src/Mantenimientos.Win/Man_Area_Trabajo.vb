' Lists work areas in a grid and drives their maintenance from toolbar buttons and grid
' double-click. On load it sets which buttons are visible from the user's permissions, colors grid
' rows from the state table, and then fills the grid. Each action opens a dialog (editor, audit
' viewer, confirmation) or exports the grid. After a dialog closes, the grid is reloaded so it
' shows any change. Set idmodulo before the form loads, because it chooses which permission
' program is checked.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

Public Class Man_Area_Trabajo

    ''' <summary>
    ''' A value of 22 checks permissions against the billing price-list program. Any other value,
    ''' including the default 0, checks the Areas program.
    ''' </summary>
    Public Property idmodulo As Integer

    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' Each button is shown only when the user holds the matching access type. Eliminar depends on
    ''' Actualizar access rather than on a separate delete right.
    ''' </summary>
    Public Sub Valida_Usuario()

        Try

            'No se puede validar directamente ya que el grid forma parte de la facturacion
            '1. Aqui
            '2. Facturacion
            'segun los permisos actuales, se refirirera a 1 solo evento (ventana), no al mismo form.

            Select Case idmodulo
                Case 22 ' se cargo de facturacion

                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FA_VEN_ListaPrecios, eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FA_VEN_ListaPrecios, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FA_VEN_ListaPrecios, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FA_VEN_ListaPrecios, eTipoAcceso.Excel), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.FA_VEN_ListaPrecios, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)

                Case Else 'se cargo desde aqui

                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Areas, eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Areas, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Areas, eTipoAcceso.Actualizar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Areas, eTipoAcceso.Excel), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Areas, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)

            End Select

        Catch ex As Exception

            ' If a permission check throws, buttons not yet assigned keep their previous
            ' visibility.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Permissions are set first because Editar relies on btnEditar's visibility. The row colors
    ''' and the data load come after that.
    ''' </summary>
    Public Sub Inicio()

        Try

            Valida_Usuario()

            Dim color1() As DataRow
            ' If no state row has code '01', color1(0) throws. The Catch below then skips
            ' Actualizar, so the grid stays empty.
            color1 = TB_Estados.Select("codigo_estado='01'")
            ' id_color is read as an ARGB integer. Format condition 0 takes the color of state
            ' '01' and condition 1 takes state '02', so GridView2 must define at least two format
            ' conditions.
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(color1(0).Item("id_color"))

            Dim color2() As DataRow
            color2 = TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(color2(0).Item("id_color"))

            Actualizar()

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Actualizar()

        Try

            ' Every call replaces the data source with the full list. BestFitColumns then resizes
            ' the columns to the new content.
            GridControl1.DataSource = Area_Trabajo_BL.Listar_Todos()
            GridView2.BestFitColumns()

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub
    ''' <summary>
    ''' An empty Id_Registro opens the editor for a new record. The grid is reloaded after the
    ''' dialog closes, whether the user saved or cancelled.
    ''' </summary>
    Public Sub Nuevo()

        Dim frm As New Man_Area_Trabajo_Edit

        frm.Id_Registro = ""
        frm.ShowDialog()

        Actualizar()

    End Sub

    Public Sub Editar()

        ' Grid double-click also goes through this check, so a user without update rights cannot
        ' open the editor that way.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled Then

            ' An area_trabajo value of zero or less is treated as no row selected.
            If GridView2.GetFocusedRowCellValue("area_trabajo") > 0 Then

                Dim frm As New Win.Man_Area_Trabajo_Edit
                frm.Id_Registro = (GridView2.GetFocusedRowCellValue("area_trabajo"))
                frm.ShowDialog()

                Actualizar()

            Else

                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

            End If

        End If

    End Sub

    Public Sub Exportar()

        ' The suffix is appended to the temp file's full path, giving a separate file such as
        ' tmpAB12.tmp_Areas_Trabajo.xls.
        Dim outputFile As String = My.Computer.FileSystem.GetTempFileName() + "_Areas_Trabajo.xls"

        GridView2.ExportToXls(outputFile)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo" + " " + "Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever program the system associates with .xls.
        System.Diagnostics.Process.Start(outputFile)

    End Sub

    ''' <summary>
    ''' Unlike Editar, this does not check the button's visibility. The row is checked through
    ''' area_trabajo, but the audit viewer receives the idauditoria column.
    ''' </summary>
    Public Sub Auditoria()

        If GridView2.GetFocusedRowCellValue("area_trabajo") > 0 Then

            Dim frm As New Win.Ver_Auditoria

            frm.Id_Registro = (GridView2.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()

            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation and then calls anular with the focused area's id. The success alert
    ''' and the reload happen only when anular returns True. A False result shows nothing.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

        If GridView2.GetFocusedRowCellValue("area_trabajo") > 0 Then
            Dim msj As New Win.Mensaje_Confirmacion
            msj.Titulo = "Area de trabajo"
            msj.Mensaje = "¿Esta seguro de eliminar el Área :" & GridView2.GetFocusedRowCellValue("descripcion") & "?"
            msj.ShowDialog()
            If msj.Respuesta Then
                If (TelviZo.BusinessLogic.Area_Trabajo_BL.anular(GridView2.GetFocusedRowCellValue("area_trabajo"))) Then
                    AlertControl1.Show(Me, "Éxito", "Se eliminar el area", "", My.Resources.accept)
                    Actualizar()
                End If
            End If
        End If

    End Sub

End Class
