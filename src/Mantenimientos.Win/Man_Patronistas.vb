' A maintenance form shows every record from Patronistas_BL.Listar_Todos in a DevExpress grid.
' Toolbar buttons, the exit button and grid double-clicks all call shared routines. The grid's
' data table lives in the TB field. Actualizar reloads it when the form loads and after each
' dialog closes, and the edit dialog is given it so it sees the current rows. Editing and the
' audit view both need a positive codigo_patronista on the focused row, and exporting writes the
' grid to a temporary file and opens it.
Imports TelviZo.BusinessLogic

Public Class Man_Patronistas
    ''' <summary>
    ''' Holds the last loaded list and is replaced on every Actualizar call, so the edit dialog
    ''' always receives whatever was loaded most recently.
    ''' </summary>
    Dim TB As New DataTable
    Property Idmodulo As Integer
#Region "Botones"
    '**********EVENTOS PARA LOS BOTONES  ************
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    '**********EVENTOS PARA LOS BOTONES  ************
#End Region

#Region "Propiedades"
    Public Sub Valida_Usuario()
        Try
          
           
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            ' If loading or binding fails, an alert is shown instead of the error propagating, and
            ' the grid keeps its previous data source.
            TB = Patronistas_BL.Listar_Todos
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try

    End Sub

    Public Sub Nuevo()
        Dim formu As New Man_Patronistas_Edit
        ' Passes an Id_Registro of 0 here, while Editar passes the focused row's positive code.
        formu.Id_Registro = 0
        formu.TBPatronistas = TB
        formu.ShowDialog()
        ' Reloads after the modal dialog closes, whether or not anything was saved.
        Actualizar()
    End Sub

    Public Sub Editar()
        ' Grid double-clicks also come through here, so editing is blocked whenever the toolbar
        ' edit button is hidden or disabled.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' Only a positive code opens the dialog; any other value falls through to the error
            ' alert.
            If GridView2.GetFocusedRowCellValue("codigo_patronista") > 0 Then
                Dim formu As New Man_Patronistas_Edit
                formu.Id_Registro = GridView2.GetFocusedRowCellValue("codigo_patronista")
                formu.TBPatronistas = TB
                formu.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file, and appending the suffix gives a separate
        ' path, e.g. tmpA1.tmp becomes tmpA1.tmp_Patronistas.xls.
        Dim Fichero As String = My.Computer.FileSystem.GetTempFileName & "_Patronistas.xls"
        GridView2.ExportToXls(Fichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls files.
        Process.Start(Fichero)
    End Sub

    Public Sub Auditoria()
        ' Gates on the row's patronista code but passes its idauditoria value to the audit view.
        If GridView2.GetFocusedRowCellValue("codigo_patronista") > 0 Then
            Dim formu As New Ver_Auditoria
            formu.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            formu.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
        End If
    End Sub
#End Region

End Class
