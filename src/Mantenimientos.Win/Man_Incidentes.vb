''' <summary>
''' A Windows form that lists incident records in a grid and lets the user add, edit, export and
''' view the audit of them. On load, Inicio first sets button visibility from the user's permissions
''' for a permission code chosen by Idmodulo, then Actualizar fills the shared table TB and binds it
''' to the grid. Nuevo and Editar open Man_Incidentes_Edit modally, passing TB, and reload the list
''' once the dialog closes. Idmodulo must be set before the form loads, since Inicio reads it at
''' that point.
''' </summary>
Public Class Man_Incidentes
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the most recently loaded list. Actualizar replaces it on every refresh, and it is
    ''' passed to the edit form.
    ''' </summary>
    Dim TB As New DataTable
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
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
            ' Only 22 and 28 are handled, mapping to permission codes 5021 and 5069. Any other
            ' Idmodulo leaves every button at its designer visibility.
            Select Case Idmodulo
                Case 22
                    ' IIf yields 0 when EsAccesible returns True and 1 otherwise. For example, a
                    ' user with Crear but not Exportar access keeps Nuevo shown and has Exportar
                    ' hidden.
                    Me.btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5021, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Crear) = True, 0, 1)
                    Me.btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5021, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Modificar) = True, 0, 1)
                    Me.btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5021, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar) = True, 0, 1)
                    Me.btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5021, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria) = True, 0, 1)

                Case 28
                    Me.btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5069, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Crear) = True, 0, 1)
                    Me.btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5069, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Modificar) = True, 0, 1)
                    Me.btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5069, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar) = True, 0, 1)
                    Me.btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(5069, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria) = True, 0, 1)

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            ' Permissions are applied before the data loads. An exception from either call is
            ' reported through the same alert instead of stopping the form.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Actualizar()
        Try
            ' Each call fetches a fresh table instead of merging into the old one. BestFitColumns
            ' then resizes the columns to the new contents.
            TB = TelviZo.BusinessLogic.Incidentes_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim frm As New Man_Incidentes_Edit
        ' Passes 0 instead of a grid id, which distinguishes a new record from Editar's call with
        ' a positive idIncidente.
        frm.Id_Registro = 0
        frm.TBincidentes = TB
        frm.ShowDialog()
        ' Reloads after the dialog closes, whatever the user did, so any saved change shows in the
        ' grid.
        Actualizar()
    End Sub

    Sub Editar()
        ' Editing depends on the button being shown (0, set by Valida_Usuario) and enabled.
        ' Double-clicking the grid therefore obeys the same Modificar permission.
        If Me.btnEditar.Visibility = 0 And Me.btnEditar.Enabled = True Then

            If GridView2.GetFocusedRowCellValue("idIncidente") > 0 Then
                Dim frm As New Man_Incidentes_Edit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idIncidente")
                frm.TBincidentes = TB
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Exportar()
        Dim strNombre As String
        ' GetTempFileName returns a new temporary path, and the suffix makes a distinct name
        ' ending in .xls. That lets Process.Start open the export with whatever program is
        ' associated with that extension.
        strNombre = My.Computer.FileSystem.GetTempFileName & "_incidente.xls"
        GridView2.ExportToXls(strNombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(strNombre)

    End Sub
    Sub Auditoria()
        ' The check uses idIncidente, but the audit viewer receives the row's idauditoria value.
        If GridView2.GetFocusedRowCellValue("idIncidente") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
    End Sub
End Class
