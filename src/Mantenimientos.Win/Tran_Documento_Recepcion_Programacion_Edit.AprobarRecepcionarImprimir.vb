' Adds four actions to the reception programming edit form: approving the loaded programming,
' opening the reception focused in the grid, printing a payment schedule report, and showing audit
' history. They share the form's state: `_Id_Registro` and `Numeracion_Proyecto` identify the
' programming, `TB` feeds the report, `busProyecto` supplies project data, and the focused row of
' `BandedGridView1` selects the reception. `Aprobar` reloads the record before it checks status,
' so its checks use saved values, not unsaved edits. All failures show an `AlertControl1` message
' instead of raising errors.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class Tran_Documento_Recepcion_Programacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "frm_Cotizacion_Operaciones_Edit: Appearance métodos de llamadas"
    'Aprobar
    Public Sub Aprobar()
        Try
            If _Id_Registro > 0 Then
                ' Reloads from storage and overwrites `BE`, so the status and approval checks
                ' below see the saved record.
                BE = Documento_Recepcion_Programacion_BL.Obtener(_Id_Registro)

                ' Status "05" goes to the "annulled" message in the Else branch; any other status
                ' may continue.
                If BE.Codigo_Estado <> "05" Then
                    ' An already approved programming falls through with no message at all.
                    If BE.Flag_Aprobado <> "S" Then
                        Dim msj As New Mensaje_Confirmacion
                        msj.Titulo = "Aprobar"
                        msj.Mensaje = "¿Desea aprobar la Programacion N°: " + Numeracion_Proyecto + "?, si ha realizado cambios primero debe guardarlos"
                        msj.ShowDialog()

                        ' Continues only when the dialog Tag is "1" and the answer is yes; any
                        ' other close exits silently.
                        If msj.Tag = "1" Then
                            If msj.Respuesta = True Then
                                Dim Numeracion_Proyecto_T As String
                                Numeracion_Proyecto_T = Numeracion_Proyecto

                                Dim ref As New Motivo_Referencia
                                ref.Titulo = "Comentario"
                                ref.PWD = False
                                ' The comment dialog is shown without password entry; its
                                ' `Referencia` is sent as the approval comment.
                                ref.ShowDialog()

                                If ref.Tag = "1" Then
                                    ' True shows success and closes the form; false keeps the form
                                    ' open for another try.
                                    If Documento_Recepcion_Programacion_BL.Aprueba(_Id_Registro, IdAuditoria, ref.Referencia) = True Then
                                        AlertControl1.Show(Me, "Aprobado", "Se aprobo la Programacion N°: " + Numeracion_Proyecto_T, "ok", My.Resources.ok)
                                        Me.Close()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se aprobo la Programacion N°: " + Numeracion_Proyecto_T, "error", My.Resources.problema)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "Una Programacion anulada no se puede aprobar", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception, including a failure in `Obtener`, shows the generic support text with
            ' the exception message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    'Recepcionar
    Public Sub Recepcionar()
        ' Runs only while the toolbar button is visible; otherwise the call does nothing.
        If btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_recepcion") > 0 Then

                ' A flag of "S" opens the honorarium reception modally, and `Inicio` then reloads
                ' this form after it closes.
                If BandedGridView1.GetFocusedRowCellValue("flag_rph") = "S" Then
                    Dim x As New Tran_Documento_Recepcion_Honorario_Edit
                    x.Codigo_Programacion = _Id_Registro
                    x.Id_Registro = CInt(BandedGridView1.GetFocusedRowCellValue("codigo_recepcion"))
                    x.ShowDialog()
                    Inicio()
                Else
                    ' Looks through the MDI siblings for a window whose Tag holds this reception
                    ' code, and focuses it instead of opening a duplicate.
                    For Each frm As Form In Me.MdiParent.MdiChildren
                        If frm.Tag = "DOCUMENTO-RECEPCION-COMPRAS-RECEPCION-" & BandedGridView1.GetFocusedRowCellValue("codigo_recepcion") Then
                            frm.Focus()
                            Exit Sub
                        End If
                    Next

                    Dim x As New Tran_Documento_Recepcion_Compra_Edit
                    x.Codigo_Programacion = _Id_Registro
                    x.Id_Registro = CInt(BandedGridView1.GetFocusedRowCellValue("codigo_recepcion"))
                    ' Uses the same Tag format as the search above, so a later call finds this
                    ' window.
                    x.Tag = "DOCUMENTO-RECEPCION-COMPRAS-RECEPCION-" & BandedGridView1.GetFocusedRowCellValue("codigo_recepcion")
                    x.MdiParent = Me.MdiParent
                    x.Show()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    'Imprimir
    Public Sub Imprimir()
        Try
            If _Id_Registro > 0 Then
                Dim ds As New DataSet
                Dim i As Int32 = 0

                ' The report rows are appended to the first table of this dataset.
                ds = Rpt_Cuenta_Por_Pagar_BL.Listar_Programacion_Pagos()

                ' Adds one report row per row of `TB`; `item` numbers them 1, 2, 3 in that order.
                For Each row As DataRow In TB.Rows
                    Dim dr As DataRow = ds.Tables(0).NewRow
                    dr("empresa") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    dr("ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")

                    ' Project fields are filled only when a project is chosen, and they are read
                    ' from the first row of its `Tabla`.
                    If Not busProyecto.Codigo = Nothing Then
                        dr("proyecto") = busProyecto.Descripcion
                        dr("responsable_proyecto") = busProyecto.Tabla.Rows(0)("responsable_proyecto")
                        ' Counts Sunday-start week boundaries from the project start to the
                        ' payment date; a Sunday start with payment two Sundays later gives 2.
                        dr("semana_proyecto") = DateDiff(DateInterval.WeekOfYear, CDate(busProyecto.Tabla.Rows(0)("fecha_inicio")), CDate(deFechaPago.EditValue), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    End If

                    ' Counts from January 1 of the current year, not the payment year, so a
                    ' payment date in an earlier year gives a negative week.
                    dr("semana_anio") = DateDiff(DateInterval.WeekOfYear, CDate("01/01/" & Now.Year), CDate(deFechaPago.EditValue), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                    ' The delivery date is sent only while its editor is visible; otherwise it is
                    ' null.
                    If deFechaEnvio.Visible = True Then
                        dr("fecha_entrega") = deFechaEnvio.EditValue
                    Else
                        dr("fecha_entrega") = DBNull.Value
                    End If

                    dr("fecha_pago") = deFechaPago.EditValue
                    dr("doc") = row("doc")
                    dr("proveedor") = row("persona")

                    ' Only the first detail row supplies the budget item fields because of `Exit
                    ' For`; with no details these columns stay empty.
                    Dim TBdep As DataTable = Documento_Recepcion_BL.Listar_Todos_Detalles(CInt(row("codigo_recepcion")))

                    For Each depen As DataRow In TBdep.Rows
                        dr("partida") = depen("partida")
                        dr("partida_nombre") = depen("partida_nombre")
                        dr("obs_partida") = depen("glosa")
                        Exit For
                    Next

                    dr("moneda") = row("mon")
                    dr("total_soles") = row("total_soles")
                    dr("total_dolares") = row("total_dolares")
                    dr("neto_pagar_soles") = row("neto_pagar_soles")
                    dr("neto_pagar_dolares") = row("neto_pagar_dolares")
                    dr("fondo_garantia_soles") = row("fondo_garantia_soles")
                    dr("fondo_garantia_dolares") = row("fondo_garantia_dolares")
                    dr("detraccion_soles") = row("detraccion_soles")
                    dr("detraccion_dolares") = row("detraccion_dolares")
                    dr("concepto") = row("glosa")

                    If Not busProyecto.Codigo = Nothing Then
                        dr("aprueba_proyecto") = busProyecto.Tabla.Rows(0)("aprueba_programacion_pagos")
                        dr("entrega_proyecto") = busProyecto.Tabla.Rows(0)("entrega_programacion_pagos")
                        dr("recibe_proyecto") = busProyecto.Tabla.Rows(0)("recibe_programacion_pagos")
                    End If

                    dr("numeracion_proyecto") = Numeracion_Proyecto

                    i = i + 1
                    dr("item") = i

                    ds.Tables(0).Rows.Add(dr)
                Next

                ' Marks the appended rows unchanged before the report binds to them.
                ds.Tables(0).AcceptChanges()

                Dim Rp As New Rpt_Programacion_Pago

                ' The report gets the application connection string and uses the dataset built
                ' above as its data.
                Rp.SqlConnection1.ConnectionString = General.Conexion
                Rp.DataSource = ds

                Rp.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    'Auditoria
    Public Sub Auditoria()
        ' Opens the audit viewer modally for the focused row's `idauditoria`, not its reception
        ' code.
        If BandedGridView1.GetFocusedRowCellValue("codigo_recepcion") > 0 Then
            Dim Aud_Cab As New Ver_Auditoria
            Aud_Cab.Id_Registro = CInt(BandedGridView1.GetFocusedRowCellValue("idauditoria"))
            Aud_Cab.ShowDialog()
            Exit Sub
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

#End Region

End Class
