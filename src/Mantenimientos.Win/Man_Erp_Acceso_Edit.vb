' Lets a user pick a group and tick which access types it holds for each program, then saves them
' through Erp_Acceso_BL. Load fills the group and module lists, reads the access record and calls
' Cargar, which binds TB to the program lines of the chosen module. Changing the module calls
' Cargar again. Grabar rebuilds BE.Detalles from the stored lines the grid does not show plus the
' ticked rows of TB, and then saves.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' The access grant edit screen (its declarations are in Acceso.Edit.vb): a group, and per program of the
' chosen module the access types it may use (ok), saved through Erp_Acceso_BL.
Partial Public Class Man_Erp_Acceso_Edit

    Private Sub Man_Erp_Acceso_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ToTable(True, ...) keeps distinct idgrupo/grupo pairs, so a group listed on several
            ' rows appears once in the combo.
            cbGrupo.Properties.DataSource = Erp_Grupo_BL.Listar_Todos_Cabecera("").DefaultView.ToTable(True, "idgrupo", "grupo")
            Dim modulos As New DataTable
            modulos.Columns.Add("idmodulo", GetType(Integer))
            modulos.Columns.Add("modulo", GetType(String))
            modulos.Rows.Add(0, "(TODOS)")
            For Each m As General.eModulo In [Enum].GetValues(GetType(General.eModulo))
                modulos.Rows.Add(CInt(m), m.ToString())
            Next
            cbModulo.Properties.DataSource = modulos
            ' Obtener is called even when _Id_Registro is 0, so BE and IdAuditoria exist for a new
            ' grant too. Only an existing grant preselects its group.
            BE = Erp_Acceso_BL.Obtener(_Id_Registro)
            IdAuditoria = BE.IdAuditoria
            If _Id_Registro > 0 Then cbGrupo.EditValue = BE.IdGrupo
            cbModulo.EditValue = 0
            Cargar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Focus is set on Shown rather than on Load because a control can take focus only after the
    ''' form is visible.
    ''' </summary>
    Private Sub Man_Erp_Acceso_Edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        cbGrupo.Focus()
    End Sub

    Private Sub Cargar()
        TB = Erp_Acceso_BL.Listar_Programas(_Id_Registro, Val(CStr(cbModulo.EditValue)))
        GridControl1.DataSource = TB
    End Sub

    Private Sub cbModulo_EditValueChanged(sender As Object, e As EventArgs) Handles cbModulo.EditValueChanged
        ' The list reloads only once TB has columns, which it has after Cargar has bound a program
        ' list.
        If TB.Columns.Count > 0 Then Cargar()
    End Sub

    Private Sub btnMarcarTodo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcarTodo.ItemClick, btnDesMarcarTodo.ItemClick
        GridControl1.DataSource = Nothing ' one refresh of the grid, not one per row
        For Each r As DataRow In TB.Rows
            ' One handler serves both buttons. The comparison gives True for btnMarcarTodo and
            ' False for btnDesMarcarTodo.
            r("ok") = (e.Item Is btnMarcarTodo)
        Next
        GridControl1.DataSource = TB
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' Val(CStr(...)) also turns an empty selection into 0, so Nothing, "" and 0 all refuse the
        ' save.
        If cbGrupo.EditValue Is Nothing OrElse Val(CStr(cbGrupo.EditValue)) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir el grupo", "", My.Resources.problema)
            Exit Sub
        End If
        Try
            ' Closing the editor commits a tick that is still being edited into TB before the ok
            ' rows are read.
            GridView2.CloseEditor()
            BE.IdAcceso = _Id_Registro
            BE.IdGrupo = cbGrupo.EditValue
            BE.IdAuditoria = IdAuditoria
            ' Lines the grid doesn't show (other modules', the all-programs line: program 0, type 0) stay as they were.
            Dim lineas = BE.Detalles.FindAll(Function(d) TB.Select("codigo = " & d.Codigo & " AND tipo_acceso = " & CInt(d.TipoAcceso)).Length = 0)
            ' Example: BE holds program 12 type 2 and program 40 type 1, and only 12/2 is a row of
            ' TB. FindAll keeps 40/1, and 12/2 returns only if its row is ticked here.
            For Each r As DataRow In TB.Select("ok = True")
                lineas.Add(New Erp_Acceso_BE.DetalleBE With {.IdModulo = CInt(r("idmodulo")), .Codigo = CInt(r("codigo")), .TipoAcceso = CInt(r("tipo_acceso"))})
            Next
            BE.Detalles = lineas
            ' Grabar returns the id of the saved record, which is kept in _Id_Registro.
            _Id_Registro = Erp_Acceso_BL.Grabar(BE)
            AlertControl1.Show(Me, "Grabar", "Se grabaron los accesos del grupo: " & cbGrupo.Text, "Ok", My.Resources.ok)
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' GetTempFileName creates an empty file. The suffix gives a separate path such as
        ' "tmpA1.tmp_Accesos.xls", and the alert reports that path.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName & "_Accesos.xls"
        GridView2.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal: " & ruta, "OK", My.Resources.ok)
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
