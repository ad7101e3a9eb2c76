' Lists commercial zones in a grid and opens dialogs to add, edit, audit, export or print them. On
' load, Valida_Usuario reads Idmodulo to choose which permission program governs the toolbar, then
' Actualizar fills the shared table TB and binds it to the grid. Nuevo and Editar hand TB and a
' record id to Man_Zona_Comercial_Edit, and reload the grid once the modal dialog closes. Idmodulo
' has to be set before the form loads, because the permission check runs only once, during Load.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms
Public Class Man_Zona_Comercial
    Dim _idmodulo As Integer
    ''' <summary>
    ''' Holds the last list loaded by Actualizar. The edit dialog receives this same reference
    ''' through TBZonas.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Read only by Valida_Usuario. A value other than 22 or 28 leaves the toolbar buttons as the
    ''' designer set them.
    ''' </summary>
    Property Idmodulo() As Integer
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
    ''' <summary>
    ''' Each button is shown (Always) or hidden (Never) according to UsuarioBL.EsAccesible for one
    ''' access type. Case 22 checks ZonasAddNew and case 28 checks ZonasComercialAddNew.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasAddNew, Definiciones.eTipoAcceso.AddNew), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasAddNew, Definiciones.eTipoAcceso.Write), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasAddNew, Definiciones.eTipoAcceso.Export), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasAddNew, Definiciones.eTipoAcceso.ConsultarAuditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasComercialAddNew, Definiciones.eTipoAcceso.AddNew), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasComercialAddNew, Definiciones.eTipoAcceso.Write), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasComercialAddNew, Definiciones.eTipoAcceso.Export), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ZonasComercialAddNew, Definiciones.eTipoAcceso.ConsultarAuditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The permission check runs before the data load. A failure in either step is shown as an
    ''' alert instead of stopping the form.
    ''' </summary>
    Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' TB is replaced rather than refilled. Dialogs opened later get the new table, and the columns
    ''' are re-fitted to the freshly bound rows.
    ''' </summary>
    Sub Actualizar()
        Try
            TB = Zonas_Comercial_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Id_Registro 0 is what marks a new record for the edit dialog. ShowDialog blocks, so the
    ''' refresh happens only after the dialog closes.
    ''' </summary>
    Sub Nuevo()
        Dim FR = New Man_Zona_Comercial_Edit
        FR.Id_Registro = 0
        FR.TBZonas = TB
        FR.ShowDialog()
        Actualizar()
    End Sub
    ''' <summary>
    ''' Double-clicking the grid also comes here, so the visible-and-enabled check keeps users
    ''' without write access from opening the editor that way.
    ''' </summary>
    Sub Editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
            ' The focused row must have a positive idzona, which becomes the dialog's Id_Registro.
            ' Otherwise only an alert is shown.
            If GridView2.GetFocusedRowCellValue("idzona") > 0 Then
                Dim FR = New Man_Zona_Comercial_Edit
                FR.Id_Registro = GridView2.GetFocusedRowCellValue("idzona")
                FR.TBZonas = TB
                FR.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Exportar()
        Dim destino As String
        ' GetTempFileName creates a unique temp file, and the suffix is appended to its full path.
        ' For example, a temp name ending "tmpA1.tmp" gives an export path ending
        ' "tmpA1.tmp_Zona.xls".
        destino = My.Computer.FileSystem.GetTempFileName & "_Zona.xls"
        GridView2.ExportToXls(destino)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        Process.Start(destino)
    End Sub
    Sub Auditoria()
        ' The row is checked through idzona, but the viewer receives the row's idauditoria value.
        If GridView2.GetFocusedRowCellValue("idzona") > 0 Then
            Dim FM = New Ver_Auditoria
            FM.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            FM.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        ' Builds a one-zone report from Zonas_BL. For a focused idzona of 15, the filter passed is
        ' "idzona=15". The report's own connection string is set from General.Conexion before its
        ' data source is replaced.
        If GridView2.GetFocusedRowCellValue("idzona") > 0 Then
            Dim tbl = Zonas_BL.Listar_Todos("idzona=" & CInt(GridView2.GetFocusedRowCellValue("idzona")))
            Dim rptFicha As New Reportes.Win.RPTZona
            rptFicha.SqlConnection1.ConnectionString = General.Conexion
            rptFicha.DataSource = tbl
            rptFicha.ShowPreview()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
