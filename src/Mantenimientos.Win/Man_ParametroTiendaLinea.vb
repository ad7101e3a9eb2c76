' Shows the online-store parameters in a grid and lets the user refresh the list or export it to
' Excel, with toolbar buttons shown or hidden by the user's rights. Toolbar, button and grid
' events are all routed to public methods. On load, Inicio first sets button visibility for the
' module in Idmodulo and then fills the grid through Actualizar. Errors are shown to the user in
' AlertControl1 rather than raised to the caller.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities

Public Class Man_ParametroTiendaLinea
    ''' <summary>
    ''' Chooses which program's permissions Valida_Usuario checks. It must be set before the form
    ''' loads, because the Load handler reads it.
    ''' </summary>
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Despite its name, this handles this form's own Load event.
    ''' </summary>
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
    Public Sub Valida_Usuario()
        Try
            ' Only 22 and 28 are handled. Any other value leaves every button at its designer
            ' visibility.
            Select Case Idmodulo
                Case 22                  '5017 Parámteros de Tienda Línea
                    ' IIf returns 0 (BarItemVisibility.Always) when EsAccesible is true and 1
                    ' (Never) otherwise. For example, a user without Exportar rights on this
                    ' program gets 1, which hides btnExportar.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.AnalisisParametros, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.No_Accesible), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.AnalisisParametros, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Actualizar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.AnalisisParametros, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.AnalisisParametros, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Importar), 0, 1)
                Case 28               '5065 Parámteros de Tienda Línea
                    ' Same four checks as module 22, but against the ParametrosTiendaLinea program
                    ' instead of AnalisisParametros.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.ParametrosTiendaLinea, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.No_Accesible), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.ParametrosTiendaLinea, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Actualizar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.ParametrosTiendaLinea, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.ParametrosTiendaLinea, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Importar), 0, 1)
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
            ' Valida_Usuario and Actualizar each catch their own exceptions, so a failed
            ' permission check still lets the grid load.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Holds the table from the latest Actualizar call and is replaced on every refresh.
    ''' </summary>
    Dim TB As DataTable
    Public Sub Actualizar()
        Try
            TB = ParametroTiendaLinea_BL.Listar_Todos("")
            ' Rebinding replaces the grid's previous rows. BestFitColumns then resizes the columns
            ' to fit the new content.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
    End Sub
    Public Sub Editar()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a new, distinct path, so each export writes its own file beside that one.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName + "_ParametroTiendaLinea.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program is registered for .xls. Nothing here catches
        ' errors, so export or launch failures reach the click handler.
        Process.Start(archivo)
    End Sub
    Public Sub Auditoria()
    End Sub
End Class
