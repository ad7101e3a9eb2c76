' Edits a schedule of reception documents. On load, Inicio sets the toolbar by the user's
' permissions and colours the grid from a states table. It then either starts a new schedule or
' loads a saved one, with its documents, into TB, which backs the grid. Documents are added
' through a picker dialog (Registrado) and removed from TB in memory (Eliminar). Grabar validates
' the header, copies the editors into BE through Grabar_Programacion, and passes BE and TB to
' Nuevo or Actualiza. Id_Registro, Flag_Recepcion and Flag_Rechazado must be set before the form
' loads, because Inicio and Valida_Usuario read them.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities.General
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class Tran_Documento_Recepcion_Programacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Zero means a new schedule. Otherwise it is the key passed to Obtener and used as the
    ''' codigo_programacion filter for the document list; Grabar replaces it with the new code after
    ''' the first insert.
    ''' </summary>
    Private _Id_Registro As Integer
    Public Property Id_Registro() As Integer
        Get
            Return Me._Id_Registro
        End Get
        Set(ByVal value As Integer)
            Me._Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' When set, it reopens delete and save on a schedule that is approved and sent but not
    ''' annulled (state "05").
    ''' </summary>
    Private _Flag_Rechazado As Boolean
    Public Property Flag_Rechazado() As Boolean
        Get
            Return Me._Flag_Rechazado
        End Get
        Set(ByVal value As Boolean)
            Me._Flag_Rechazado = value
        End Set
    End Property

    ''' <summary>
    ''' Reception mode: the editing buttons are hidden, rights are checked against the main program
    ''' instead of the Registrado one, and Recepcionar may be shown.
    ''' </summary>
    Private _Flag_Recepcion As Boolean
    Public Property Flag_Recepcion() As Boolean
        Get
            Return Me._Flag_Recepcion
        End Get
        Set(ByVal value As Boolean)
            Me._Flag_Recepcion = value
        End Set
    End Property

#Region "Eventos"

    ''' <summary>
    ''' Despite its name, this handles this form's own Load event and runs Inicio once.
    ''' </summary>
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click_1(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Me.Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Me.Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Me.Exportar()
    End Sub

    ''' <summary>
    ''' The New button does not clear the form; it opens the picker to add documents to the current
    ''' schedule.
    ''' </summary>
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Me.Registrado()
    End Sub

    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Me.Aprobar()
    End Sub

    ''' <summary>
    ''' Double-clicking a grid row does the same as the Recepcionar button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Me.Recepcionar()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionar.ItemClick
        Me.Recepcionar()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Me.Imprimir()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Me.Auditoria()
    End Sub

#End Region

#Region "Mantenimiento"

    ''' <summary>
    ''' Each IIf yields 0 when the user holds the right and 1 otherwise, which as BarItemVisibility
    ''' means Always (shown) or Never (hidden).
    ''' </summary>
    Public Sub Valida_Usuario()

        Try

            ' In reception mode, New, Delete, Save and Approve are always hidden whatever the
            ' rights.
            If Flag_Recepcion = True Then

                btnNuevo.Visibility = BarItemVisibility.Never
                btnEliminar.Visibility = BarItemVisibility.Never
                btnGrabar.Visibility = BarItemVisibility.Never
                btnAprobar.Visibility = BarItemVisibility.Never
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion, eTipoAcceso.SpyDoc), 0, 1)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion, eTipoAcceso.Imprimir), 0, 1)
                btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion, eTipoAcceso.Auditoria), 0, 1)

            Else

                ' Save needs the Registrar right for a new record and Modificar for an existing
                ' one, so Id_Registro must already be set.
                If _Id_Registro = 0 Then 'Nuevo Registro
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion_Registrado, eTipoAcceso.Registrar), 0, 1)
                Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion_Registrado, eTipoAcceso.Modificar), 0, 1)
                End If

                btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion_Registrado, eTipoAcceso.Aprobar), 0, 1)
                btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion_Registrado, eTipoAcceso.SpyDoc), 0, 1)
                btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion_Registrado, eTipoAcceso.Imprimir), 0, 1)
                btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion_Registrado, eTipoAcceso.Auditoria), 0, 1)

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Inicio()

        Try


            Me.Valida_Usuario()


            ' Each Select takes the first row for a state code; a missing code makes the (0) index
            ' throw, the catch shows the support alert, and the rest of Inicio is skipped. Format
            ' conditions 0 to 3 must exist in this order: generated, approved, received, annulled.
            ' The stored integer id_color goes through Color.FromArgb.
            Dim Estado_Generado() As DataRow = TB_Estados.Select("codigo_estado='09'")
            Me.BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(Estado_Generado(0)("id_color"))

            Dim Estado_Aprobado() As DataRow = TB_Estados.Select("codigo_estado='14'")
            Me.BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Estado_Aprobado(0)("id_color"))

            Dim Estado_Recibido() As DataRow = TB_Estados.Select("codigo_estado='26'")
            Me.BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(Estado_Recibido(0)("id_color"))

            Dim Estado_Anulado() As DataRow = TB_Estados.Select("codigo_estado='05'")
            Me.BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(Estado_Anulado(0)("id_color"))

            ' New record: Print and Approve stay off until something is saved. The list is read
            ' with codigo_programacion '0' so that TB gets the list's columns for later ImportRow
            ' calls.
            If _Id_Registro = 0 Then

                btnImprimir.Enabled = False
                btnAprobar.Enabled = False

                deFechaPago.EditValue = Now
                ' The default project comes from the "idproyecto" setting of the application
                ' config.
                Me.busProyecto.Codigo = System.Configuration.ConfigurationManager.AppSettings("idproyecto")
                Me.Text = "Programacion Doc."
                TB = Documento_Recepcion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.codigo_programacion='0'")

            Else

                btnImprimir.Enabled = True
                btnAprobar.Enabled = True

                ' The project cannot change on a saved schedule; Validar_Cabecera also locks it
                ' after a successful check.
                busProyecto.Enabled = False

                BE = Documento_Recepcion_Programacion_BL.Obtener(_Id_Registro)

                ' Kept so Grabar_Programacion writes the same audit id back into BE.
                IdAuditoria = BE.IdAuditoria


                deFechaPago.EditValue = BE.Fecha_Pago
                Me.busProyecto.Codigo = BE.IdProyecto
                Me.txtGlosa.EditValue = BE.Glosa

                Numeracion_Proyecto = BE.Numeracion_Proyecto

                Me.Text = "Programacion Doc. " + "(# " + BE.Numeracion_Proyecto + ")"

                If BE.Flag_Aprobado = "S" Then
                    Me.Text += " - Aprobado"
                End If

                If BE.Flag_Enviado = "S" Then
                    Me.Text += " - Enviado"
                    lbFechaEnvio.Visible = True
                    deFechaEnvio.Visible = True
                    deFechaEnvio.EditValue = BE.Fecha_Entrega
                End If

                If BE.Codigo_Estado = "05" Then
                    Me.Text += " - Anulado"
                End If

                ' Approved, sent or annulled locks all editing.
                If BE.Flag_Aprobado = "S" Or BE.Flag_Enviado = "S" Or BE.Codigo_Estado = "05" Then
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    btnNuevo.Enabled = False
                    btnAprobar.Enabled = False
                End If

                ' This runs after the lock above and overrides it in rejection mode. Example:
                ' Flag_Rechazado True, approved "S", sent "S", state "14" gives Delete and Save
                ' on, with New and Approve still off.
                If _Flag_Rechazado = True And BE.Flag_Aprobado = "S" And BE.Flag_Enviado = "S" And BE.Codigo_Estado <> "05" Then
                    btnEliminar.Enabled = True
                    btnGrabar.Enabled = True
                End If

                ' Reception applies only to a sent, approved, non-annulled schedule. The payment
                ' date is frozen, and Recepcionar appears only with the Recibir right.
                If _Flag_Recepcion = True And BE.Flag_Enviado = "S" And BE.Flag_Aprobado = "S" And BE.Codigo_Estado <> "05" Then
                    deFechaPago.Enabled = False
                    btnRecepcionar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.f1_Documentos_Recepcion_Programacion, eTipoAcceso.Recibir), 0, 1)
                End If

                TB = Documento_Recepcion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.codigo_programacion='" & _Id_Registro & "'")

            End If


            ' The grid is bound directly to TB, so Registrado and Eliminar change TB and then just
            ' refresh the view.
            GridControl1.DataSource = TB
            BandedGridView1.BestFitColumns()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Grabar()

        Try

            ' Committing first drops any rows marked deleted, so Rows.Count counts only live
            ' documents. It also makes every row Unchanged, so Nuevo and Actualiza cannot tell
            ' added rows from kept ones by RowState.
            TB.AcceptChanges()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If


            ' A schedule with no documents cannot be saved.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los Docs. para realizar la Programacion", "error", My.Resources.problema)
                Exit Sub
            End If


            Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
            Mensaje_Confirmacion.Titulo = "Programacion Doc."
            Mensaje_Confirmacion.Mensaje = "¿Desea Grabar la Programacion Doc.?"
            Mensaje_Confirmacion.ShowDialog()

            ' The save runs only when the dialog set Tag to "1" and Respuesta to True; any other
            ' outcome leaves BE and the database untouched.
            If Mensaje_Confirmacion.Tag = "1" Then

                If Mensaje_Confirmacion.Respuesta = True Then

                    ' Must run before Nuevo or Actualiza so that BE carries the current editor
                    ' values.
                    Grabar_Programacion()
                    Dim Codigo As Integer

                    If _Id_Registro = 0 Then

                        ' Nuevo returns the new code; any value of 0 or less is treated as
                        ' failure.
                        Codigo = Documento_Recepcion_Programacion_BL.Nuevo(BE, TB)

                        If Codigo > 0 Then

                            ' Storing the code and rerunning Inicio reloads the form as an
                            ' existing record: title with its number, buttons re-evaluated,
                            ' project locked, and TB re-read by the new code.
                            _Id_Registro = Codigo

                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Programacion Doc.", "Ok", My.Resources.ok)
                            ' Example: code 57 gives the tag "PROGRAMACION-DOCUMENTOS-57".
                            Me.Tag = "PROGRAMACION-DOCUMENTOS-" & Codigo

                            Me.Inicio()

                        Else

                            AlertControl1.Show(Me, "Error", "No se grabo la Programacion Doc.", "error", My.Resources.problema)

                        End If

                    Else

                        ' An existing schedule is updated in place; the form is not reloaded
                        ' afterwards.
                        If Documento_Recepcion_Programacion_BL.Actualiza(BE, TB) = True Then

                            AlertControl1.Show(Me, "Programacion Doc. Actualizado", "Se actualizo la Programacion Doc.", "Ok", My.Resources.ok)

                            If _Flag_Recepcion = True Then

                            ElseIf _Flag_Rechazado = True Then


                            End If

                        Else

                            AlertControl1.Show(Me, "Error", "No se actualizo la Programacion Doc.", "error", My.Resources.problema)

                        End If

                    End If

                End If

            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' The project is checked only while its picker is visible; Nothing or 0 fails.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean

        If busProyecto.Visible = True And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        Else
            ' Side effect: a passing check disables the project picker even if the later
            ' confirmation is declined.
            busProyecto.Enabled = False
            Return True
        End If

    End Function

    ''' <summary>
    ''' Codigo_Programacion takes Id_Registro, so a new schedule goes out with 0. A project code of
    ''' Nothing is stored as 0.
    ''' </summary>
    Public Sub Grabar_Programacion()

        BE.Codigo_Programacion = _Id_Registro
        BE.Fecha_Pago = deFechaPago.EditValue
        BE.IdAuditoria = IdAuditoria
        BE.Glosa = txtGlosa.EditValue

        If busProyecto.Codigo = Nothing Then
            BE.IdProyecto = 0
        Else
            BE.IdProyecto = busProyecto.Codigo
        End If

        TB.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Removes the focused document from TB only; the database sees the change on the next Grabar.
    ''' </summary>
    Public Sub Eliminar()

        ' Only a focused row with a positive codigo_recepcion can be removed; otherwise the
        ' no-selection alert shows.
        If BandedGridView1.GetFocusedRowCellValue("codigo_recepcion") > 0 Then

            ' A document whose flag_procesado is "S" cannot be removed.
            If BandedGridView1.GetFocusedRowCellValue("flag_procesado") <> "S" Then

                Dim Mensaje_Confirmacion As New Mensaje_Confirmacion
                Mensaje_Confirmacion.Titulo = "Eliminar"
                Mensaje_Confirmacion.Mensaje = "Eliminar el Documento : " & BandedGridView1.GetFocusedRowCellValue("doc")
                Mensaje_Confirmacion.ShowDialog()

                If Mensaje_Confirmacion.Tag = "1" Then

                    If Mensaje_Confirmacion.Respuesta = True Then

                        Dim fila_eliminada As String
                        fila_eliminada = BandedGridView1.GetFocusedRowCellValue("doc")

                        Dim fila2() As DataRow
                        Dim row As DataRow

                        ' Deletes every TB row with that code, normally one, because Registrado
                        ' skips codes that are already present.
                        fila2 = TB.Select("codigo_recepcion='" & BandedGridView1.GetFocusedRowCellValue("codigo_recepcion") & "'")

                        For Each row In fila2
                            row.Delete()
                        Next

                        AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento: " + fila_eliminada, "ok", My.Resources.ok)

                    End If

                End If

            Else
                AlertControl1.Show(Me, "Error", "Un Documento que ya esta procesado no se puede eliminar", "error", My.Resources.problema)
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' Runs on every path and commits the deletions, so deleted rows leave TB before the view
        ' refreshes.
        TB.AcceptChanges()
        BandedGridView1.RefreshData()
        BandedGridView1.BestFitColumns()

    End Sub

    Public Sub Exportar()

        ' GetTempFileName creates a temp file, and the suffix is appended to its full name; for
        ' example "tmpA1.tmp" becomes "tmpA1.tmp_Programacion_Pago.xls".
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName() + "_Programacion_Pago" + ".xls"
        BandedGridView1.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(NombreArchivo)

    End Sub

    ''' <summary>
    ''' Builds a SQL filter for the picker and imports the confirmed rows into TB.
    ''' </summary>
    Public Sub Registrado()

        Dim Ventana As New Tran_Documento_Recepcion_Programacion_Registrado_Edit
        Dim Filtro_Adicional As String = ""

        If busProyecto.Visible = True Then
            ' Single quotes in the project code are doubled before it is placed in the filter.
            Filtro_Adicional += "AND a.idproyecto='" + Replace(busProyecto.Codigo, "'", "''") + "' "
        End If

        ' Excludes every document already in TB. Example: codes 10 and 12 add "AND
        ' a.codigo_recepcion<>'10' AND a.codigo_recepcion<>'12' ".
        For Each fila As DataRow In TB.Rows
            Filtro_Adicional += "AND a.codigo_recepcion<>'" & fila("codigo_recepcion") & "' "
        Next

        ' Offers only documents with none of the cancelled, programmed, annulled, processed or
        ' rejected flags set to 'S'; a NULL flag counts as 'N'.
        Ventana.Filtro = "ISNULL(a.flag_cancelado,'N')<>'S' AND ISNULL(a.flag_programado,'N')<>'S' AND ISNULL(a.flag_anulado,'N')<>'S' AND ISNULL(a.flag_procesado,'N')<>'S' AND ISNULL(a.flag_rechazado,'N')<>'S' " + Filtro_Adicional
        Ventana.ShowDialog()

        ' Rows are taken only when the picker closes with Tag "1"; ImportRow copies each selected
        ' row into TB.
        If Ventana.Tag = "1" Then

            For Each Fila_Seleccionada As DataRow In Ventana.Filas

                Dim Fila() As DataRow

                Fila = TB.Select("codigo_recepcion='" & Fila_Seleccionada("codigo_recepcion") & "'")

                ' Re-checks for duplicates, so a code already in TB is never imported twice.
                If Fila.Length = 0 Then
                    TB.ImportRow(Fila_Seleccionada)
                End If

            Next

            BandedGridView1.RefreshData()
            BandedGridView1.BestFitColumns()

        End If

    End Sub

#End Region


End Class
