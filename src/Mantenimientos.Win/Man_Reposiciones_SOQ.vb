' Shows a grid of SOQ replenishment records and lets the user refresh it or export it to Excel,
' with toolbar buttons shown according to the user's permissions. On load, Inicio first sets
' button visibility from Idmodulo through Valida_Usuario, then fills the grid through Actualizar.
' The toolbar buttons and the grid double-click route into the public Salir, Nuevo, Editar,
' Exportar, Actualizar and Auditoria methods. The last table loaded is kept in TB.
Imports TelviZo
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Math
Imports DevExpress.XtraBars
Public Class Man_Reposiciones_SOQ
    ''' <summary>
    ''' Backs Idmodulo, which is read only by Valida_Usuario during Load, so callers must set it
    ''' before the form is shown.
    ''' </summary>
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the table from the last successful Actualizar call and is the grid's data source.
    ''' </summary>
    Dim TB As DataTable

    Sub New()

        InitializeComponent()

    End Sub

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub


    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' A double-click on the grid has the same effect as the Edit toolbar button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick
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

    ''' <summary>
    ''' Idmodulo picks which program's permissions govern the four buttons. Any value other than the
    ''' two cases leaves visibility as set in the designer. IIf evaluates both branches and returns
    ''' Object, which is then converted to BarItemVisibility.
    ''' </summary>
    Sub Valida_Usuario()
        Try

            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Reposiciones_Config_SOQ, Definiciones.eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Reposiciones_Config_SOQ, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Reposiciones_Config_SOQ, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Reposiciones_Config_SOQ, Definiciones.eTipoAcceso.Visualizar), BarItemVisibility.Always, BarItemVisibility.Never)


                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Reposiciones_SOQ, Definiciones.eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Reposiciones_SOQ, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Reposiciones_SOQ, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Reposiciones_SOQ, Definiciones.eTipoAcceso.Visualizar), BarItemVisibility.Always, BarItemVisibility.Never)

            End Select
        Catch ex As Exception
            ' A failing permission lookup leaves the buttons not yet processed at their current
            ' visibility and shows an alert instead of throwing.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Permissions are applied before the data loads, so the toolbar is already correct when the
    ''' grid fills.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try


            ' If the listing call throws, TB and the grid keep their previous contents and only
            ' the alert is shown.
            TB = Reposiciones_SOQ_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            ' Column widths are refitted after each rebind so they match the newly loaded data.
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
        ' GetTempFileName creates an empty temp file. For example, a temp name "tmpA1.tmp" yields
        ' the export path "tmpA1.tmp_Reposiciones_SOQ.xls".
        Dim tempfile As String = My.Computer.FileSystem.GetTempFileName
        Dim filename As String = tempfile + "_Reposiciones_SOQ.xls"
        ' Only the placeholder created by GetTempFileName is deleted. The export goes to the
        ' suffixed path.
        System.IO.File.Delete(tempfile)
        Me.GridView2.ExportToXls(filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with .xls.
        Process.Start(filename)
    End Sub

    Public Sub Auditoria()
    End Sub
End Class
