' Lists machinery records in a DevExpress grid and runs new, edit, export, audit and void actions
' on the focused row. Loading the form calls Inicio, which runs Valida_Usuario, colors two grid
' format conditions from state rows and then fills the grid through Actualizar. Each action that
' opens a modal dialog or voids a record calls Actualizar afterwards, so the grid is reloaded from
' ConsumoMaquinaria_BL.traerMaquinarias. The selection comes from the focused row's idmaquinaria
' and idauditoria columns.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic

Public Class Maquinarias

    ''' <summary>
    ''' Module id set by the caller; Valida_Usuario branches on it, so it must be set before the
    ''' form loads.
    ''' </summary>
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
#Region "Incio"

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' Goes through Editar, so a double-click obeys the same visibility and enabled checks as the
    ''' edit button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcMaquinarias.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Public Sub Valida_Usuario()
        Try
            Select Case Idmodulo
                Case 28 'inventario

                Case Else

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()

        Try
            Valida_Usuario()
            Dim row() As DataRow
            ' Format condition 0 takes its back color from the id_color of the state with code 02,
            ' and condition 1 takes it from code 05. If either state is missing, row(0) throws,
            ' the alert is shown, and Actualizar is skipped, so the grid stays empty.
            row = TB_Estados.Select("codigo_estado='02'")
            gvMaquinarias.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(row(0).Item("id_color")))
            Dim row1() As DataRow
            row1 = TB_Estados.Select("codigo_estado='05'")
            gvMaquinarias.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(row1(0).Item("id_color")))

            Me.Actualizar()
        Catch ex As Exception 'y por si hubiera error
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Actualizar()

        Try
            ' Rebinds the whole data source on every call, so changes made in a dialog show up
            ' without editing rows one by one.
            gcMaquinarias.DataSource = ConsumoMaquinaria_BL.traerMaquinarias
            gvMaquinarias.BestFitColumns()
        Catch ex As Exception 'y por si hubiera error
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()
        Dim frm As New MaquinariasEdit
        ' Passes 0 where Editar passes the positive id of the focused row.
        frm.Id_Registro = 0
        frm.ShowDialog()
        Actualizar()
    End Sub


    Public Sub Editar()
        ' Editing only happens while the edit button is both always visible and enabled. If either
        ' check fails, nothing happens and no message is shown.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' The id must be greater than zero to count as a selection. Anything else shows the
            ' alert instead of opening the dialog.
            If gvMaquinarias.GetFocusedRowCellValue("idmaquinaria") > 0 Then
                Dim frm As New MaquinariasEdit
                frm.Id_Registro = CInt(gvMaquinarias.GetFocusedRowCellValue("idmaquinaria"))
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates a file and returns its path. Appending the suffix gives a
        ' second, new path, for example tmpA1.tmp_Marcas.xls, and the export writes there.
        Dim Temporary_File_Name = My.Computer.FileSystem.GetTempFileName + "_Marcas.xls"
        gvMaquinarias.ExportToXls(Temporary_File_Name)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the application that the system associates with .xls.
        Process.Start(Temporary_File_Name)
    End Sub


    Public Sub Auditoria()
        ' Uses the audit id, not the machine id, to decide whether a row is selected.
        If gvMaquinarias.GetFocusedRowCellValue("idauditoria") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = CInt(gvMaquinarias.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

#End Region


    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Public Sub anular()
        Try
            If Not (gvMaquinarias.GetFocusedRowCellValue("idmaquinaria") > 0) Then
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                Exit Sub
            End If
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar la Maquina seleccionada?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' Sends both the machine id and its audit id. The grid is reloaded only when the
                ' call returns True, so a failed void leaves the list unchanged.
                If (ConsumoMaquinaria_BL.anulado(CInt(gvMaquinarias.GetFocusedRowCellValue("idmaquinaria")), CInt(gvMaquinarias.GetFocusedRowCellValue("idauditoria")))) Then
                    Actualizar()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
