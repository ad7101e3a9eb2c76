' Shows local records from ReposicionesLocal_BL in a DevExpress grid and sends toolbar and grid
' events to the methods in the Metodos region. Actualizar is the one refresh path: it reloads TB,
' trims the last character from the two role columns and rebinds the grid. Inicio calls it, Nuevo
' calls it every time, and Editar and Anular call it only on their success paths. TB is shared
' with the new-record dialog. Editing and annulling act on the focused row's idlocal.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class ReposicionesLocal
    ''' <summary>
    ''' Holds the table loaded by the latest Actualizar call. It is the grid's data source and is
    ''' handed to the new-record dialog, and each refresh replaces it.
    ''' </summary>
    Dim TB As DataTable

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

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

    ''' <summary>
    ''' Double-click goes through Editar, so it obeys the same visibility and enabled checks on
    ''' btnEditar.
    ''' </summary>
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


#Region "Metodos"

    Sub Valida_Usuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Sub Inicio()
        Try
            ' The next steps give GridView2's first format rule a background colour and a
            ' strike-through Tahoma font. The colour comes from id_color in the first TB_Estados
            ' row whose codigo_estado is '05'. If no row matches, Arr1(0) throws, and the catch
            ' shows the alert without ever reaching Actualizar.
            Valida_Usuario()
            '-----------------------------------
            Dim Arr1() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
            '-----------------------------------
            Me.GridView2.FormatRules(0).RuleCast(Of DevExpress.XtraEditors.FormatConditionRuleValue)().Appearance.BackColor = Color.FromArgb(CInt(Arr1(0).Item("id_color")))
            Me.GridView2.FormatRules(0).RuleCast(Of DevExpress.XtraEditors.FormatConditionRuleValue)().Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        Try
            TB = ReposicionesLocal_BL.Listar_Todos("")
            'Inicio: 2015-04-01 ¿Porque algunos almacenes traían la coma al final? En Oracle: rol_pedido = dbo.get_roles(idalmacen, ','),
            For Each row As DataRow In TB.Rows
                'rol_despacho
                If row("rol_despacho").ToString.Length > 0 Then
                    ' Removes the last character of any non-empty value, whatever that character
                    ' is; for example 'A,B,' becomes 'A,B'. Null cells turn into an empty string
                    ' through ToString and are left alone. rol_pedido gets the same treatment
                    ' below.
                    row("rol_despacho") = row("rol_despacho").ToString.Substring(0, row("rol_despacho").ToString.Length - 1)
                End If
                'rol_pedido
                If row("rol_pedido").ToString.Length > 0 Then
                    row("rol_pedido") = row("rol_pedido").ToString.Substring(0, row("rol_pedido").ToString.Length - 1)
                End If
            Next
            'Fin: 2015-04-01 ¿Porque algunos almacenes traían la coma al final?  En Oracle: rol_pedido = dbo.get_roles(idalmacen, ','),
            GridControl1.DataSource = TB
            ' Sizing runs after binding, so the column widths fit the trimmed values.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Nuevo()
        Dim frm As New ReposicionesLocalEdit
        frm.flag_nuevo = True
        frm.TBLocal = TB
        frm.ShowDialog()
        ' The reload happens once the modal dialog closes, whether or not anything was saved.
        ' Editar, by contrast, checks the dialog's Tag first.
        Actualizar()
    End Sub
    Sub Editar()
        ' Editing runs only when btnEditar is visible with the Always setting and is enabled, so
        ' hiding or disabling the button also stops double-click editing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' An idlocal of 0 counts as no selection and shows the error alert.
            If GridView2.GetFocusedRowCellValue("idlocal") <> 0 Then
                Dim frm As New ReposicionesLocalEdit
                frm.idlocal = GridView2.GetFocusedRowCellValue("idlocal")
                frm.flag_nuevo = False
                frm.ShowDialog()
                ' Only a Tag of "1" triggers a reload; any other Tag leaves the grid as it is.
                If frm.Tag = "1" Then
                    Actualizar()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Adding the suffix
        ' produces a separate path, such as one ending in .tmp_Reposiciones_Local.xls, and that is
        ' the file ExportToXls writes.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_Reposiciones_Local.xls"

        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program registered for .xls.
        System.Diagnostics.Process.Start(archivo)
    End Sub
    Sub Auditoria()

    End Sub
    Sub Anular()
        Try
            ' Needs a positive idlocal; zero or a negative value shows the no-selection alert.
            If GridView2.GetFocusedRowCellValue("idlocal") > 0 Then
                ' Rows whose CODIGO_ESTADO is already '05' are passed over with no message.
                If GridView2.GetFocusedRowCellValue("CODIGO_ESTADO") <> "05" Then
                    Dim frm As New Mensaje_Confirmacion
                    frm.Titulo = "Pregunta"
                    frm.Mensaje = "¿Esta seguro de anular el Local " & GridView2.GetFocusedRowCellValue("local") & "?"
                    frm.ShowDialog()
                    If frm.Respuesta = True Then
                        ' Sends both idlocal and idempresa from the focused row. A False result
                        ' shows the denial alert and leaves the grid unchanged.
                        If ReposicionesLocal_BL.Anular(GridView2.GetFocusedRowCellValue("idlocal"), GridView2.GetFocusedRowCellValue("idempresa")) = True Then
                            AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", (My.Resources.accept))
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", (My.Resources.problema))
                        End If
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "Denegado", (My.Resources.problema))
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region


    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

End Class
