' Lists gerencia records in a grid and is the entry point for creating, editing, auditing and
' exporting them. On load, Inicio runs Valida_Usuario and then Actualizar, which fills the shared
' table TB and binds it to the grid. Nuevo and Editar open MantenimientoGerencia edit dialogs
' modally, hand them TB, and reload the grid once the dialog closes. Toolbar buttons and a grid
' double-click each route to one of these methods, and errors surface through AlertControl1 rather
' than message boxes.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class MantenimientoGerencia
    Inherits DevExpress.XtraEditors.XtraForm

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
    ''' Holds the most recent result of Actualizar and is replaced on every refresh; the edit
    ''' dialogs receive this same DataTable reference.
    ''' </summary>
    Dim TB As New DataTable

#Region "Funciones"


    Public Sub Valida_Usuario()

        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Salir()

        Close()

    End Sub

    Public Sub Inicio()


        Try

            Valida_Usuario()
            Actualizar()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub


    ''' <summary>
    ''' Reloads the whole list and rebinds the grid, then BestFitColumns resizes the columns to the
    ''' new content; if loading throws, an alert is shown and the grid keeps its previous data
    ''' source.
    ''' </summary>
    Public Sub Actualizar()


        Try
            TB = TelviZo.BusinessLogic.Gerencia_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    Public Sub Nuevo()

        Dim fm As New MantenimientoGerenciaEdit
        ' Zero marks a new record; Editar can never pass it, because it requires IDGERENCIA to be
        ' greater than zero.
        fm.Id_Registro = 0
        fm.TBGerencia = TB
        fm.ShowDialog()

        ' ShowDialog blocks until the editor closes, so this refresh picks up whatever was saved
        ' there.
        Actualizar()

    End Sub


    Public Sub Editar()

        ' Gating on the button's state means a grid double-click obeys the same visibility and
        ' enabled rules as the toolbar button.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled = True Then
            If GridView2.GetFocusedRowCellValue("IDGERENCIA") > 0 Then

                Dim fm As New MantenimientoGerenciaEdit
                fm.Id_Registro = GridView2.GetFocusedRowCellValue("IDGERENCIA")
                fm.TBGerencia = TB
                fm.ShowDialog()

                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If


    End Sub

    Public Sub Exportar()

        ' GetTempFileName creates an empty, uniquely named file, for example tmpA1.tmp, and the
        ' export goes to a sibling path such as tmpA1.tmp_Gerencia.xls.
        Dim sFichero As String = (My.Computer.FileSystem.GetTempFileName + "_Gerencia.xls")
        GridView2.ExportToXls(sFichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(sFichero)

    End Sub

    Public Sub Auditoria()


        ' The row check uses IDGERENCIA, while the value passed to the audit viewer is read from
        ' the idauditoria column of the same focused row.
        If GridView2.GetFocusedRowCellValue("IDGERENCIA") > 0 Then

            Dim fm As New Ver_Auditoria
            fm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            fm.ShowDialog()

            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If


    End Sub

    Public Sub Imprimir()
    End Sub

#End Region

#Region "Eventos"


    ''' <summary>
    ''' Runs Inicio during Load, so the grid is populated before the form is first shown.
    ''' </summary>
    Private Sub MantenimientoGerencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()

    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub


    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub


    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btImprimir.ItemClick
        Imprimir()
    End Sub
#End Region


End Class
