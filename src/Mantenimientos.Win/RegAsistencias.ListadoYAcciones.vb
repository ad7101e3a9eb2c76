' Shows attendance results, adds a running per-person total of worked time, and handles the list
' actions for creating, exporting, auditing and deleting records. Actualizar_Fin runs once a load
' has finished: it stops on a stored error, otherwise it fills running totals into TB1 and binds
' TB and TB1 to the grids and the pivot. Nuevo and Auditoria open modal dialogs and call
' Actualizar afterwards so the data is reloaded. Eliminar deletes through Persona_BL first and
' only then removes the matching rows from TB.
Imports TelviZo.BusinessLogic

Partial Public Class RegAsistencias
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Restores the toolbar to its idle state. It then reports Msje_Error if it is not empty, or
    ''' else computes the totals and binds the data.
    ''' </summary>
    Public Sub Actualizar_Fin()

        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnNuevo.Enabled = True
        btnActualizar.Enabled = True



        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        Dim TotalMinutos As Integer = 0
        Dim TotalHoras As Integer = 0
        Dim TotalHorasTrabajadas As Integer = 0
        Dim TotalMinutosTrabajados As Integer = 0
        Dim ValorCadenaHora As String = ""

        Dim ListaPersonas As New Collection
        Dim ValorPersona As String

        Try
            ' Builds the distinct persona values, using each value as its own Collection key. The
            ' Contains check is needed because adding a duplicate key to a Collection throws.
            For Each rw As DataRow In TB1.Rows
                ValorPersona = rw.Item("persona")
                If Not ListaPersonas.Contains(ValorPersona) Then
                    ListaPersonas.Add(ValorPersona, ValorPersona)
                End If
            Next
        Catch ex As Exception
            Console.Write(ex.Message)
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try

        ' For each person, walks TB1 in row order and keeps a running hours:minutes total. Each
        ' matching row stores the total so far, not that row's own time.
        For Each Fila2 As Object In ListaPersonas
            TotalHorasTrabajadas = 0
            TotalMinutosTrabajados = 0
            ValorCadenaHora = ""
            For Each Fila As DataRow In TB1.Rows
                If Fila.Item("persona") = Fila2 Then
                    TotalHorasTrabajadas += Fila.Item("horas_trabajadas1")

                    TotalMinutosTrabajados += Fila.Item("minutos_trabajados")
                    ' One subtraction keeps the minutes below 60 as long as each row adds at most
                    ' 59. For example, rows of 1h40 and 2h30 give 01:40, then 3h70, which carries
                    ' to 04:10.
                    If TotalMinutosTrabajados > 59 Then
                        TotalHorasTrabajadas = TotalHorasTrabajadas + 1
                        TotalMinutosTrabajados = TotalMinutosTrabajados - 60
                    End If
                    ' kardex_horas is written after the minute carry, so it has the hours of kardex_horas1.
                    Fila.Item("kardex_horas") = TotalHorasTrabajadas
                    ValorCadenaHora = Format(TotalHorasTrabajadas, "00") & ":" & Format(TotalMinutosTrabajados, "00")
                    Fila.Item("kardex_horas1") = ValorCadenaHora

                End If
            Next
        Next


        ' GridControl2 shows TB, while the other grids and the pivot share TB1, so they all show
        ' the totals just written.
        Me.GridControl2.DataSource = TB
        GridControl1.DataSource = TB1
        gcTardanzas.DataSource = TB1
        PivotGridControl1.DataSource = TB1

        PivotGridControl1.Refresh()

        ' The total options are set after Refresh and take effect when the pivot next redraws.
        PivotGridControl1.OptionsView.ShowRowTotals = True
        PivotGridControl1.OptionsView.ShowRowGrandTotals = True
        PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False


        GridView1.BestFitColumns()
        GridView2.BestFitColumns()
        gvTardanzas.BestFitColumns()
        GridView3.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Passes the current branch and clock to the edit form. Because ShowDialog blocks, Actualizar
    ''' runs only after the form closes.
    ''' </summary>
    Sub Nuevo()

        Dim Formulario As New RegAsistencias_Edit

        Formulario.IdSucursal = Me.IdSucursal
        Formulario.Sucursal = Me.Sucursal
        Formulario.IdReloj = Me.IdReloj
        Formulario.Reloj = Me.Reloj
        Formulario.ShowDialog()

        Actualizar()

    End Sub

    Sub Exportar()

        Dim Almacenamiento As String
        ' The suffix is added to the temp file name, so the export writes to a new path beside
        ' that temp file.
        Almacenamiento = My.Computer.FileSystem.GetTempFileName & "_RegAsistencia.xlsx"

        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG

        ' Tab indexes map to views: 0 is GridView1, 1 is GridView2, 2 is GridView3, 3 is the pivot
        ' in WYSIWYG layout, and 4 is gvTardanzas.
        If Me.XtraTabControl1.SelectedTabPageIndex = 0 Then
            Me.GridView1.ExportToXlsx(Almacenamiento)
        End If

        If Me.XtraTabControl1.SelectedTabPageIndex = 1 Then
            GridView2.ExportToXlsx(Almacenamiento)
        End If

        If Me.XtraTabControl1.SelectedTabPageIndex = 3 Then
            PivotGridControl1.ExportToXlsx(Almacenamiento, options)
        End If

        If Me.XtraTabControl1.SelectedTabPageIndex = 4 Then
            gvTardanzas.ExportToXlsx(Almacenamiento)
        End If

        If Me.XtraTabControl1.SelectedTabPageIndex = 2 Then
            GridView3.ExportToXlsx(Almacenamiento)
        End If

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program Windows associates with .xlsx files.
        Process.Start(Almacenamiento)

    End Sub

    Sub Auditoria()
        ' A focused idauditoria greater than zero is required to open the audit viewer. The data
        ' is reloaded after the viewer closes.
        If GridView1.GetFocusedRowCellValue("idauditoria") > 0 Then
            Dim FormAuditoria As New Ver_Auditoria
            FormAuditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            FormAuditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Sub Eliminar()
        ' Only the General tab is allowed, because the ID to delete is read from GridView1.
        If Not Me.XtraTabControl1.SelectedTabPageIndex = 0 Then
            AlertControl1.Show(Me, "Error", "Debe cambiar la vista a: General", "Error", My.Resources.problema)
            Exit Sub
        End If

        If Me.GridView1.GetFocusedRowCellValue("ID") > 0 Then

            Dim Msje As New Mensaje_Confirmacion
            Msje.Titulo = "Auditoría"
            Msje.Mensaje = "¿Esta seguro de eliminar la marcación seleccionada?"
            Msje.ShowDialog()

            If Msje.Respuesta = True Then
                Dim Respuesta As Boolean

                ' Deletes on the server side with the current user id from app settings. If this
                ' returns False, the local table is left untouched.
                Respuesta = Persona_BL.Eliminar_Horario_Trabajador(Me.GridView1.GetFocusedRowCellValue("ID"), System.Configuration.ConfigurationManager.AppSettings("usuario_id"))

                If Not Respuesta Then
                    AlertControl1.Show(Me, "Error", "No se pudo eliminar el registro.", "", My.Resources.problema)
                    Exit Sub
                End If

                Dim Rows() As DataRow
                ' Finds every TB row with the focused ID. Rows.Remove detaches each one at once
                ' instead of marking it deleted.
                Rows = TB.Select("ID='" & Me.GridView1.GetFocusedRowCellValue("ID") & "'")
                For i As Integer = 0 To Rows.Length - 1
                    Dim FilaEliminar As DataRow = Rows(i)
                    TB.Rows.Remove(FilaEliminar)
                Next i

                ' Commits the table state so the removed rows are not kept as pending changes.
                TB.AcceptChanges()

                Me.GridControl2.Refresh()

                Me.GridView1.BestFitColumns()

                AlertControl1.Show(Me, "OK", "Se eliminó el registro.", "", My.Resources.accept)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
        End If

    End Sub

End Class
