' Shows the operators in a DevExpress grid and sends toolbar and grid events to public action
' methods. Load calls Inicio, which first sets button visibility from the user's access rights and
' then fills the grid through Actualizar. The table TB is the shared state: Actualizar replaces it
' on every reload, and Nuevo and Editar pass it to the edit dialog and reload after the dialog
' closes. Editar, Auditoria and printing act on the grid's focused row, chosen by its idoperador
' cell.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports Reportes.Win

Public Class Man_Operadores
    ''' <summary>
    ''' Selects which branch of access rights Valida_Usuario applies, so it must be set before the
    ''' form loads for Inicio to use it.
    ''' </summary>
    Dim _idmodulo As Integer
    ''' <summary>
    ''' Holds the last table returned by Operadores_BL.Listar_Todos; it is bound to the grid and
    ''' handed to the edit dialog.
    ''' </summary>
    Dim TB As New Data.DataTable


    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property



    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    ' BOTONERA
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Salir()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Me.Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Me.Editar()
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Me.Editar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Me.Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Me.Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Me.Auditoria()
    End Sub

    'ACCIONES
    Public Sub Valida_Usuario()
        ' Valida si tiene acceso
        Try
            btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            ' Only 22 and 28 are handled; any other value leaves Nuevo, Editar and Exportar at
            ' their designer visibility, while audit and print stay hidden either way.
            Select Case Idmodulo
                Case 22
                    ' IIf maps each EsAccesible result to Always or Never, so a denied right hides
                    ' the button rather than disabling it.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MANOPERADORES, eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MANOPERADORES, eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MANOPERADORES, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)

                Case 28
                    ' This branch checks LISTADESERVICIOS rights and the Nuevo access type in
                    ' place of Agregar.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.LISTADESERVICIOS, eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.LISTADESERVICIOS, eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.LISTADESERVICIOS, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)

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
            ' Each called method catches its own errors, so a failed rights check still lets the
            ' grid load.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        Try
            ' An empty filter lists every operator; the print handler passes the same method an
            ' expression such as idoperador=7.
            TB = Operadores_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            ' Columns are refitted after every rebind because the table is replaced rather than
            ' updated.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim frm As New Mantenimientos.Win.Man_Operadores_Edit
        ' Editar passes the focused row's idoperador here, and Nuevo passes 0.
        frm.Id_Registro = 0
        frm.TBOperadores = TB
        frm.ShowDialog()
        ' The grid reloads once the modal dialog closes, whether or not anything was saved.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Editing runs only when the button is both shown and enabled, so rights hidden by
        ' Valida_Usuario also block editing by double-click.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A focused idoperador of 0 or less counts as no selection.
            If GridView2.GetFocusedRowCellValue("idoperador") > 0 Then
                Dim frm As New Mantenimientos.Win.Man_Operadores_Edit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idoperador")
                frm.TBOperadores = TB
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty file; deleting it keeps just the unique name, which
        ' gets a suffix, so tmpA1.tmp becomes tmpA1.tmp_operador.xls.
        Dim tmp As String = My.Computer.FileSystem.GetTempFileName
        My.Computer.FileSystem.DeleteFile(tmp)
        Dim fic As String = tmp + "_operador.xls"
        GridView2.ExportToXls(fic)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        Process.Start(fic)
    End Sub
    Public Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("idoperador") > 0 Then
            Dim frm As New Ver_Auditoria
            ' The selection test reads idoperador, but the dialog receives the row's idauditoria
            ' value.
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    '' Impresion
    Private Sub btImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        If GridView2.GetFocusedRowCellValue("idoperador") > 0 Then
            Dim DsReporte As New DataSet

            Dim dt As DataTable
            ' Builds the filter from the focused row's id, for example idoperador=7.
            dt = Operadores_BL.Listar_Todos("idoperador=" & GridView2.GetFocusedRowCellValue("idoperador"))

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
