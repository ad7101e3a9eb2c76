' Windows Forms screen that lists warehouse movement records in a DevExpress grid and lets the
' user add, edit, delete, export and audit them. On load it sets the toolbar buttons' visibility
' from the user's access rights, colours rows by two state codes and then fills the grid from the
' business layer. Add and edit open a modal edit dialog keyed by record id, then reload the grid.
' Deletion is refused while the movement has Kardex entries. Errors are shown in the alert control
' instead of being rethrown.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports TelviZo
Imports TelviZo.BusinessEntities

Public Class Man_Almacen_Movimiento

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Backing field for Idmodulo. Valida_Usuario reads it during Load, so it must be set before
    ''' the form is shown for the permission checks to apply.
    ''' </summary>
    Private _idmodulo As Integer

    Public Property Idmodulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(ByVal value As Integer)
            Me._idmodulo = value
        End Set
    End Property

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    ''' <summary>
    ''' Only module ids 22 and 28 run the checks, and both branches test the same program and access
    ''' types. For any other value, including the default 0, the buttons keep their designer
    ''' visibility.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            'Formulario actual
            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
                Case 28
                    btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.Man_Almacen_Movimiento, Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Permissions are applied before the data loads. Editar relies on btnEditar's visibility, so a
    ''' double-click on the grid honours the same rights.
    ''' </summary>
    Sub Inicio()
        Try
            Valida_Usuario()
            'Carga color de Estados
            Dim row() As DataRow
            ' Expects TB_Estados to hold one row each for state codes '01' and '02'. If either is
            ' missing, row(0) throws, the alert shows and Actualizar is skipped, so the grid stays
            ' empty.
            row = General.TB_Estados.Select("codigo_estado='01'")
            ' id_color is read as an ARGB integer. FormatConditions(0) and (1) must already exist
            ' on GridView2.
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(row(0)("id_color"))
            row = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(row(0)("id_color"))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            'BL
            GridControl1.DataSource = BusinessLogic.Almacen_Movimiento_BL.Listar_Todos()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' IdRegistro 0 tells the edit dialog to create a record. The grid reloads after the dialog
    ''' closes, whatever the user did in it.
    ''' </summary>
    Sub Nuevo()
        Dim cs As New Man_Almacen_Movimiento_Edit
        cs.IdRegistro = 0
        cs.ShowDialog()
        Actualizar()
    End Sub

    Sub Editar()
        ' Checking the button's state keeps a grid double-click from opening the editor when the
        ' user lacks Modificar rights.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' The cell value is an Object compared late-bound with 0. Only positive ids count as a
            ' selected record; otherwise the alert shows.
            If GridView2.GetFocusedRowCellValue("idmovimiento") > 0 Then
                Dim cs As New Man_Almacen_Movimiento_Edit
                cs.IdRegistro = GridView2.GetFocusedRowCellValue("idmovimiento")
                cs.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a separate name, such as "...\tmpA1B2.tmp_Movimientos_Almacen.xls", which the
        ' export then writes.
        Dim path As String = My.Computer.FileSystem.GetTempFileName() + "_Movimientos_Almacen.xls"
        GridView2.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls. There is
        ' no Try here, so export or launch failures propagate to the caller.
        System.Diagnostics.Process.Start(path)
    End Sub

    Sub Auditoria()
        ' The selection is validated by the movement id, while the audit viewer receives the row's
        ' idauditoria value.
        If GridView2.GetFocusedRowCellValue("idmovimiento") > 0 Then
            Dim cs As New Ver_Auditoria
            cs.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            cs.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Sub Eliminar()
        Try
            If GridView2.GetFocusedRowCellValue("idmovimiento") > 0 Then
                ' A movement referenced by any Kardex entry is blocked from deletion. Only a count
                ' of exactly zero continues.
                If BusinessLogic.Kardex_BL.Contar_Registro(GridView2.GetFocusedRowCellValue("idmovimiento")) = 0 Then
                    If MessageBox.Show("Eliminar el Registro: " & GridView2.GetFocusedRowCellValue("movimiento_almacen"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        ' The description is saved before deleting so the success message can
                        ' still name it after Actualizar reloads the grid.
                        Dim txtdesc As String = GridView2.GetFocusedRowCellValue("movimiento_almacen")
                        ' Elimina reports success as a Boolean. On False the grid is not reloaded
                        ' and the row stays as shown.
                        If BusinessLogic.Almacen_Movimiento_BL.Elimina(GridView2.GetFocusedRowCellValue("idmovimiento")) = True Then
                            AlertControl1.Show(Me, "Eliminado", "Se elimino el Movimiento: " & txtdesc, "ok", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se elimino el Movimiento", "error", My.Resources.problema)
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No se puede eliminar un Movimiento ya usado en el Kardex", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
