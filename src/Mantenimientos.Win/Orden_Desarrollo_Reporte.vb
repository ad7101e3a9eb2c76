' Shows a development-order report for the company set in the application settings, in a
' DevExpress grid, and can export it to Excel. Loading the form calls Inicio, which calls
' Actualizar to read the "idempresa" setting, load that company, fetch its report table and bind
' it to GridControl1. Exportar writes GridView2 to a new .xls file in the temp folder and opens
' it.
Imports DevExpress.XtraGrid
Imports System.IO.Compression
Imports TelviZo
Public Class Orden_Desarrollo_Reporte
    ''' <summary>
    ''' Holds the report table last bound to the grid; each refresh replaces it.
    ''' </summary>
    Dim TB As New DataTable
    Dim idempresa As Integer
    '
    Dim be As BusinessEntities.Empresa_BE

#Region "Propiedades de la Clase"

    ''' <summary>
    ''' El Id del Modulo Seleccionado
    ''' </summary> 
    Public Property Idmodulo As Integer

#End Region

#Region "Procedimientos de  la Clase"

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

#End Region

#Region "Funciones y Procedimientos Personalizados"

    Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Cerrar el Formulario
    ''' </summary>  
    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Activa el Formulario
    ''' </summary>  
    Public Sub Inicio()
        Try
            ''Para que al iniciar visualice la grilla con registros actualizados solamente
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Actualizar()
        Try
            ' CInt throws if the setting is missing or not numeric; the Catch below shows the
            ' message and the grid keeps its previous data.
            be = BusinessLogic.Empresa_BL.Obtener(CInt(System.Configuration.ConfigurationManager.AppSettings("idempresa")), False)
            TB = BusinessLogic.OrdenDesarrollo_BL.Listar_Reporte_Od(be.IdEmpresa)
            GridControl1.DataSource = TB
            ' Column widths are refitted after each binding so they follow the new rows.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        ' The "N" format gives 32 hex digits without hyphens, so each export gets its own file
        ' name and never overwrites an earlier one.
        Dim Fichero As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") + "_Fases.xls")
        GridView2.ExportToXls(Fichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with its associated program; unlike Actualizar, this method has no Try,
        ' so an error from the export or from opening the file is not caught here.
        Process.Start(Fichero)
    End Sub

#End Region

End Class
