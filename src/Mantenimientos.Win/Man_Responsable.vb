' Windows form that lists Responsable records in a grid and opens Man_Responsable_Edit to create
' or change them. On load it colours two grid format conditions from the state table, then fills
' the grid. Toolbar buttons and grid double-click route into a few action methods. Each of those
' methods reloads the list after its modal dialog closes, and the loaded DataTable is handed to
' the edit dialog.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Responsable

    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the list last loaded by Actualizar and is passed to each edit dialog; each reload
    ''' replaces it with a new table.
    ''' </summary>
    Dim TB As New DataTable

#Region "Barra de Navegacion"

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub


#End Region

    Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Close()
    End Sub

    Sub Inicio()
        Dim row As DataRow()
        Try
            Call Valida_Usuario()
            ' Each lookup takes the first state row with the given code; if none matches, row(0)
            ' throws, the alert is shown and Actualizar below is skipped, leaving the grid empty.
            row = General.TB_Estados.Select("codigo_estado='01'")
            ' The id_color value is read as an ARGB integer; GridView2 must already define format
            ' conditions 0 and 1 for states 01 and 02.
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(row(0).Item("id_color"))

            row = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(row(0).Item("id_color"))

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()

        Try
            ' Assigning a new table rather than refilling the old one means a dialog opened
            ' afterwards gets the fresh data.
            TB = Responsable_BL.Listar_Todos
            GridControl1.DataSource = TB
            ' Column widths are fitted after binding so they match the rows just loaded.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim myFrmReg As New Man_Responsable_Edit
        ' Id_Registro 0 opens the dialog for a new record, while Editar passes the focused row's
        ' id.
        myFrmReg.Id_Registro = 0
        myFrmReg.TBResponsable = TB
        ' ShowDialog blocks until the dialog closes, so the reload below runs only after any save.
        myFrmReg.ShowDialog()
        Actualizar()
    End Sub

    Sub Editar()
        ' Grid double-click also reaches here, so this check makes the hidden or disabled Edit
        ' button block both ways of editing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A focused id of 0 or less falls through to the alert instead of opening the editor.
            If GridView2.GetFocusedRowCellValue("idresponsable") > 0 Then
                Dim myFrmReg As New Man_Responsable_Edit
                myFrmReg.Id_Registro = GridView2.GetFocusedRowCellValue("idresponsable")
                myFrmReg.TBResponsable = TB
                myFrmReg.ShowDialog()
                Actualizar()

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub

    Sub Exportar()

        Dim archivo As String
        ' GetTempFileName returns the path of a new temp file; appending a suffix forms a
        ' different name, for example ending in .tmp_Responsable.xls.
        archivo = My.Computer.FileSystem.GetTempFileName & "_" & "Responsable.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start opens the file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(archivo)

    End Sub

    Sub Auditoria()

        ' The check uses idresponsable, but the dialog is given the focused row's idauditoria
        ' value.
        If GridView2.GetFocusedRowCellValue("idresponsable") > 0 Then
            Dim myFrmReg As New Ver_Auditoria
            myFrmReg.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            myFrmReg.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

End Class
