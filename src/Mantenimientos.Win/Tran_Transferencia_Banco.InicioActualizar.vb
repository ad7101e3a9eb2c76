' Lists the bank transfers of a chosen year and month and drives the toolbar actions on them: new,
' edit, delete, export, audit view and refresh. Valida_Usuario shows or hides each toolbar button
' from the user's access rights. Actualizar disables the toolbar and starts BackgroundWorker1.
' Actualizar_Inicio and Actualizar_Fin exchange their result only through the shared fields TB and
' Msje_Error, so Inicio must finish before Fin reads them. Delete and refresh both refuse to run
' while BackgroundWorker1 or BackgroundWorker2 is busy.
Imports System.Configuration
Imports System.Speech
Imports DevExpress.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Transferencia_Banco
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Valida_Usuario()
        Try

            ' A DevExpress bar item visibility of 0 shows the button and 1 hides it, so each line
            ' shows its button only when EsAccesible grants that access type for this program.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.Nuevo_Registro), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.Editar), 0, 1)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.Eliminar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.VerAuditoria), 0, 1)
            btnCambiarPeriodo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.CambiarPeriodo), 0, 1)
            ' Under that credential the accounting button is hidden whatever the user's rights
            ' are.
            If CredencialSistema = eCredencial.RenmeMex Then
                btnContabilizar.Visibility = 1
            Else
                btnContabilizar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Cuet_Transferencia_Banco, eTipoAcceso.Contabilizar), 0, 1)
            End If



        Catch ex As Exception
            ' An error here only raises an alert, so buttons already set keep their state and the
            ' remaining ones keep theirs.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()
            ' The year editor is limited to 2000 through the current year and starts on the
            ' current year.
            spAnio.Properties.MinValue = 2000
            spAnio.Properties.MaxValue = Now.Year
            spAnio.EditValue = Now.Year

            cbMes.Properties.DataSource = [Enum].GetValues(GetType(eMeses))
            ' The current month number is cast to eMeses, so month 3 selects the eMeses member
            ' whose value is 3.
            cbMes.EditValue = CType(Now.Month, eMeses)
            ' Loading the list is the last step, after the year and month editors hold values,
            ' because Actualizar reads them.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Exportar()
        Dim Archivo As String
        ' GetTempFileName creates an empty temp file. Adding the suffix gives a second, different
        ' path, so the export goes to a new file next to it.
        Archivo = My.Computer.FileSystem.GetTempFileName() + "_Transferencias.xls"
        GridView1.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls.
        Process.Start(Archivo)
    End Sub
    Public Sub Nuevo()
        ' Transferencia_cheques chooses which editor form is used. An Id_Registro of 0 opens the
        ' editor for a new record, seeded with the period shown in the list.
        If Transferencia_cheques = True Then
            Dim FrmTrans As New TransferenciaChequesEdit
            FrmTrans.Id_Registro = 0
            FrmTrans.Anio = spAnio.EditValue
            FrmTrans.Mes = cbMes.EditValue
            FrmTrans.Padre = Me
            FrmTrans.ShowDialog()
        Else
            Dim FrmTrans As New Tran_Transferencia_Banco_Edit
            FrmTrans.Id_Registro = 0
            FrmTrans.Anio = spAnio.EditValue
            FrmTrans.Mes = cbMes.EditValue
            FrmTrans.Padre = Me
            FrmTrans.ShowDialog()
        End If
    End Sub
    Public Sub Editar()
        ' Editing is allowed only when the user's rights left the Edit button visible. Without
        ' that right the call does nothing and shows no message.
        If btnEditar.Visibility = 0 Then
            ' A focused row whose codigo_transferencia is 0 or below counts as no selection. On
            ' edit the period is not passed, only the record id.
            If GridView1.GetFocusedRowCellValue("codigo_transferencia") > 0 Then
                If Transferencia_cheques = True Then
                    Dim FrmCheq As New TransferenciaChequesEdit
                    FrmCheq.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_transferencia")
                    FrmCheq.Padre = Me
                    FrmCheq.ShowDialog()
                Else
                    Dim FrmTrans As New Tran_Transferencia_Banco_Edit
                    FrmTrans.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_transferencia")
                    FrmTrans.Padre = Me
                    FrmTrans.ShowDialog()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub
    Public Sub Actualizar()
        ' Only one background job at a time: a running list query or accounting run blocks a new
        ' refresh.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            If BackgroundWorker2.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
            Else
                ' Shows the busy indicator and disables every toolbar action until Actualizar_Fin
                ' re-enables them, so no command can run against a list that is being reloaded.
                Me.BarEditItem1.Visibility = 0
                Me.btnNuevo.Enabled = False
                Me.btnEditar.Enabled = False
                Me.btnEliminar.Enabled = False
                Me.btnActualizar.Enabled = False
                Me.btnBuscar.Enabled = False
                Me.btnAuditoria.Enabled = False
                Me.btnCambiarPeriodo.Enabled = False
                Me.btnContabilizar.Enabled = False
                ' The period is copied from the editors into fields before the worker starts.
                ' Actualizar_Inicio reads these fields, not the controls.
                Anio = spAnio.EditValue
                Mes = cbMes.EditValue
                BackgroundWorker1.RunWorkerAsync()
            End If


        End If
    End Sub
    Public Sub Actualizar_Inicio()
        ' The error text is cleared first so that a failure from an earlier load does not show
        ' again after a successful one.
        Msje_Error = ""
        Try
            TB = Transferencia_Banco_BL.Listar_Todos(Anio, Mes)

        Catch ex As Exception
            ' The exception is kept as text rather than shown, so Actualizar_Fin reports it.
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = 1
        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnAuditoria.Enabled = True
        Me.btnCambiarPeriodo.Enabled = True
        Me.btnContabilizar.Enabled = True
        ' When the load failed, the grid keeps its previous data and only the alert is shown.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            Me.GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub
    Public Sub Eliminar()
        Try
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If
            If BackgroundWorker2.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            If GridView1.GetFocusedRowCellValue("codigo_transferencia") > 0 Then
                If GridView1.GetFocusedRowCellValue("idvoucher") > 0 Then
                    Dim f1 As Date = GridView1.GetFocusedRowCellValue("fecha")
                    ' A transfer that already has a voucher can be deleted only while its
                    ' accounting period is open. The year and month come from the row's fecha and
                    ' the ledger code comes from the app settings. A result of "S" stops the
                    ' delete.
                    If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(f1.Year, f1.Month, ConfigurationManager.AppSettings.Item("codigo_libro_transferencia")) = "S" Then
                        AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                        Exit Sub
                    End If
                End If

                Dim fech As New Mensaje_Confirmacion

                fech.Titulo = "Eliminar"
                fech.Mensaje = "¿Desea eliminar la Transferencia?"
                fech.ShowDialog()
                ' Deletion needs both a Tag of "1" and an affirmative Respuesta from the
                ' confirmation dialog. Any other close of the dialog deletes nothing.
                If fech.Tag = "1" Then
                    If fech.Respuesta = True Then
                        ' Both the transfer id and its voucher id are passed, so a row without a
                        ' voucher passes its idvoucher value as stored.
                        If Transferencia_Banco_BL.Elimina(GridView1.GetFocusedRowCellValue("codigo_transferencia"), GridView1.GetFocusedRowCellValue("idvoucher")) Then
                            AlertControl1.Show(Me, "Eliminado", "Se elimino la Transferencia", "ok", My.Resources.ok)
                            ' The refresh can start here because both workers were checked idle at
                            ' the top of this method.
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se elimino la Transferencia", "error", My.Resources.problema)
                        End If
                    End If

                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub
    Public Sub Auditoria()
        If GridView1.GetFocusedRowCellValue("codigo_transferencia") > 0 Then
            Dim FrmAuditoria As New Ver_Auditoria
            ' The audit viewer is keyed by the row's idauditoria, not by the transfer id. The list
            ' is reloaded after the viewer closes.
            FrmAuditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            FrmAuditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
