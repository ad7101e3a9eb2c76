' A Windows Forms screen that loads a table of replenishment sales analysis rows from the business
' layer into a read-only DevExpress grid. The table is fetched when the form loads and again
' whenever the refresh button is clicked. Load errors are shown in an alert instead of being
' thrown. Export writes the current grid view to an Excel file in the temp folder and opens it.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities

Public Class ReposicionesAnalisisVentas
    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Holds the table from the latest fetch; each refresh replaces it and rebinds the grid.
    ''' </summary>
    Dim TB As New DataTable
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(value As Integer)
            Me._idmodulo = value
        End Set
    End Property

    Public Sub Inicio()
        Try
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            TB = TelviZo.BusinessLogic.ReposicionesAnalisisVentas_BL.Listar_Todos("")
            gcAnalisisVentas.DataSource = TB
            ' Column widths are fitted after binding because they depend on the loaded data.
            gvAnalisisVentas.BestFitColumns()
            gvAnalisisVentas.OptionsBehavior.Editable = False

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        Dim archivo As String

        ' GetTempFileName creates a temp file and returns its path; the appended suffix yields a
        ' new name ending in .xlsx, such as "tmpA1.tmp_ReposicionesAnalisisVentas.xlsx".
        archivo = My.Computer.FileSystem.GetTempFileName & "_ReposicionesAnalisisVentas.xlsx"
        gvAnalisisVentas.ExportToXlsx(archivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xlsx.
        Process.Start(archivo)
    End Sub

    ''' <summary>
    ''' The first fetch happens here, when the form loads.
    ''' </summary>
    Private Sub ReposicionesAnalisisVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
End Class
