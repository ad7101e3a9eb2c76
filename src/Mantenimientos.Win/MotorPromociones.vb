' A DevExpress Windows Forms screen that lists promotions between two dates and offers toolbar
' actions to create, edit, void, delete, export and audit them. On load, Inicio first hands
' promotions whose end date has passed to the business layer's ActualizarEstados, then starts a
' background reload and styles grid format rule 0 from the state table. Every reload goes through
' Actualizar: controls are disabled, Actualizar_inicio fills the shared TB field or records
' msg_error on the worker thread, and Actualizar_fin re-enables controls and either alerts or
' binds TB to the grid. Actions that change data reload afterwards.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class MotorPromociones

#Region "<< Variables de Clase >>"
    ''' <summary>
    ''' Shared between threads: Actualizar_inicio replaces it on the worker thread and
    ''' Actualizar_fin binds it on the UI thread; ActualizarEstados also overwrites it first.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Empty or Nothing means the last fetch succeeded; Actualizar_fin shows it once, then resets
    ''' it.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New MotorPromociones_BL
#End Region

#Region "<< Metodos Personalizados >>"
    Public Sub Inicio()
        ActualizarEstados()
        Actualizar()

        ' Requires at least one state row with code '05', otherwise dtEstados(0) throws; id_color
        ' is read as an ARGB integer for Color.FromArgb.
        Dim dtEstados() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
        gvPrincipal.FormatRules(0).RuleCast(Of DevExpress.XtraEditors.FormatConditionRuleValue).Appearance.BackColor = Color.FromArgb(dtEstados(0)("id_color"))
        gvPrincipal.FormatRules(0).RuleCast(Of DevExpress.XtraEditors.FormatConditionRuleValue).Appearance.Font = New Font("Tahoma", 8.25!, FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))
    End Sub
    Private Sub ActualizarEstados()
        ' Runs synchronously on the UI thread before the first background load, using the current
        ' date filters.
        TB = BL.TraerTodosQueTienenFechaFin(deFechaInicio.EditValue, deFechaFin.EditValue)
        ' Keeps rows whose end date is set, not after today and whose state is not "N"; a row
        ' ending today at 18:00 is still below tomorrow 00:00, so it is included. AndAlso stops
        ' null dates before Field(Of Date) reads them.
        Dim dtPromocionesActualizar As IEnumerable(Of DataRow) = From dtPromo In TB
                                                                 Where (dtPromo.Field(Of Date?)("FECHA_FIN").HasValue _
                                                                 AndAlso dtPromo.Field(Of Date)("FECHA_FIN") < Date.Today.AddDays(1) _
                                                                 AndAlso dtPromo.Field(Of String)("CODIGO_ESTADO") <> "N")
                                                                 Select dtPromo
        Dim tbActualizar As DataTable = New DataTable
        ' CopyToDataTable throws on an empty sequence, so the count is checked first.
        If dtPromocionesActualizar.Count > 0 Then
            tbActualizar = dtPromocionesActualizar.CopyToDataTable()
            If tbActualizar.Rows.Count > 0 Then
                BL.ActualizarEstados(tbActualizar)
            End If
        End If
    End Sub
    Public Sub Nuevo()
        Dim frm As New MotorPromocionesEdit
        frm.ShowDialog()
        ' The edit form sets Tag to "1" to ask for a reload; a Tag left as Nothing compares
        ' unequal and nothing reloads.
        If frm.Tag = "1" Then
            Actualizar()
        End If
    End Sub

    Public Sub Editar()
        ' The grid double-click also calls Editar, so it obeys the same button visibility as the
        ' toolbar.
        If btnEditar.Visibility <> Global.DevExpress.XtraBars.BarItemVisibility.Always Then
            Exit Sub
        End If
        ' With no focused row the cell value is Nothing and the method does nothing.
        If gvPrincipal.GetFocusedRowCellValue("IDMOTOR") <> Nothing Then
            Dim Frm As New MotorPromocionesEdit
            Frm.Id = gvPrincipal.GetFocusedRowCellValue("IDMOTOR")
            Frm.ShowDialog()
            If Frm.Tag = "1" Then
                Actualizar()
            End If
        End If
    End Sub

    Public Sub Anular()
        ' Rows already in state "05", the state styled by rule 0 in Inicio, are not offered for
        ' voiding.
        If gvPrincipal.GetFocusedRowCellValue("IDMOTOR") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de anular la promoción " & gvPrincipal.GetFocusedRowCellValue("DESCRIPCION") & "?"
            frm.ShowDialog()
            If frm.Respuesta Then
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("IDMOTOR"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    Actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub Eliminar()
        If gvPrincipal.GetFocusedRowCellValue("IDMOTOR") <> Nothing Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de eliminar la promoción " & gvPrincipal.GetFocusedRowCellValue("DESCRIPCION") & "?"
            frm.ShowDialog()
            If frm.Respuesta Then
                If BL.Eliminar(gvPrincipal.GetFocusedRowCellValue("IDMOTOR")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    Actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file; the suffix yields a separate name such as
        ' "tmp1A.tmp_MotorPromociones.xls", which Process.Start then opens with its associated
        ' program.
        Dim fileName As String = My.Computer.FileSystem.GetTempFileName() & "_MotorPromociones.xls"
        gvPrincipal.ExportToXls(fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(fileName)
    End Sub

    Public Sub Auditoria()
        If gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws if the worker is still busy, so a second call before Actualizar_fin
    ''' fails; meanwhile BloqueaBotones(False) disables the filter inputs and toolbar buttons.
    ''' </summary>
    Public Sub Actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub BloqueaBotones(ByVal sw As Boolean)

        ' ctrl is late-bound, so .enabled resolves at run time; only the listed editor types and
        ' UC_Buscador_Nuevo are toggled.
        For Each ctrl In GroupControl1.Controls
            If TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit Or _
                TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.DateEdit Or _
                    TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit Or _
                       TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then
                ctrl.enabled = sw
            End If

            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next

        For Each ctrl In BarManager1.Items
            If TypeOf ctrl Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Large bar buttons with a non-empty Tag are left untouched by both locking and
                ' unlocking.
                If ctrl.tag = "" Then
                    ctrl.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub Actualizar_inicio()
        ' Exceptions are caught here so the worker always completes normally and Actualizar_fin
        ' decides from msg_error.
        Try
            TB = BL.TraerTodos(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        BloqueaBotones(True)

        ' On error the grid keeps its previous data and the exception text goes in the alert's
        ' detail.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
#End Region

#Region "<< Eventos de Controles >>"
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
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

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread; RunWorkerCompleted below returns to the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        Actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    ''' <summary>
    ''' Handles DoubleClick despite its name, opening the focused row for editing.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        Editar()
    End Sub

    ''' <summary>
    ''' Inicio runs once here, so the date editors' designer values drive the first status update
    ''' and load.
    ''' </summary>
    Private Sub MotorPromociones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
#End Region

End Class
