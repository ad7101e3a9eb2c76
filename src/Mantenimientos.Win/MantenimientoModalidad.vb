' A form that lists modalidad records in a grid and routes each toolbar click to a routine. On
' load, Inicio calls Valida_Usuario and then Actualizar, which fills the shared table TB and binds
' it to GridControl1. Nuevo and Editar open MantenimientoModalidadEdit modally, passing it a
' record id and TB, and reload the grid once it closes. Exportar writes the grid to a temporary
' Excel file and opens it. Auditoria opens Ver_Auditoria for the focused row.
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessLogic.Modalidad_BL
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports Utilitarios.Utils
Imports Utilitarios.Impresiones

Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities
Imports DevExpress.Export
Imports DevExpress.XtraPrintingLinks

Public Class MantenimientoModalidad

    ''' <summary>
    ''' Backing field for Idmodulo. No other code in this form reads it.
    ''' </summary>
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the table from the last Listar_Todos call and is replaced on every Actualizar. The
    ''' same instance is handed to the edit form as TBmodalidad, so that form sees the rows as of
    ''' the last refresh.
    ''' </summary>
    Dim TB As New DataTable

#Region "IdModulo Mesa y Cuentas"
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
#End Region

#Region "RANGO VALIDAR USUARIO"
    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema) 'Image 
        End Try
    End Sub
#End Region

#Region "RANGO SALIR"
    'metodo salir
    Public Sub Salir()
        Me.Close()
    End Sub
#End Region

#Region "RANGO INICIO"
    Public Sub Inicio()

        Try
            ' Runs before Actualizar, so the grid is filled only after this call returns without
            ' throwing.
            Valida_Usuario()

            'Asigna metodo listar
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema) 'Image 
        End Try


    End Sub
#End Region

#Region "RANGO LISTAR Y ACTUALIZAR"
    Public Sub Actualizar()
        Try
            TB = Listar_Todos("")
            GridControl1.DataSource = TB
            ' Column widths are refitted after every rebind so they match the newly loaded values.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema) 'Image
        End Try

    End Sub

#End Region

#Region "RANGO NUEVO"

    Public Sub Nuevo()
        Dim FRM As New MantenimientoModalidadEdit
        ' Editar only opens records with an id above zero, so zero here is never an existing
        ' record's id.
        FRM.Id_Registro = 0
        FRM.TBmodalidad = TB
        FRM.ShowDialog()
        ' ShowDialog blocks until the edit form closes, so the reload always runs afterwards,
        ' whether or not anything was saved.
        Actualizar()
    End Sub

#End Region

#Region "RANGO EDITAR"

    Public Sub Editar()


        Dim FRM As MantenimientoModalidadEdit

        ' Editing proceeds only when the Editar button is both fully visible and enabled. This
        ' lets grid double-clicks obey the same availability as the button.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            If GridView2.GetFocusedRowCellValue("idmodalidad") > 0 Then
                FRM = New MantenimientoModalidadEdit
                FRM.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idmodalidad"))
                FRM.TBmodalidad = TB
                FRM.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub

#End Region

#Region "RANGO EXPORTAR A EXCEL"
    Public Sub Exportar()
        ' GetTempFileName creates an empty temporary file and returns its path. Appending the
        ' suffix makes a separate .xls path next to it, for example "tmp1A2.tmp" becomes
        ' "tmp1A2.tmp_Modalidad.xls".
        Dim Nombre As String = My.Computer.FileSystem.GetTempFileName & "_Modalidad.xls"
        GridView2.ExportToXls(Nombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        Process.Start(Nombre)
    End Sub
#End Region

#Region "RANGO AUDITORIA"
    Public Sub Auditoria()


        ' The guard checks the focused row's modalidad id, while the id passed on is that row's
        ' idauditoria column.
        If GridView2.GetFocusedRowCellValue("IDmodalidad") > 0 Then
            Dim FRM As New Ver_Auditoria
            FRM.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idauditoria"))
            FRM.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

#End Region

#Region "RANGO IMPRIMIR"
    Public Sub Imprimir()
    End Sub

#End Region

#Region "RANGO EVENTOS"

    Private Sub Mantenimientomodalidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    'Nuevo 
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    'Editar 
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-clicking goes through Editar, so the button visibility and enabled check applies
        ' here too.
        Editar()
    End Sub


    '-----Exportar a EXCEL
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    '-----ACtualizar
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    '-----Auditoria
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub


    '-----Imprimir
    Private Sub btImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        Imprimir()
    End Sub

#End Region


End Class
