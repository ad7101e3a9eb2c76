' Runs a filtered query in the background and shows the resulting table in a grid, with toolbar
' actions that open other forms or act on the focused row. actualizar shows the progress item,
' locks the controls and starts hiloDatos. The worker's DoWork calls actualizar_inicio, which
' fills TB or stores the exception text in msg_error. RunWorkerCompleted then calls
' actualizar_fin, which unlocks the controls and either alerts or binds TB to the grid. TB and
' msg_error are the only hand-off between the two threads, and locking the buttons keeps a second
' RunWorkerAsync from starting while the worker is busy.
Imports Mantenimientos.Win.Util
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI

Public Class analisisTRF

  Dim TB As New DataTable
  Dim msg_error As String
  Dim BL As New TelviZo.BusinessLogic.Reposiciones_BL ' CLASE
  Dim BLInterfaces As New Interfaces_BL

  Sub inicio()

    ' The range defaults to the first day of the current month through today, with no time part.
    ' For example, on the 17th it covers days 1 to 17.
    deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
    deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

    ' If the interface lookup is left empty, actualizar_inicio sends "0" instead.
    cboInterface.Properties.DataSource = BLInterfaces.traerInterfaces
  End Sub
  Sub nuevo()
    Dim frm As New Liquidaciones
    frm.ShowDialog()
    ' The child form signals a change by setting Tag to "1". The grid reloads only in that case.
    If frm.Tag = "1" Then actualizar()
  End Sub

  Sub editar()

    ' Double-clicking the grid also calls editar, so this check stops editing whenever the edit
    ' button is hidden.
    If btnEditar.Visibility <> DevExpress.XtraBars.BarItemVisibility.Always Then Exit Sub

    If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
      Dim frm As New CriteriosExteriorEdit
      frm.Id = CInt(gvPrincipal.GetFocusedRowCellValue(""))
      frm.ShowDialog()
      If frm.Tag = "1" Then actualizar()
    End If
  End Sub

  Sub anular()
    ' Rows whose codigo_estado is "05" return silently. Any other state asks for confirmation
    ' first.
    If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
      Dim frm As New Mensaje_Confirmacion
      frm.Titulo = "Pregunta"
      frm.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
      frm.ShowDialog()
      If frm.Respuesta Then
        ' Anula takes the row's partida and audit ids and returns a Boolean that picks which alert
        ' is shown. It reloads only on success.
        If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
          AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
          actualizar()
        Else
          AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
        End If
      End If
    End If
  End Sub

  Sub eliminar()

    If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then

      Dim frm As New Mensaje_Confirmacion
      frm.Titulo = "Pregunta"
      frm.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
      frm.ShowDialog()

      If frm.Respuesta Then
        ' Deletion passes only idpartida, unlike Anula, which also passes the audit id.
        If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
          AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
          actualizar()
        Else
          AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
        End If
      End If

    End If
  End Sub

  Sub exportar()

    Dim filePath As String
    ' GetTempFileName creates a unique temp file. Appending the suffix gives a new path beside it,
    ' where the grid writes the workbook before Process.Start opens it with the associated
    ' program.
    filePath = My.Computer.FileSystem.GetTempFileName + "_datos.xlsx"
    gvPrincipal.ExportToXlsx(filePath)


    AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
    System.Diagnostics.Process.Start(filePath)


  End Sub

  Sub auditoria()
    ' The audit window opens only when the focused row has an idauditoria.
    If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
      Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria")))
    Else
      AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
    End If
  End Sub

  Sub salir()
    Me.Close()
  End Sub

  Sub actualizar()
    ' Everything locked here is unlocked in actualizar_fin, which runs when the worker completes.
    beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
    bloqueaBotones(False)
    hiloDatos.RunWorkerAsync()
  End Sub

  Sub bloqueaBotones(ByVal sw As Boolean)

    ' Only direct children of GroupControl1 of the listed editor types, plus the search control,
    ' are toggled. Controls nested deeper keep their state.
    For Each ctrl In GroupControl1.Controls
      If TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit Or TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Or TypeOf ctrl Is DevExpress.XtraEditors.DateEdit _
      Or TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit Or TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then
        ctrl.enabled = sw
      End If
      If TypeOf ctrl Is UC_Buscador_Nuevo Then ctrl.enabled = sw
    Next

    For Each ctrl In BarManager1.Items
      If TypeOf ctrl Is DevExpress.XtraBars.BarLargeButtonItem Then

      ' Large bar buttons with a non-empty Tag are never toggled, so they keep their own enabled
      ' state.
      If ctrl.tag = "" Then ctrl.enabled = sw

      End If
    Next


  End Sub

  Sub actualizar_inicio()
    Try
      Dim ubigeo As String = String.Empty
      ' This runs on the worker thread. With no interface chosen, the call becomes
      ' analisisTRF(start, end, "0").
      If cboInterface.EditValue = Nothing Then
        ubigeo = "0"
      Else
        ubigeo = cboInterface.EditValue
      End If
      ' If the query throws, TB keeps the previous table and only msg_error changes.
      TB = Reposiciones_BL.analisisTRF(deFechaInicio.EditValue, deFechaFin.EditValue, ubigeo)
    Catch ex As Exception
      msg_error = ex.Message
    End Try
  End Sub

  Sub actualizar_fin()
    beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    bloqueaBotones(True)
    ' A non-empty msg_error means the last query failed. The grid keeps its old data, and clearing
    ' the message lets the next refresh bind normally.
    If msg_error <> "" Then
      AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
      msg_error = ""

    Else

      gcPrincipal.DataSource = TB
      ' Column widths are recalculated after each bind, so they fit the new data.
      gvPrincipal.BestFitColumns() 'autosize grilla

    End If
  End Sub

  Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
    nuevo()
  End Sub

  Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
    editar()
  End Sub

  Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
    anular()
  End Sub

  Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
    eliminar()
  End Sub

  Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
    exportar()
  End Sub

  Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
    actualizar()
  End Sub

  Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
    auditoria()
  End Sub

  Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
    salir()
  End Sub

  Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
    actualizar_inicio()
  End Sub

  ''' <summary>
  ''' RunWorkerCompleted is raised on the UI thread, so grid binding and control changes happen
  ''' there and not in DoWork.
  ''' </summary>
  Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
    actualizar_fin()
  End Sub

  Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
    actualizar()
  End Sub

  Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    inicio()
  End Sub

  ''' <summary>
  ''' Despite its name, this handler is wired to DoubleClick, so a double-click on the grid opens
  ''' the edit form.
  ''' </summary>
  Private Sub gcPrincipal_Click(sender As Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
    editar()
  End Sub

End Class
