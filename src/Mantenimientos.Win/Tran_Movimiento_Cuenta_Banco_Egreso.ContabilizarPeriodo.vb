' Posts bank egress movements to the accounting ledger and moves a single movement to another
' accounting period, working from the movements grid. Contabilizar checks the focused row and asks
' whether to post every eligible row or only the focused one. It stores the chosen rows in Filas,
' locks the toolbar and starts BackgroundWorker2. Contabilizar_Inicio posts each row in Filas and
' records any exception text in Msje_Error, and Contabilizar_Fin unlocks the controls and reports
' that message. Filas must be set before Contabilizar_Inicio runs, and Msje_Error should be read
' only after it ends. Cambiar_Periodo is separate and runs directly on the form's thread.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Security.Permissions

Imports System.Data.SqlClient

Imports System.Configuration


Partial Public Class Tran_Movimiento_Cuenta_Banco_Egreso
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Proceso"

#Region "Contabilizar"

    ''' <summary>
    ''' Rows whose month is closed for the egress book (app setting codigo_libro_egreso) are skipped
    ''' without any message. For each other row, Grabar_Voucher runs first, then Contabiliza
    ''' receives BE_Vou.
    ''' </summary>
    Public Sub Contabilizar_Inicio()

        ' Cleared first so a message left over from an earlier run is not reported as a new error
        ' by Contabilizar_Fin.
        Msje_Error = ""

        ' A single Try covers the whole loop, so the first exception stops every remaining row.
        ' Rows handled before it are not revisited.
        Try

            Dim row As DataRow

            For Each row In Filas

                ' Only the exact value "S" counts as closed. For example, a fecha of 15/03/2024
                ' checks year 2024 and month 3.
                If Not Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(row("fecha")).Year, CDate(row("fecha")).Month, ConfigurationManager.AppSettings("codigo_libro_egreso")) = "S" Then

                    Grabar_Voucher(row("codigo_banco"), row("cuenta_banco"), row("movimiento"), row("fecha"), row("descripcion"))

                    Movimiento_Cuenta_Banco_BL.Contabiliza(row("codigo_banco"), row("cuenta_banco"), row("movimiento"), row("idauditoria"), BE_Vou)

                End If

            Next

        Catch ex As Exception

            Msje_Error = ex.Message

        End Try

    End Sub

    ''' <summary>
    ''' Undoes the locking done in Contabilizar. The grid is refreshed only when no error was
    ''' recorded.
    ''' </summary>
    Public Sub Contabilizar_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnEliminar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnCambiarPeriodo.Enabled = True
        btnContabilizar.Enabled = True

        cbBancoCuenta.Enabled = True

        ' An empty Msje_Error means Contabilizar_Inicio caught no exception.
        If Msje_Error <> "" Then

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)

        Else

            AlertControl1.Show(Me, "Contabilizado", "Se contabilzo los Movimientos de Egreso", "ok", My.Resources.ok)

            Actualizar()

        End If

    End Sub

    Public Sub Contabilizar()

        ' Both workers are checked so a posting never overlaps a running query or another posting.
        If BackgroundWorker1.IsBusy Then

            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)

            Exit Sub

        End If

        If BackgroundWorker2.IsBusy Then

            AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)

            Exit Sub

        End If

        ' A movimiento of 0 is treated as no selection.
        If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then

            ' Automatic movements are refused here, and the bulk filter below also excludes them
            ' with automatic<>'S'.
            If GridView1.GetFocusedRowCellValue("automatico") <> "S" Then

                Dim MC As New Mensaje_Confirmacion

                MC.Titulo = "Contabilizar"
                MC.Mensaje = "¿Desea contabilizar todos los registros? De ser NO, solo se contabilizara el registro seleccionado"

                MC.ShowDialog()

                ' Tag "1" means the dialog was answered rather than closed. Respuesta then chooses
                ' between all rows (yes) and the focused row only (no).
                If MC.Tag = "1" Then

                    If MC.Respuesta Then

                        Filas = TB.Select("codigo_banco<>'' AND cuenta_banco<>'' AND movimiento<>0 AND automatico<>'S'")

                    Else

                        ' The filter is built by joining the focused values into text, with
                        ' movimiento quoted. For example, bank 01, account 123 and movement 45
                        ' give codigo_banco='01' AND cuenta_banco='123' AND movimiento='45'.
                        Filas = TB.Select("codigo_banco='" & GridView1.GetFocusedRowCellValue("codigo_banco") & "' AND cuenta_banco='" & GridView1.GetFocusedRowCellValue("cuenta_banco") & "' AND movimiento='" & GridView1.GetFocusedRowCellValue("movimiento") & "'")

                    End If

                    ' Shows the progress item and disables the actions so nothing else starts
                    ' while the worker runs. Contabilizar_Fin reverses every one of these
                    ' settings.
                    BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                    btnNuevo.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                    btnActualizar.Enabled = False
                    btnBuscar.Enabled = False
                    btnAuditoria.Enabled = False
                    btnCambiarPeriodo.Enabled = False
                    btnContabilizar.Enabled = False

                    cbBancoCuenta.Enabled = False

                    ' RunWorkerAsync returns at once, so this method ends before any posting is
                    ' done.
                    BackgroundWorker2.RunWorkerAsync()

                End If

            Else

                AlertControl1.Show(Me, "Error", "No se puede Contabilizar un Movimiento de Egreso Automatico", "error", My.Resources.problema)

            End If

        Else

            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

        End If

    End Sub

#End Region

#Region "Actualizar"

    Public Sub Cambiar_Periodo()

        Try

            If BackgroundWorker1.IsBusy Then

                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)

                Exit Sub

            End If

            If BackgroundWorker2.IsBusy Then

                AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion previa, primero debe cancelarla", "error", My.Resources.problema)

                Exit Sub

            End If


            If GridView1.GetFocusedRowCellValue("movimiento") > 0 Then

                If GridView1.GetFocusedRowCellValue("automatico") <> "S" Then

                    ' The closed-period check runs only when the movement already has a voucher
                    ' (idvoucher > 0). A movement that was never posted can be moved whatever its
                    ' period's status.
                    If GridView1.GetFocusedRowCellValue("idvoucher") > 0 Then

                        If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(GridView1.GetFocusedRowCellValue("fecha")).Year, CDate(GridView1.GetFocusedRowCellValue("fecha")).Month, ConfigurationManager.AppSettings("codigo_libro_egreso")) = "S" Then

                            AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)

                            Exit Sub

                        End If

                    End If

                    ' The dialog opens with the movement's current period, description and date.
                    ' After it closes, ts.Fecha and ts.Obs are read back as the new date and
                    ' description.
                    Dim ts As New Tran_Periodo

                    ts.Anio_Contable = CDate(GridView1.GetFocusedRowCellValue("fecha")).Year
                    ts.Mes_Contable = CDate(GridView1.GetFocusedRowCellValue("fecha")).Month
                    ts.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_egreso")
                    ts.Obs = GridView1.GetFocusedRowCellValue("descripcion")
                    ts.Fecha = GridView1.GetFocusedRowCellValue("fecha")
                    ts.Cambiar_Fecha = True

                    ts.ShowDialog()

                    If ts.Tag = "1" Then

                        Dim mc As New Mensaje_Confirmacion

                        mc.Titulo = "Cambio de Periodo"
                        mc.Mensaje = "¿Desea cambiar de periodo el Movimiento de Egreso?"

                        mc.ShowDialog()

                        If mc.Tag = "1" Then

                            If mc.Respuesta Then

                                ' The voucher is built with the new date and description before
                                ' Cambio_Periodo is called. Cambio_Periodo receives BE_Vou
                                ' together with the old idvoucher and idauditoria_vou.
                                Grabar_Voucher(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"), GridView1.GetFocusedRowCellValue("movimiento"), ts.Fecha, ts.Obs)

                                If Movimiento_Cuenta_Banco_BL.Cambio_Periodo(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"), GridView1.GetFocusedRowCellValue("movimiento"), GridView1.GetFocusedRowCellValue("idauditoria"), GridView1.GetFocusedRowCellValue("idvoucher"), GridView1.GetFocusedRowCellValue("idauditoria_vou"), BE_Vou, ts.Fecha, ts.Obs) Then

                                    AlertControl1.Show(Me, "Cambio de Periodo", "Se cambio de periodo el Movimiento de Egreso", "ok", My.Resources.ok)

                                    ' The year and month filters move to the new period so that
                                    ' Actualizar shows the moved movement. For example, 10/05/2024
                                    ' sets spAnio to 2024 and cbMes to month 5 as eMeses.
                                    spAnio.EditValue = ts.Fecha.Year
                                    cbMes.EditValue = CType(ts.Fecha.Month, Definiciones.eMeses)

                                    Actualizar()

                                Else

                                    AlertControl1.Show(Me, "Error", "No se cambio de periodo el Movimiento de Egreso", "error", My.Resources.problema)

                                End If

                            End If

                        End If

                    End If

                Else

                    AlertControl1.Show(Me, "Error", "No se puede cambiar de periodo un Movimiento de Egreso Automatico", "error", My.Resources.problema)

                End If

            Else

                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

            End If

        Catch ex As Exception
            ' Any exception, including one from the business-layer calls, is shown here rather
            ' than propagated.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

#End Region

#End Region

End Class
