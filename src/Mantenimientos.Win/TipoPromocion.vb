' Shows promotion types in a DevExpress grid and lets the user create, edit, annul, delete, export
' and audit them. Loading runs on the hiloDatos background worker: actualizar starts it, DoWork
' calls actualizar_inicio to fill TB through BL, and RunWorkerCompleted calls actualizar_fin to
' bind TB or report msg_error. Actions that succeed in changing data call actualizar again, so the
' grid reloads. TB and msg_error are shared between the worker thread and the UI thread.
Imports System.Windows.Forms
Imports System.Data
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Public Class TipoPromocion

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    'Variables
    Dim TB As New DataTable
    ''' <summary>
    ''' Set by the worker when loading fails, then read and cleared by actualizar_fin; an empty
    ''' value means the last load succeeded.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.TipoPromocion_BL

    Public Sub inicio()

        actualizar()
        'pintar el estado que se anulo
        Dim MyRow() As DataRow = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='05'")
        ' Takes the colour of state '05' from the shared states table. MyRow(0) fails if that code
        ' is missing, and FormatConditions(0) must already exist on the view.
        Me.gvPrincipal.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(MyRow(0).Item("id_color"))
        ' Rows matched by that format condition are drawn struck through, in the same colour as
        ' state '05'.
        Me.gvPrincipal.FormatConditions(0).Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))


    End Sub

    Public Sub nuevo()

        Dim F As New TipoPromocionEdit
        ' Id 0 is passed here, while editar passes the focused row's id. The list reloads only
        ' when the dialog leaves Tag as "1".
        F.Id = 0
        F.ShowDialog()
        If F.Tag = "1" Then
            actualizar()
        End If

    End Sub

    Public Sub editar()

        ' Editing runs only while btnEditar is visible, so a double-click on the grid obeys the
        ' same visibility as the button.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            Dim F As TipoPromocionEdit
            If Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion") <> Nothing Then
                F = New TipoPromocionEdit()
                F.Id = Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion")
                F.ShowDialog()
                If F.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If

    End Sub

    Public Sub anular()

        ' Rows already in state '05' are skipped, so an annulled record cannot be annulled again.
        If Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion") <> Nothing AndAlso Me.gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim F As New Mensaje_Confirmacion
            F.Titulo = "Pregunta"
            F.Mensaje = "¿Esta seguro de anular el Tipo de Promoción " & Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion") & "?"
            F.ShowDialog()
            If F.Respuesta Then
                ' anula receives both the record id and its audit id. The grid reloads only when
                ' the call returns True.
                If BL.anula(Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion"), Me.gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If

    End Sub

    Public Sub eliminar()

        If Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion") <> Nothing Then
            Dim F As New Mensaje_Confirmacion
            F.Titulo = "Pregunta"
            F.Mensaje = "¿Esta seguro de eliminar el Tipo de Promoción " & Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion") & "?"
            F.ShowDialog()
            If F.Respuesta Then
                ' eliminar receives only the record id, unlike anula.
                If BL.eliminar(Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion")) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If


    End Sub

    Public Sub exportar()

        ' The suffix is added to a temporary file name, so the export goes to a new file next to
        ' that temp file. Process.Start then opens it with the program associated with .xls.
        Dim fname As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        Me.gvPrincipal.ExportToXls(fname)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(fname)


    End Sub

    Public Sub auditoria()

        If Me.gvPrincipal.GetFocusedRowCellValue("idtipo_promocion") <> Nothing Then
            ' The audit trail is looked up by the row's idauditoria, not by its promotion id.
            Util.Auditoria(Me.gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            Me.AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If

    End Sub

    Public Sub salir()

        Me.Close()

    End Sub

    Sub actualizar()

        ' The progress item is shown and bloqueaBotones is called before the busy check. If a load
        ' is already running, the call just returns, and that load's completion hides the progress
        ' item again.
        Me.beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        If hiloDatos.IsBusy = True Then
            Exit Sub
        End If
        Me.hiloDatos.RunWorkerAsync()

    End Sub

    Sub bloqueaBotones(sw As Boolean)

    End Sub

    Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it must not touch controls. On an exception TB keeps
            ' its previous table and only msg_error is set.
            TB = BL.traerTodos(String.Empty)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()

        Me.beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' The alert shows a fixed title and text, with the exception message as its detail. The
        ' message is cleared so the next successful load binds normally.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Binding happens here because RunWorkerCompleted is raised back on the UI thread.
            Me.gcPrincipal.DataSource = TB
            Me.gvPrincipal.BestFitColumns()
        End If

    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub


    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid opens the editor for the focused row.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
