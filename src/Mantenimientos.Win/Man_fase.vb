' Lists phases in a grid and lets the user add, edit, export to Excel or view the audit trail of
' the selected one. On load, Inicio sets toolbar visibility from the user's access rights, colors
' the grid's two format conditions from state colors, then fills the grid through Actualizar. The
' DataTable TB is shared: it is the grid's data source and is handed to the edit dialog by Nuevo
' and Editar. Every dialog is shown modally and followed by Actualizar, so the grid is reloaded
' after it closes.
Imports TelviZo

Public Class Man_fase
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the last result of Fases_BL.Listar_Todos; Actualizar replaces it and Nuevo and Editar
    ''' pass it to the edit dialog.
    ''' </summary>
    Private TB As New DataTable

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' A granted right yields 0 and a denied one 1. Editar compares btnEditar against
            ' BarItemVisibility.Always, so a hidden Edit button also blocks editing by
            ' double-click.
            Me.btnNuevo.Visibility = IIf(Businesslogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.frmFases, BusinessEntities.Definiciones.eTipoAcceso.Nuevo) = True, 0, 1)
            Me.btnEditar.Visibility = IIf(Businesslogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.frmFases, BusinessEntities.Definiciones.eTipoAcceso.Modificar) = True, 0, 1)
            Me.btnExportar.Visibility = IIf(Businesslogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.frmFases, BusinessEntities.Definiciones.eTipoAcceso.Exportar) = True, 0, 1)
            Me.btnAuditoria.Visibility = IIf(Businesslogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.frmFases, BusinessEntities.Definiciones.eTipoAcceso.Auditoria) = True, 0, 1)
        Catch ex As Exception
            ' If one access check throws, the buttons after it keep their design-time visibility.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()
            Dim oColorRow() As DataRow
            ' The state row with code '01' colors the first format condition and '02' the second.
            ' If either code has no row, oColorRow(0) throws, the catch shows the alert and
            ' Actualizar is skipped, leaving the grid empty.
            oColorRow = BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            ' The id_color value is read as an ARGB integer by Color.FromArgb.
            Me.GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(oColorRow(0).Item("id_color"))
            oColorRow = BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            Me.GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(oColorRow(0).Item("id_color"))
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        Try
            ' If the load throws, TB and the grid keep their previous contents.
            TB = Businesslogic.Fases_BL.Listar_Todos()
            Me.GridControl1.DataSource = TB
            Me.GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim oForm As New Man_fase_Edit
        ' Passes 0 where Editar passes an existing IdFase greater than zero.
        oForm.Id_Registro = 0
        oForm.TBFases = TB
        oForm.ShowDialog()
        oForm.Dispose()
        Actualizar()
    End Sub
    Public Sub Editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' Only a focused row whose IdFase is greater than zero opens the dialog; otherwise the
            ' user gets the no-selection alert.
            If Me.GridView2.GetFocusedRowCellValue("IdFase") > 0 Then
                Dim oForm As New Man_fase_Edit
                oForm.Id_Registro = Me.GridView2.GetFocusedRowCellValue("IdFase")
                oForm.TBFases = TB
                oForm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending "_Fases.xls"
        ' gives a new path next to it, so the export does not write over that file.
        Dim fic As String = My.Computer.FileSystem.GetTempFileName & "_Fases.xls"
        GridView2.ExportToXls(fic)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the application associated with .xls files.
        Process.Start(fic)
    End Sub

    Public Sub Auditoria()
        ' The selection check uses IdFase, but the audit dialog receives the row's idauditoria
        ' value.
        If Me.GridView2.GetFocusedRowCellValue("IdFase") > 0 Then
            Dim oForm As New Ver_Auditoria
            oForm.Id_Registro = Me.GridView2.GetFocusedRowCellValue("idauditoria")
            oForm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
