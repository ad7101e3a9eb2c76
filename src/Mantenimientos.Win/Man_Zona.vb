' Lists zones in a grid and lets the user add, edit, export, audit and print them. On load, Inicio
' first sets toolbar visibility from the user's access rights for the module in Idmodulo, then
' Actualizar fills the form-level table TB from Zonas_BL and binds it to GridControl1. Nuevo and
' Editar open Man_Zona_Edit modally with a record id and TB, then reload the grid. Editar,
' Auditoria and printing all act on the idzona of the focused row in GridView2.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Public Class Man_Zona
    ''' <summary>
    ''' Module number read by Valida_Usuario; it must be set before the form loads, because Load
    ''' triggers that check.
    ''' </summary>
    Dim _idmodulo As Integer
    ''' <summary>
    ''' Latest zone list. Actualizar replaces it, and the edit form receives this same reference.
    ''' </summary>
    Dim TB As New DataTable
    Public Property Idmodulo As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Load runs Inicio, so permissions and data are in place before the user can act.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub 'Formload
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub 'Salir
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub 'Salir
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub 'Nuevo
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub 'Editar
    ''' <summary>
    ''' Double-clicking a row goes through the same Editar checks as the toolbar button, so a hidden
    ''' Editar button also blocks editing by double-click.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub 'Editar
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub 'Exportar a Excel
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub 'Actualizar
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub 'Auditoria
    'Metodos Iniciales-------------------------------------------------------------------------------------------------------------------
    Sub Valida_Usuario()
        Try
            ' Only modules 22 and 28 are handled; any other value leaves the buttons with their
            ' designer visibility.
            Select Case Idmodulo
                Case 22 'SI ES MODULO VENTAS
                    ' IIf yields 0 when access is granted and 1 otherwise. As DevExpress
                    ' BarItemVisibility values these are Always and Never, which Editar later
                    ' tests.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Cliente, Definiciones.eTipoAcceso.Crear), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Cliente, Definiciones.eTipoAcceso.Modificar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Cliente, Definiciones.eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Cliente, Definiciones.eTipoAcceso.Auditoria), 0, 1)
                Case 28 'SI ES MODULO CONFIGURACION
                    ' This branch checks the Marca program and uses Insertar rather than Crear for
                    ' the new button.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Marca, Definiciones.eTipoAcceso.Insertar), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Marca, Definiciones.eTipoAcceso.Modificar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Marca, Definiciones.eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Marca, Definiciones.eTipoAcceso.Auditoria), 0, 1)
            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub 'Validar accesos al programa
    Sub Salir()
        Me.Close()
    End Sub 'Salir
    Sub Inicio()
        Try
            ' Visibility is set before the data loads, so Editar's visibility test reflects the
            ' user's rights from the first interaction.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub 'Inicio
    'Metodos Principales-----------------------------------------------------------------------------------------------------------------
    Sub Actualizar()
        'Actualiza la pagina
        Try
            ' An empty filter returns every zone, whereas the print handler passes a filter to get
            ' a single row.
            TB = Zonas_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub 'Actualizar
    Sub Nuevo()
        'Abre pagina para agregar un nuevo registro
        Dim F_Edit As New Man_Zona_Edit
        ' Id 0 is passed for a new zone, while Editar only passes ids above zero.
        F_Edit.Id_Registro = 0
        F_Edit.TBZonas = TB
        F_Edit.ShowDialog()
        F_Edit.Dispose()
        ' The grid reloads after the dialog closes, whatever the outcome, so changes made in the
        ' editor appear.
        Actualizar()
    End Sub 'Nuevo
    Sub Editar()
        'Abre la pagina para editar el registro seleccionado
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' The focused row's idzona must be above zero; otherwise an alert reports that no
            ' record is selected.
            If GridView2.GetFocusedRowCellValue("idzona") > 0 Then
                Dim F_Edit As New Man_Zona_Edit
                F_Edit.Id_Registro = GridView2.GetFocusedRowCellValue("idzona")
                F_Edit.TBZonas = TB
                F_Edit.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub 'Editar
    Sub Exportar()
        'Exporta todo al Documento de Excel
        Dim NombreArchivo As String
        ' GetTempFileName creates an empty .tmp file. The suffix makes a separate name, so that
        ' file is removed once the export is written. The .xls ending lets Process.Start open the export in the associated
        ' program.
        Dim ArchivoTemporal As String = My.Computer.FileSystem.GetTempFileName()
        NombreArchivo = ArchivoTemporal & "_Zona" & ".xls"
        ' The export is taken from GridView2 rather than from TB.
        GridView2.ExportToXls(NombreArchivo)
        My.Computer.FileSystem.DeleteFile(ArchivoTemporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(NombreArchivo)
    End Sub 'Exportar a Excel
    Sub Auditoria()
        ' The idzona check only confirms that a row is focused; the audit form receives that row's
        ' idauditoria value.
        If GridView2.GetFocusedRowCellValue("idzona") > 0 Then
            Dim F_Edit As New Ver_Auditoria
            F_Edit.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            F_Edit.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub 'Auditoria
    Private Sub btImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        'Imprime el registro seleccionado
        If GridView2.GetFocusedRowCellValue("idzona") > 0 Then
            Dim Ds As New DataSet
            Dim dt As DataTable
            ' For a focused id of 5 this builds the filter "idzona=5", so only that zone is loaded
            ' for the report.
            dt = Zonas_BL.Listar_Todos("idzona=" & CInt(GridView2.GetFocusedRowCellValue("idzona")))
            Dim Rpt As New RPTZona
            ' The report uses General.Conexion for its connection and takes the freshly filtered
            ' table as its data source, not the grid's TB.
            Rpt.SqlConnection1.ConnectionString = General.Conexion
            Rpt.DataSource = dt
            Rpt.ShowPreview()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
