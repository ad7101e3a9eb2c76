' Lists a bank account's income movements for a chosen year and month, and lets the user create,
' edit, delete, export or audit them. The user's system credential decides which buttons show and
' which editor opens. Sistemas users get the modal IngresoCaja form followed by an immediate
' refresh; other users get a non-modal MDI child (Tran_Movimiento_Cuenta_Banco_Edit) that receives
' this form as Padre_I. Loading goes through BackgroundWorker1. Actualizar copies the selected
' bank, account, year and month into shared fields, Actualizar_Inicio fills TB and Msje_Error from
' them, and Actualizar_Fin re-enables the controls and binds the grid.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports System.Configuration

Partial Public Class Tran_Movimiento_Cuenta_Banco_Ingreso
    Inherits DevExpress.XtraEditors.XtraForm

    'Variables para usar dentro del background WORKER.


    Public Sub Valida_Usuario()
        Try
            ' Administrador is the only credential that changes anything here, by hiding the
            ' accounting button; every other credential leaves the toolbar as it is.
            Select Case General.CredencialSistema
                Case General.eCredencial.Administrador
                    'lo que puedo hacer
                    btnContabilizar.Visibility = BarItemVisibility.Never
                Case Else
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Dim Dr As DataRow
            Dim Indice As Integer
            Indice = 0
            ' Rows are numbered 1..n in the "indice" column so the combo can key on a simple
            ' integer. Later lookups filter on this column to recover codigo_banco and
            ' cuenta_banco.
            Tbcajas = Cuenta_Banco_BL.Lista_CB("")

            For Each Dr In Tbcajas.Rows
                Indice = Indice + 1
                Dr.Item("indice") = Indice
            Next
            cbBancoCuenta.Properties.DataSource = Tbcajas
            ' TB_Banco_Cuenta refers to the same table as Tbcajas, so the indices written above
            ' are visible through both fields.
            TB_Banco_Cuenta = Tbcajas
            ' Index 1 is the first listed account, so it is preselected whenever the list is
            ' non-empty.
            cbBancoCuenta.EditValue = 1

            If General.CredencialSistema = General.eCredencial.Sistemas Then
                ' The title applies only to the Sistemas credential: Tipo_movimiento 1 shows
                ' advances, and any other value shows regularizations.
                If Tipo_movimiento = 1 Then
                    Me.Text = "Ingreso de Adelantos"
                Else
                    Me.Text = "Ingreso de Regularizaciones"
                End If
            End If

            'verifica el usuario 
            Valida_Usuario()


            ' The year spinner runs from 2000 up to the current year and starts on the current
            ' year.
            spAnio.Properties.MinValue = 2000
            spAnio.Properties.MaxValue = Now.Year
            spAnio.EditValue = Now.Year


            cbMes.Properties.DataSource = System.[Enum].GetValues(GetType(Definiciones.eMeses))
            ' The month combo is bound to the eMeses enum values, and the current month number is
            ' cast to that enum (for example 3 for March) to preselect it.
            cbMes.EditValue = CType(Now.Month, Definiciones.eMeses)

            ' Only the exact setting value "S" shows the project column; a missing key or any
            ' other value hides it.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub personaliza()
        'girar de acuerdo a la credencial
        Select Case General.CredencialSistema
            ' Sistemas users do not see the accounting or change-period buttons; the other
            ' credentials are not touched here.
            Case General.eCredencial.Sistemas
                btnContabilizar.Visibility = BarItemVisibility.Never
                btnCambiarPeriodo.Visibility = BarItemVisibility.Never
            Case Else
                'a todos los demas no

        End Select
    End Sub

    Public Sub Exportar()
        ' The "_Ingresos.xls" suffix is appended to a fresh temp file name, so each export gets
        ' its own path.
        Dim direccio As String = My.Computer.FileSystem.GetTempFileName & "_Ingresos.xls"
        GridView1.ExportToXls(direccio)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(direccio)

    End Sub

    Public Sub Nuevo()
        If General.CredencialSistema = General.eCredencial.Sistemas Then
            Dim Codigo_banco_ As String = ""
            Dim Cuenta_banco_ As String = ""
            Dim Dr As DataRow
            ' Sistemas branch: finds the selected account by its indice; if several rows match,
            ' the last one wins, and if none match, the bank and account stay empty strings.
            For Each Dr In Tbcajas.Select("indice=" & cbBancoCuenta.EditValue)
                Codigo_banco_ = Dr.Item("codigo_banco")
                Cuenta_banco_ = Dr.Item("cuenta_banco")
            Next

            Dim f1 As New IngresoCaja
            f1.Tipo_movimiento = Tipo_movimiento
            f1.Codigo_banco = Codigo_banco_
            f1.Cuenta_banco = Cuenta_banco_

            ' ShowDialog blocks until IngresoCaja closes, so the refresh that follows sees any
            ' saved movement.
            f1.ShowDialog()
            Actualizar()


        Else
            Dim Frm As New Tran_Movimiento_Cuenta_Banco_Edit


            'buscar el codigo_banco cuenta_banco

            Dim DrBanco() As DataRow
            Dim Dr As DataRow
            ' Non-Sistemas branch: the new movement gets Id_Registro 0 and the "I" flag, plus the
            ' period currently chosen on screen. The editor opens non-modally, and Padre_I gives
            ' it a reference back to this form.
            DrBanco = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
            For Each Dr In DrBanco
                Frm.Codigo_Banco = Dr.Item("codigo_banco")
                Frm.Cuenta_Banco = Dr.Item("cuenta_banco")
            Next

            Frm.Id_Registro = 0
            Frm.Ingreso_Egreso = "I"

            Frm.Anio = spAnio.EditValue
            Frm.Mes = cbMes.EditValue

            Frm.MdiParent = Me.MdiParent
            Frm.Padre_I = Me
            Frm.Show()
        End If
    End Sub

    Public Sub Editar()
        ' Does nothing unless the edit button is fully visible. A positive "movimiento" on the
        ' focused row is treated as a valid selection.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
                If General.CredencialSistema = General.eCredencial.Sistemas Then
                    Dim Frm As New IngresoCaja
                    Frm.Idmovimiento = GridView1.GetFocusedRowCellValue("movimiento")
                    Frm.Codigo_banco = GridView1.GetFocusedRowCellValue("codigo_banco")
                    Frm.Cuenta_banco = GridView1.GetFocusedRowCellValue("cuenta_banco")

                    Frm.ShowDialog()
                    Actualizar()

                Else
                    'para el responsable de caja
                    'Verificación de Ventana única de Edición.
                    'Busfoja si ya esta la ventana en el MDI.
                    Dim Frms As Form
                    ' Keeps one editor per movement. The tag is built from the prefix, bank code,
                    ' account and movement number, and an MDI child that already carries that tag
                    ' is focused instead of opening a second copy.
                    For Each Frms In Me.MdiParent.MdiChildren
                        If Frms.Tag = "MOVIMIENTO-CUENTA-BANCO-INGRESO-" & GridView1.GetFocusedRowCellValue("codigo_banco") & "-" & GridView1.GetFocusedRowCellValue("cuenta_banco") & "-" & GridView1.GetFocusedRowCellValue("movimiento") Then
                            Frms.Focus()
                            Exit Sub
                        End If
                    Next
                    Dim Frm As New Tran_Movimiento_Cuenta_Banco_Edit
                    Frm.Codigo_Banco = GridView1.GetFocusedRowCellValue("codigo_banco")
                    Frm.Cuenta_Banco = GridView1.GetFocusedRowCellValue("cuenta_banco")
                    Frm.Id_Registro = GridView1.GetFocusedRowCellValue("movimiento")
                    Frm.Ingreso_Egreso = "I"


                    ' This tag must be built exactly like the one compared in the loop above, or
                    ' duplicate windows will no longer be detected.
                    Frm.Tag = "MOVIMIENTO-CUENTA-BANCO-INGRESO-" & GridView1.GetFocusedRowCellValue("codigo_banco") & "-" & GridView1.GetFocusedRowCellValue("cuenta_banco") & "-" & GridView1.GetFocusedRowCellValue("movimiento")

                    Frm.MdiParent = Me.MdiParent
                    Frm.Padre_I = Me
                    Frm.Show()
                End If


            Else

                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Actualizar()
        ' A refresh is refused while the list worker or the accounting worker (BackgroundWorker2)
        ' is running, and the user is told to cancel it first.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            If BackgroundWorker2.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
            Else
                ' With no account selected, the refresh silently does nothing.
                If cbBancoCuenta.EditValue <> Nothing Then
                    ' Shows the progress item and disables every action and the account combo
                    ' until Actualizar_Fin runs, so the user cannot change the inputs mid-query.
                    BarEditItem1.Visibility = BarItemVisibility.Always
                    btnNuevo.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                    btnActualizar.Enabled = False
                    btnBuscar.Enabled = False
                    btnAuditoria.Enabled = False
                    btnCambiarPeriodo.Enabled = False
                    btnContabilizar.Enabled = False
                    cbBancoCuenta.Enabled = False

                    Dim DrBanco() As DataRow
                    Dim Dr As DataRow
                    DrBanco = Tbcajas.Select("indice='" & cbBancoCuenta.EditValue & "'")

                    For Each Dr In DrBanco
                        ' The bank, account, year and month are copied into fields here, because
                        ' Actualizar_Inicio reads these fields and never reads the controls.
                        Codigo_Banco = Dr.Item("codigo_banco")
                        Cuenta_Banco = Dr.Item("cuenta_banco")
                    Next

                    Anio = spAnio.EditValue
                    Mes = cbMes.EditValue

                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        'Se produce en un nuevo Thread


        Msje_Error = ""

        Try
            'listado de cabecera

            TB = Movimiento_Cuenta_Banco_BL.Listar_Todos_Cabecera(Nothing, Nothing, Anio, Mes, Codigo_Banco, Cuenta_Banco, "I", "")

        Catch ex As Exception
            ' The exception is only stored, not shown here; Actualizar_Fin reports it once the
            ' query has finished.
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_Fin()
        ' Undoes everything Actualizar disabled, whether or not the query failed.
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnCambiarPeriodo.Enabled = True
        btnContabilizar.Enabled = True
        cbBancoCuenta.Enabled = True


        ' On error the grid keeps its previous data. Otherwise TB replaces the data source and the
        ' columns are resized to fit it.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Public Sub Eliminar()
        Try
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Else
                If BackgroundWorker2.IsBusy Then
                    AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
                Else
                    If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
                        ' Only movements linked to a voucher (idvoucher > 0) are checked against
                        ' the closed periods of the income ledger named in the
                        ' "codigo_libro_ingreso" setting. The check uses the year and month of the
                        ' row's date, and a result of "S" aborts the delete.
                        If GridView1.GetFocusedRowCellValue("idvoucher") > 0 Then
                            'lee fecha para cerrar
                            Dim Fecha_p1 As Date = GridView1.GetFocusedRowCellValue("fecha")
                            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(Fecha_p1.Year, Fecha_p1.Month, ConfigurationManager.AppSettings("codigo_libro_ingreso")) = "S" Then
                                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                                Exit Sub
                            End If
                        End If


                        Dim f As New Mensaje_Confirmacion
                        f.Titulo = "Eliminar"
                        f.Mensaje = "¿Desea eliminar el Movimiento de Ingreso?"
                        f.ShowDialog()
                        ' Deletion goes ahead only when the confirmation dialog sets Tag to "1"
                        ' and Respuesta is True. Closing the dialog in any other way cancels it.
                        If f.Tag = "1" Then
                            If f.Respuesta Then
                                Dim Respuesta As Boolean
                                ' The voucher id is passed along with the bank, account and
                                ' movement number. A True result reloads the list; False shows an
                                ' error and leaves the grid unchanged.
                                Respuesta = Movimiento_Cuenta_Banco_BL.Elimina(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"), GridView1.GetFocusedRowCellValue("movimiento"), GridView1.GetFocusedRowCellValue("idvoucher"))
                                If Respuesta Then
                                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Movimiento de Ingreso", "ok", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se elimino el Movimiento de Ingreso", "error", My.Resources.problema)
                                End If
                            End If
                        End If


                    Else
                        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Auditoria()
        If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
            Dim f As New Ver_Auditoria
            ' The audit viewer is keyed by the row's idauditoria, not by its movement number, and
            ' the list is reloaded after the modal dialog closes.
            f.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            f.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub


End Class
