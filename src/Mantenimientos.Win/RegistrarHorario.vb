' Lists work schedules in a grid and opens modal dialogs to create, edit or audit them. Actualizar
' loads TB from Horario_BL and binds it to GridControl2, and the form's Load reaches it through
' Inicio. Nuevo and Editar pass TB and an IdRegistro to RegistrarHorario_Edit, then reload the
' grid once the dialog closes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.EnvioCorreos
Imports Notificaciones
Imports Reportes.Win
Imports DevExpress.XtraReports.UI

Public Class RegistrarHorario

  ''' <summary>
  ''' Holds the latest result of Actualizar. It is replaced on each reload and shared with the edit
  ''' dialog through TBHorario.
  ''' </summary>
  Dim TB As New DataTable

  Dim _idmodulo As Integer

  Public Property Idmodulo As Integer
    Get
      Return _idmodulo
    End Get
    Set(ByVal value As Integer)
      _idmodulo = value
    End Set
  End Property

#Region "Privadas"

  Public Sub ValidaUsuario()
    Try

    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
      Exit Sub
    End Try

  End Sub

  Public Sub Inicio()
    Try
      ValidaUsuario()
      Actualizar()
    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
      Exit Sub
    End Try
  End Sub

  Public Sub Salir()
    Me.Close()
  End Sub


  Public Sub Actualizar()
    Try
      ' TB is replaced and the grid rebound. If the call throws, an alert is shown and the grid
      ' keeps its previous table.
      TB = Horario_BL.Listar_Todos(0, False)
      GridControl2.DataSource = TB
    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
      Exit Sub
    End Try
  End Sub

  Public Sub Nuevo()
    Dim _RegistrarHorario_Edit As New RegistrarHorario_Edit
    ' An IdRegistro of 0 means a new record, matching the > 0 test Editar applies to existing
    ' ones.
    _RegistrarHorario_Edit.IdRegistro = 0
    _RegistrarHorario_Edit.TBHorario = TB
    _RegistrarHorario_Edit.ShowDialog()
    ' ShowDialog blocks, so the reload runs only after the editor has closed.
    Actualizar()
  End Sub

  Public Sub Editar()
    ' Editing proceeds only while btnEditar is shown and the focused row has a positive
    ' codigo_horario. Otherwise the call does nothing.
    If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
      If GridView1.GetFocusedRowCellValue("codigo_horario") > 0 Then
        Dim _HorarioTrabajo_Edit As New RegistrarHorario_Edit
        _HorarioTrabajo_Edit.IdRegistro = GridView1.GetFocusedRowCellValue("codigo_horario")
        _HorarioTrabajo_Edit.TBHorario = TB
        _HorarioTrabajo_Edit.ShowDialog()
        Actualizar()
      End If
    End If
  End Sub

  Public Sub Exportar()
    Dim nombreArchivoTemporal As String
    ' The suffix is appended to the path of the empty file GetTempFileName creates, so the export
    ' is written to a separate file beside it.
    nombreArchivoTemporal = My.Computer.FileSystem.GetTempFileName() + "_RegistrarHorario.xls"
    GridView1.ExportToXls(nombreArchivoTemporal)
    AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
    System.Diagnostics.Process.Start(nombreArchivoTemporal)
  End Sub

  Public Sub Auditoria()
    ' Without a focused codigo_horario the user gets an alert instead of the dialog. The dialog is
    ' keyed by the row's idauditoria, not by its codigo_horario.
    If GridView1.GetFocusedRowCellValue("codigo_horario") <> Nothing Then
      Dim _Ver_Auditoria As New Ver_Auditoria
      _Ver_Auditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
      _Ver_Auditoria.ShowDialog()
      Actualizar()
    Else
      AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
      Exit Sub
    End If
  End Sub


#End Region

#Region "Eventos"
  Private Sub RegistrarHorario_Load(sender As Object, e As EventArgs) Handles Me.Load
    Inicio()
  End Sub

  Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
    Nuevo()
  End Sub

  Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
    Editar()
  End Sub

  Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
    Exportar()
  End Sub

  Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
    Auditoria()
  End Sub

  Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
    Salir()
  End Sub
#End Region
End Class
