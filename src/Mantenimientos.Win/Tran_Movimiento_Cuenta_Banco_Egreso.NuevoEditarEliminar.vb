' Lists the bank-account egress ("E") movements for a chosen account, year and month. It shows or
' hides toolbar buttons by user permission, loads the movement headers, and opens the shared edit
' form to create or change records. Inicio must run first, because it fills TB_Banco_Cuenta, which
' Nuevo and Actualizar search by the selected "indice" to get the bank code and account.
' Actualizar copies the filters into form fields, locks the toolbar and starts BackgroundWorker1.
' Actualizar_Inicio fills TB and Msje_Error from those fields without touching controls, and
' Actualizar_Fin unlocks the toolbar and binds TB or reports the error.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports System.Configuration
Imports DevExpress.XtraBars

Partial Public Class Tran_Movimiento_Cuenta_Banco_Egreso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each button is made Always visible only when UsuarioBL.EsAccesible grants that access type
    ''' for this program, otherwise Never. Editar uses btnEditar's visibility as its permission
    ''' check, so this must run before editing is possible.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnCambiarPeriodo.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.CambiarPeriodo), BarItemVisibility.Always, BarItemVisibility.Never)
            ' Under this one credential value the posting button stays hidden whatever the user's
            ' access.
            If (TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.CERTIFIED_ZENNEVAN) Then
                btnContabilizar.Visibility = BarItemVisibility.Never
            Else
                btnContabilizar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Movimiento_Cuenta_Banco_Egreso, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Contabilizar), BarItemVisibility.Always, BarItemVisibility.Never)
            End If
        Catch ex As Exception
            ' Buttons set before the failing call keep their new visibility; the rest keep their
            ' designer state.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Valida_Usuario()
            ' The year spinner accepts 2000 up to the current year and starts on the current year
            ' and month; Now.Month is cast straight to eMeses, so March gives the member whose
            ' value is 3.
            spAnio.Properties.MinValue = 2000
            spAnio.Properties.MaxValue = Now.Year
            spAnio.EditValue = Now.Year


            cbMes.Properties.DataSource = [Enum].GetValues(GetType(Definiciones.eMeses))
            cbMes.EditValue = CType(Now.Month, Definiciones.eMeses)

            ' This table stays in TB_Banco_Cuenta as the lookup that Nuevo and Actualizar search
            ' by "indice".
            TB_Banco_Cuenta = Cuenta_Banco_BL.Lista_CB("")
            cbBancoCuenta.Properties.DataSource = TB_Banco_Cuenta

            ' The project column shows only when the setting is exactly "S"; a missing or
            ' different value hides it.
            If (ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S") Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        Dim sArchivo As String
        ' GetTempFileName creates an empty temp file and returns its path, so the suffix makes a
        ' second, separate path such as "…tmp1A.tmp_Egresos.xls"; Process.Start then opens it with
        ' whatever program handles .xls.
        sArchivo = My.Computer.FileSystem.GetTempFileName & "_Egresos.xls"
        GridView1.ExportToXls(sArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(sArchivo)
    End Sub

    ''' <summary>
    ''' Id_Registro 0 tells the edit form this is a new record. No Tag is set, so each call opens
    ''' another editor.
    ''' </summary>
    Public Sub Nuevo()
        Dim TB_Aux() As DataRow
        Dim FRow As DataRow
        Dim NEW_Movimiento_Cuenta_Banco_Egreso As New Tran_Movimiento_Cuenta_Banco_Edit

        ' A selected value of 3 builds the filter "indice='3'"; if several rows match, the last
        ' one's bank and account win, and if none match they are left unset.
        TB_Aux = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
        For Each FRow In TB_Aux
            NEW_Movimiento_Cuenta_Banco_Egreso.Codigo_Banco = FRow("codigo_banco")
            NEW_Movimiento_Cuenta_Banco_Egreso.Cuenta_Banco = FRow("cuenta_banco")
        Next
        NEW_Movimiento_Cuenta_Banco_Egreso.Id_Registro = 0
        NEW_Movimiento_Cuenta_Banco_Egreso.Ingreso_Egreso = "E"
        NEW_Movimiento_Cuenta_Banco_Egreso.Anio = spAnio.EditValue
        NEW_Movimiento_Cuenta_Banco_Egreso.Mes = cbMes.EditValue
        ' MdiParent keeps the editor inside the same MDI container, and Padre_E hands it a
        ' reference back to this list.
        NEW_Movimiento_Cuenta_Banco_Egreso.MdiParent = MdiParent
        NEW_Movimiento_Cuenta_Banco_Egreso.Padre_E = Me
        NEW_Movimiento_Cuenta_Banco_Egreso.Show()
    End Sub

    Public Sub Editar()
        Dim Edit_Movimiento_Cuenta_Banco_Egreso As Tran_Movimiento_Cuenta_Banco_Edit
        Dim ChildForm As Form

        ' When the edit button is hidden for this user, the call does nothing and shows no
        ' message.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            ' A focused movement number above zero counts as a selected record.
            If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
                ' An editor is found by its Tag key, e.g. bank "01", account "123", movement 45
                ' gives "MOVIMIENTO-CUENTA-BANCO-EGRESO-01-123-45", so the same movement is
                ' focused rather than opened twice.
                For Each ChildForm In Me.MdiParent.MdiChildren
                    If ChildForm.Tag = "MOVIMIENTO-CUENTA-BANCO-EGRESO-" & GridView1.GetFocusedRowCellValue("codigo_banco") & "-" & GridView1.GetFocusedRowCellValue("cuenta_banco") & "-" & GridView1.GetFocusedRowCellValue("movimiento") Then
                        ChildForm.Focus()
                        Exit Sub
                    End If
                Next

                Edit_Movimiento_Cuenta_Banco_Egreso = New Tran_Movimiento_Cuenta_Banco_Edit
                Edit_Movimiento_Cuenta_Banco_Egreso.Codigo_Banco = GridView1.GetFocusedRowCellValue("codigo_banco")
                Edit_Movimiento_Cuenta_Banco_Egreso.Cuenta_Banco = GridView1.GetFocusedRowCellValue("cuenta_banco")
                Edit_Movimiento_Cuenta_Banco_Egreso.Id_Registro = GridView1.GetFocusedRowCellValue("movimiento")
                Edit_Movimiento_Cuenta_Banco_Egreso.Ingreso_Egreso = "E"
                ' This Tag must use the same format as the search above, or later calls would open
                ' duplicates.
                Edit_Movimiento_Cuenta_Banco_Egreso.Tag = "MOVIMIENTO-CUENTA-BANCO-EGRESO-" & GridView1.GetFocusedRowCellValue("codigo_banco") & "-" & GridView1.GetFocusedRowCellValue("cuenta_banco") & "-" & GridView1.GetFocusedRowCellValue("movimiento")
                Edit_Movimiento_Cuenta_Banco_Egreso.MdiParent = MdiParent
                Edit_Movimiento_Cuenta_Banco_Egreso.Padre_E = Me
                Edit_Movimiento_Cuenta_Banco_Egreso.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Actualizar()
        Dim TB_Aux() As DataRow
        Dim FRow As DataRow

        ' A new load is refused while either the query worker or the posting worker is running.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        ElseIf BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' With no account selected, nothing is loaded and no message is shown.
            If cbBancoCuenta.EditValue <> Nothing Then
                ' BarEditItem1 goes to Always (0) while loading and back to Never (1) in
                ' Actualizar_Fin.
                BarEditItem1.Visibility = 0
                ' Locking these controls stops a second query, edits or an account change while
                ' the worker runs; Actualizar_Fin unlocks exactly this set.
                btnNuevo.Enabled = False
                btnEditar.Enabled = False
                btnEliminar.Enabled = False
                btnActualizar.Enabled = False
                btnBuscar.Enabled = False
                btnAuditoria.Enabled = False
                btnCambiarPeriodo.Enabled = False
                btnContabilizar.Enabled = False
                cbBancoCuenta.Enabled = False

                TB_Aux = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
                For Each FRow In TB_Aux
                    Codigo_Banco = FRow("codigo_banco")
                    Cuenta_Banco = FRow("cuenta_banco")
                Next

                ' The filters are copied into fields so the loading step reads plain values
                ' instead of controls.
                Anio = spAnio.EditValue
                Mes = cbMes.EditValue
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        ' Clearing the message first keeps an earlier failure from being reported for this load.
        Msje_Error = ""
        Try
            ' "E" limits the headers to egress movements for the stored year, month, bank and
            ' account.
            TB = Movimiento_Cuenta_Banco_BL.Listar_Todos_Cabecera(Nothing, Nothing, Anio, Mes, Codigo_Banco, Cuenta_Banco, "E", "")
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Controls are unlocked whether the load succeeded or not.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = 1
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnCambiarPeriodo.Enabled = True
        btnContabilizar.Enabled = True
        cbBancoCuenta.Enabled = True
        ' On failure the grid keeps its previous data and only the error message is shown.
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: workers idle, row selected, movement not automatic, period open when a
    ''' voucher exists, user confirmation, then deletion.
    ''' </summary>
    Public Sub Eliminar()
        Dim M_Confi As Mensaje_Confirmacion
        Try
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            ElseIf BackgroundWorker2.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If
            If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
                If GridView1.GetFocusedRowCellValue("automatico") <> "S" Then
                    ' The closed-period check applies only to movements with a voucher (idvoucher
                    ' above zero). It takes year and month from the row's "fecha", so a date in
                    ' March 2023 asks about 2023/3 in the book named by "codigo_libro_egreso"; "S"
                    ' blocks the deletion.
                    If GridView1.GetFocusedRowCellValue("idvoucher") > 0 Then
                        Dim fch As Date = CDate(GridView1.GetFocusedRowCellValue("fecha"))
                        Dim anio As Integer = fch.Year
                        If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(anio, CDate(GridView1.GetFocusedRowCellValue("fecha")).Month, ConfigurationManager.AppSettings("codigo_libro_egreso")) = "S" Then
                            AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                            Exit Sub
                        End If
                    End If
                    M_Confi = New Mensaje_Confirmacion
                    M_Confi.Titulo = "Eliminar"
                    M_Confi.Mensaje = "¿Desea eliminar el Movimiento de Egreso?"
                    M_Confi.ShowDialog()
                    ' Deletion goes ahead only when the dialog set Tag to "1" and Respuesta to
                    ' True; any other close cancels silently.
                    If M_Confi.Tag = "1" Then
                        If M_Confi.Respuesta = True Then
                            ' Bank, account, movement and voucher id identify what to delete; on
                            ' success the list is reloaded through Actualizar, which may itself
                            ' refuse if a worker is busy.
                            If Movimiento_Cuenta_Banco_BL.Elimina(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"), GridView1.GetFocusedRowCellValue("movimiento"), GridView1.GetFocusedRowCellValue("idvoucher")) Then
                                AlertControl1.Show(Me, "Eliminado", "Se elimino el Movimiento de Egreso", "ok", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se elimino el Movimiento de Egreso", "error", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No se puede eliminar un Movimiento de Egreso Automatico", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Auditoria()
        ' Selection is tested on "movimiento", but the viewer receives the row's "idauditoria";
        ' the list reloads after the modal dialog closes.
        If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
            Dim Ver As New Ver_Auditoria
            Ver.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            Ver.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
