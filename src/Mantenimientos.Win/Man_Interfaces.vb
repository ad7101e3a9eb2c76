' A list screen for interface records that loads them from the business layer into a grid and
' routes toolbar buttons and grid double-clicks to add, edit, export and void actions. On load,
' Inicio runs the module check and then fills the grid. Add and edit open a modal edit form and
' reload the grid once it closes. Voiding asks for confirmation first and reloads only if the
' business layer reports success. Most actions catch exceptions and report them through the alert
' control.
Imports TelviZo
Imports TelviZo.BusinessEntities

Public Class Man_Interfaces
  ''' <summary>
  ''' Shared by Actualizar and anular, so both read and void records through the same instance for
  ''' the life of the form.
  ''' </summary>
  Dim BL As New BusinessLogic.Interfaces_BL

  Private _idmodulo As Integer

  ''' <summary>
  ''' Read only by Valida_Usuario during Inicio, so it must be assigned before the form loads to
  ''' affect that check.
  ''' </summary>
  Public Property Idmodulo() As Integer
    Get
      Return _idmodulo
    End Get
    Set(ByVal value As Integer)
      _idmodulo = value
    End Set
  End Property
  ''' <summary>
  ''' Handles the form's own Load event, so the grid is filled as the screen opens.
  ''' </summary>
  Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Inicio()
  End Sub
  Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
    Salir()
  End Sub

  Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
    Salir()
  End Sub
  Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
    Nuevo()
  End Sub
  Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
    Editar()
  End Sub

  Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcInterfaces.DoubleClick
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

  Public Sub Valida_Usuario()
    Try

      Select Case Idmodulo
        Case 28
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
      Valida_Usuario()
      Actualizar()
    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
    End Try
  End Sub

  Sub Actualizar()
    Try
      ' Replaces the whole data source on each call, then fits column widths to the new rows.
      gcInterfaces.DataSource = BL.traerInterfaces()
      gvInterfaces.BestFitColumns()
    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
    End Try
  End Sub
  Sub Nuevo()
    Dim frm_nuevo As New Man_Interfaces_Edit
    ' Zero is used for a new record; Editar only ever passes ids above zero.
    frm_nuevo.Id_Registro = 0
    ' ShowDialog blocks, so the reload below runs only after the editor closes and picks up
    ' anything it saved.
    frm_nuevo.ShowDialog()
    Actualizar()
  End Sub
  Sub Editar()
    ' The toolbar button and a grid double-click both come through here, so hiding or disabling
    ' the button also blocks editing by double-click.
    If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
      ' Only a positive id in the focused row opens the editor; otherwise the alert reports that
      ' nothing is selected.
      If gvInterfaces.GetFocusedRowCellValue("idinterfaces") > 0 Then
        Dim frm_edit As New Man_Interfaces_Edit
        frm_edit.Id_Registro = gvInterfaces.GetFocusedRowCellValue("idinterfaces")
        frm_edit.ShowDialog()
        Actualizar()
      Else
        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
      End If
    End If
  End Sub

  Sub Exportar()
    ' The .xls suffix is appended to the generated temp path, so the export goes to a new file
    ' whose extension lets Process.Start pick the spreadsheet program.
    Dim archivo = My.Computer.FileSystem.GetTempFileName + "_Interfaces.xls" 'nombre de archivo
    gvInterfaces.ExportToXls(archivo)
    AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
    Process.Start(archivo)
  End Sub

  Sub Auditoria()

  End Sub

  Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
    anular()
  End Sub

  Sub anular()
    Try
      Dim _MensajeConfirmacion As New Mensaje_Confirmacion
      _MensajeConfirmacion.Titulo = "Pregunta"
      _MensajeConfirmacion.Mensaje = "¿Esta seguro de eliminar la Interface seleccionada?"
      _MensajeConfirmacion.ShowDialog()
      ' Nothing is voided unless the dialog's Respuesta is true.
      If _MensajeConfirmacion.Respuesta Then
        ' The grid is reloaded only when anulado returns True, so a failed void leaves the current
        ' rows showing.
        If BL.anulado(gvInterfaces.GetFocusedRowCellValue("idinterfaces")) Then
          Actualizar()
        End If
      End If
    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
    End Try
  End Sub
End Class
