' Shows the movements of one bank account over a date range. It also shows the book balance, the
' total of outstanding cheques and the bank balance they add up to. Users with the right access
' can export, audit, add, edit or delete movements. Loading runs in two halves around
' BackgroundWorker1: Actualizar validates the account and copies the account, cheque filter and
' dates into fields, Actualizar_Inicio queries on the worker thread, and Actualizar_Fin binds the
' results on the UI thread. The book balance is written by the grid's custom total summary, and
' each edit dialog or deletion ends by calling Actualizar again.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Configuration

Public Class Con_Movimiento_Cuenta_Banco
    ''' <summary>
    ''' TB holds the movement rows bound to the grid; TB_Banco_Cuenta holds the selectable accounts,
    ''' looked up by their indice column.
    ''' </summary>
    Private TB As New DataTable
    Private TB_Banco_Cuenta As New DataTable
    ''' <summary>
    ''' Carries an exception message from the worker thread to Actualizar_Fin; an empty string means
    ''' the query succeeded.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' These fields are a snapshot of the selection, taken by Actualizar on the UI thread so that
    ''' the worker thread never reads controls.
    ''' </summary>
    Private Codigo_Banco As String
    Private Cuenta_Banco As String
    Private Filtro As String
    Private fechaIni As Date
    Private fechaFin As Date
    ''' <summary>
    ''' Importe_Cheque_No_Cobrado comes from the worker query; Importe_Saldo is set during the
    ''' grid's summary calculation.
    ''' </summary>
    Private Importe_Cheque_No_Cobrado As Decimal
    Private Importe_Saldo As Decimal
    ''' <summary>
    ''' Inicio reads this during Load, so the caller must set it before the form is shown.
    ''' </summary>
    Property Flag_pos As Boolean = False
    Property idmodulo As Integer
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CancelAsync only raises a flag that Actualizar_Inicio never checks, so the query still
        ' runs to the end; RunWorkerCompleted then skips all UI work if the form is already
        ' disposed. Answering No or Cancel keeps the form open.
        If (BackgroundWorker1.IsBusy) Then
            If (MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes) Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub Tran_Cheque_Recibo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Preselects the account whose indice is 1; if the list has no such row, Actualizar
        ' reports that no account is selected.
        cbBancoCuenta.EditValue = 1
        Actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    'Obtener totales por columnas agrupadas
    Private Sub GridView1_CustomSummaryCalculate(sender As System.Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        ' Fires the total summary of campo_calculado on the last row and takes that row's value,
        ' not a sum. Example: rows of 100, 150 and 90 make the total and Importe_Saldo 90. With no
        ' rows it never fires, so Importe_Saldo stays at the 0 that Actualizar_Fin set.
        If e.Item.fieldname = "campo_calculado" And e.IsTotalSummary And e.RowHandle = GridView1.RowCount - 1 Then
            e.TotalValue = e.GetValue("campo_calculado")
            Importe_Saldo = e.GetValue("campo_calculado")
        End If
    End Sub

    Public Sub Valida_Usuario()
        Try

            ' Each button stays hidden unless the user has that access right on the cash and bank
            ' movement report program.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.prg_general_reporte_mov_caja_banco, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.prg_general_reporte_mov_caja_banco, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()

            ' Default range runs from the first day of the current month to now.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            Dim _filtro As String
            ' POS mode limits the account list to the branch named by the idsucursal app setting
            ' and hides four detail columns. Otherwise the list is unfiltered.
            If Flag_pos = True Then
                btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                colProyecto.Visible = False
                colResponsable.Visible = False
                colComprobante.Visible = False
                colDocumento.Visible = False
                _filtro = "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'"
            Else
                btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                _filtro = ""
            End If
            TB_Banco_Cuenta = CuentaBanco_BL.Lista_CB(False, _filtro)
            cbBancoCuenta.Properties.DataSource = TB_Banco_Cuenta
            ' Runs after the POS branch, so this setting alone decides whether colProyecto is
            ' shown.
            If System.Configuration.ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If

            ' Whatever Flag_pos chose, new and edit start hidden here; only the machine-name check
            ' below can show edit, together with delete, again.
            btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            If Definiciones.Maquina = "dev-pc-1.example" Or Definiciones.Maquina = "dev-pc-2.example" Or Definiciones.Maquina = "dev-pc-3.example" Or Definiciones.Maquina = "dev-pc-4.example" Or Definiciones.Maquina = "dev-pc-5.example" Or Definiciones.Maquina = "dev-pc-6.example" Then
                btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Exportar()
        Dim _filename As String
        ' Only the POS_Online module with a ruta_xls setting writes to that folder. The name is
        ' appended without a separator, so the setting must end with one. The file name carries a
        ' 14-digit year-to-second timestamp.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            _filename = "Movimientos_Caja_Banco_" + Date.Now.ToString("yyyyMMddHHmmss") + ".xls"
            GridView1.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & _filename)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", _filename), "OK", My.Resources.ok)
        Else
            ' Otherwise the file goes next to a fresh temporary file and is opened with the
            ' program associated with .xls.
            _filename = My.Computer.FileSystem.GetTempFileName & "_Movimientos_Caja_Banco.xls"
            GridView1.ExportToXls(_filename)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(_filename)
        End If
    End Sub
    Public Sub Actualizar()
        ' Only one query may run at a time; a second request is refused instead of queued.
        If (BackgroundWorker1.IsBusy) Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        ElseIf String.IsNullOrEmpty(Convert.ToString(cbBancoCuenta.EditValue)) OrElse TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'").Length = 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ninguna cuenta", "error", My.Resources.problema)
        Else
            ' Shows the progress item and locks the selection and refresh controls until
            ' Actualizar_Fin unlocks them.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            cbBancoCuenta.Enabled = False

            ' At least one row matches here, as checked above. If several rows match, the last
            ' one wins.
            Dim NewsFilas() As DataRow = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
            For Each row As DataRow In NewsFilas
                Codigo_Banco = row("codigo_banco")
                Cuenta_Banco = row("cuenta_banco")
                ' Selects cheques of this bank and account with a nonzero amount that are not
                ' voided, are issued, signed and delivered, and are not reconciled. The secuencia
                ' test compares as text.
                Filtro = "ISNULL(importe,0.0)<>0.0 AND ISNULL(flag_anulado,'N')<>'S' AND ISNULL(flag_emitido,'N')='S' AND ISNULL(flag_firmado,'N')='S' AND ISNULL(entregado,'N')='S' AND ISNULL(flag_conciliado,'N')<>'S' AND secuencia>'0' AND codigo_banco='" & row("codigo_banco") & "' AND cuenta_banco='" & row("cuenta_banco") & "'"
            Next
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            ' Dates are copied just before the worker starts, so edits made during the query do
            ' not affect it.
            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub
    ''' <summary>
    ''' Runs on the worker thread; any exception is kept in Msje_Error rather than raised, so
    ''' RunWorkerCompleted always reaches Actualizar_Fin.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try

            TB = Movimiento_Cuenta_Banco_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, 0, 0, Codigo_Banco, Cuenta_Banco, "", "")

            Importe_Cheque_No_Cobrado = Chequera_BL.Obener_Importe(Filtro)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Controls are unlocked before the error check, so a failed query leaves the form usable with
    ''' the previous grid contents.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        cbBancoCuenta.Enabled = True

        If (Msje_Error <> "") Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        ' Resetting before UpdateTotalSummary lets GridView1_CustomSummaryCalculate write the new
        ' balance; with no rows the balance stays 0.
        Importe_Saldo = 0
        GridControl2.DataSource = TB
        GridView1.BestFitColumns()
        GridView1.UpdateTotalSummary()

        txtSaldo.EditValue = Importe_Saldo
        ' Bank balance is the book balance plus outstanding cheques. Example: book 90 with 40
        ' outstanding gives 130.
        txtSaldoBanco.EditValue = Importe_Saldo + Importe_Cheque_No_Cobrado
        txtChequeNoCobrado.EditValue = Importe_Cheque_No_Cobrado

    End Sub
    Public Sub Auditoria()

        ' Opens the audit viewer only for a focused row with a positive movimiento, passing its
        ' idauditoria, and refreshes after the viewer closes.
        If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick

        ' Passes the selected account's bank and account codes to the editor; if no account row
        ' matches, neither is set. The grid is refreshed once the dialog closes.
        Dim edicion As New MovimientoCajaEdit
        Dim NewsFilas() As DataRow = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
        For Each row As DataRow In NewsFilas
            edicion.Codigo_Banco = row("codigo_banco")
            edicion.Cuenta_Banco = row("cuenta_banco")
        Next
        edicion.ShowDialog()
        Actualizar()
    End Sub

    Sub editar()
        ' Does nothing when no row with a positive movimiento is focused; otherwise the editor
        ' opens on that movement.
        If (GridView1.GetFocusedRowCellValue("movimiento") > 0) Then
            Dim edicion As New MovimientoCajaEdit

            Dim NewsFilas() As DataRow = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta.EditValue & "'")
            For Each row As DataRow In NewsFilas
                edicion.Codigo_Banco = row("codigo_banco")
                edicion.Cuenta_Banco = row("cuenta_banco")
            Next

            edicion.Id_Registro = GridView1.GetFocusedRowCellValue("movimiento")
            edicion.ShowDialog()
            Actualizar()

        End If
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Sub Eliminar()
        Try
            ' Checks run in order: automatic movements cannot be deleted, a movement number must
            ' be present, and the period of the row's fecha must be open in the ledger named by
            ' codigo_libro_ingreso. Only then is confirmation asked.
            If GridView1.GetFocusedRowCellValue("automatico") <> "S" Then
                If Val(GridView1.GetFocusedRowCellValue("movimiento")) > 0 Then
                    If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(GridView1.GetFocusedRowCellValue("fecha")).Year, CDate(GridView1.GetFocusedRowCellValue("fecha")).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_ingreso")) = "S" Then
                        AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                        Exit Sub
                    End If

                    Dim _Mensaje As New Mensaje_Confirmacion

                    _Mensaje.Titulo = "Eliminar"
                    _Mensaje.Mensaje = "¿Desea eliminar el Movimiento seleccionado?"
                    _Mensaje.ShowDialog()

                    ' A Tag of "1" marks a dialog that was answered, and Respuesta holds the
                    ' answer; only both together delete.
                    If _Mensaje.Tag = "1" Then
                        If _Mensaje.Respuesta Then
                            ' Deletes by bank, account, movement number and voucher id taken from
                            ' the focused row; success triggers a refresh.
                            Dim result As Boolean = TelviZo.BusinessLogic.Movimiento_Cuenta_Banco_BL.Elimina(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"), GridView1.GetFocusedRowCellValue("movimiento"), GridView1.GetFocusedRowCellValue("idvoucher"))
                            If result Then
                                AlertControl1.Show(Me, "Eliminado", "Se elimino el Movimiento de Ingreso", "ok", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se elimino el Movimiento de Ingreso", "error", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un registro.", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No se puede eliminar un Movimiento de Ingreso Automatico", "error", My.Resources.problema)
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
