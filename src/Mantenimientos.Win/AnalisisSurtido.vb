' Loads a table from the business layer into a grid when the form opens and on refresh, and
' exports the grid to an Excel file that is then opened. Toolbar buttons, a close button and a
' grid double-click each forward to one public procedure in the Procedimientos region. Actualizar
' replaces the grid's data on each call, and Exportar writes out the grid view that is showing
' that data.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic

Public Class AnalisisSurtido
    ''' <summary>
    ''' Holds the table from the latest Actualizar call, which is also the grid's data source.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' Created once per form instance and reused for every refresh.
    ''' </summary>
    Dim BL As New TelviZo.BusinessLogic.Reposiciones_Repo_BL
#Region "Propiedades"
    Dim _idmodulo As Integer
 
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Runs once when the form first loads, which is how the grid gets its first data.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    ''' <summary>
    ''' Closes the form the same way as the toolbar exit button.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    ''' <summary>
    ''' Double-clicking the grid does the same as the toolbar edit button.
    ''' </summary>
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
#Region "Procedimientos"
    Public Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs the user check before loading data. Both calls catch their own exceptions, so this
    ''' outer handler only sees errors thrown outside their Try blocks.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Binds the whole new table in place of the old one, then resizes the columns to fit it. If
    ''' the fetch fails, the alert shows the exception message and the grid keeps its previous data.
    ''' </summary>
    Public Sub Actualizar()
        Try
            TB = BL.ListarRepoLineas()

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
        ' A new GUID gives a unique temp path on each call, so repeated exports never
        ' overwrite each other. The .xlsx suffix lets Windows pick the spreadsheet program when
        ' the file is opened.
        Dim filename As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() + "_AnalisisSurtido.xlsx")
        GridView2.ExportToXlsx(filename)
        ' The alert appears before the file opens, so the user learns it sits in the temp folder.
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Diagnostics.Process.Start(filename)
    End Sub
    Public Sub Auditoria()
    End Sub


#End Region


End Class
