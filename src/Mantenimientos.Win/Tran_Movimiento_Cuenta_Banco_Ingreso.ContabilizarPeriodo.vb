' Posts bank income movements to the ledger and moves a single movement to another period.
' Contabilizar chooses the rows into Filas, locks the toolbar and starts BackgroundWorker2.
' Contabilizar_Inicio walks Filas, building each voucher into the shared BE_Vou through
' Grabar_Voucher before Contabiliza records it, and keeps any error in Msje_Error.
' Contabilizar_Fin unlocks the toolbar and reports that message. Cambiar_Periodo runs on the
' calling thread, rebuilding the voucher with the new date before calling Cambio_Periodo. Each
' entry point refuses to start while either worker is busy.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Movimiento_Cuenta_Banco_Ingreso
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
#End Region

#Region "Controles"
#End Region

#Region "Funciones Privadas"
#End Region

#Region "Funciones Publicas"
    ''' <summary>
    ''' Rows whose own fecha falls in a closed period of the income ledger are skipped without a
    ''' message. The first exception ends the loop. Rows already posted stay posted, and the message
    ''' waits in Msje_Error for Contabilizar_Fin.
    ''' </summary>
    Public Sub Contabilizar_Inicio()
        Msje_Error = ""

        Try
            For Each Reg As DataRow In Filas
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(Reg("fecha")).Year, CDate(Reg("fecha")).Month, Configuration.ConfigurationManager.AppSettings("codigo_libro_ingreso")) <> "S" Then

                    ' Grabar_Voucher fills the shared BE_Vou and Contabiliza then reads it, so the
                    ' two calls must stay in this order for each row. The row's stored fecha and
                    ' descripcion are passed, so the voucher keeps the movement's own date.
                    Grabar_Voucher(Reg("codigo_banco"), Reg("cuenta_banco"), Reg("movimiento"), Reg("fecha"), Reg("descripcion"))
                    Movimiento_Cuenta_Banco_BL.Contabiliza(Reg("codigo_banco"), Reg("cuenta_banco"),
                                                           Reg("movimiento"), Reg("idauditoria"), BE_Vou)

                End If
            Next
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try


    End Sub
    ''' <summary>
    ''' Every control that Contabilizar disables must be re-enabled here, or the form stays locked.
    ''' Msje_Error is cleared at the start of each run, so a message shown here belongs to the
    ''' current run.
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

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            AlertControl1.Show(Me, "Contabilizado", "Se contabilzo los Movimientos de Ingreso", "ok", My.Resources.ok)
            Actualizar()
        End If
    End Sub
    ''' <summary>
    ''' Even when all rows are to be posted, the focused row must be a saved, non-automatic
    ''' movement.
    ''' </summary>
    Public Sub Contabilizar()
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

                Dim Msje_Conf = New Mensaje_Confirmacion
                Msje_Conf.Titulo = "Contabilizar"
                Msje_Conf.Mensaje = "¿Desea contabilizar todos los registros? De ser NO, solo se contabilizara el registro seleccionado"
                Msje_Conf.ShowDialog()
                ' Tag "1" means the dialog was answered. Respuesta True selects all rows and False
                ' selects only the focused one. Closing the dialog without answering posts
                ' nothing.
                If Msje_Conf.Tag = "1" Then
                    If Msje_Conf.Respuesta Then
                        ' The filter keeps every loaded row that has a bank, an account and a
                        ' movement and is not automatic. It does not exclude rows that already
                        ' have a voucher.
                        Filas = TB.Select("codigo_banco<>'' AND cuenta_banco<>'' AND movimiento<>0 AND automatico<>'S'")
                    Else
                        ' For bank 01, account 123 and movement 45, the filter becomes
                        ' "codigo_banco='01' AND cuenta_banco='123' AND movimiento='45'".
                        Filas = TB.Select("codigo_banco='" & GridView1.GetFocusedRowCellValue("codigo_banco") & "' AND cuenta_banco='" & GridView1.GetFocusedRowCellValue("cuenta_banco") & "' AND movimiento='" & GridView1.GetFocusedRowCellValue("movimiento") & "'")

                    End If

                    ' The toolbar is locked before the worker starts so that no other action can
                    ' begin while Filas is being posted.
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

                    BackgroundWorker2.RunWorkerAsync()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No se puede Contabilizar un Movimiento de Ingreso Automatico", "error", My.Resources.problema)
                Exit Sub
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' A movement with a voucher cannot leave a closed period. A movement with idvoucher 0 skips
    ''' that check.
    ''' </summary>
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

                    If GridView1.GetFocusedRowCellValue("idvoucher") > 0 Then
                        If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(GridView1.GetFocusedRowCellValue("fecha")).Year, CDate(GridView1.GetFocusedRowCellValue("fecha")).Month, Configuration.ConfigurationManager.AppSettings("codigo_libro_ingreso")) = "S" Then
                            AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                            Exit Sub
                        End If
                    End If


                    ' Tran_Periodo starts from the row's current period, date and description. Tag
                    ' "1" means a new date was accepted, and it is read back from TA.Fecha and
                    ' TA.Obs.
                    Dim TA = New Tran_Periodo
                    TA.Anio_Contable = CDate(GridView1.GetFocusedRowCellValue("fecha")).Year
                    TA.Mes_Contable = CDate(GridView1.GetFocusedRowCellValue("fecha")).Month
                    TA.Codigo_Libro = Configuration.ConfigurationManager.AppSettings("codigo_libro_ingreso")
                    TA.Obs = GridView1.GetFocusedRowCellValue("descripcion")
                    TA.Fecha = GridView1.GetFocusedRowCellValue("fecha")
                    TA.Cambiar_Fecha = True
                    TA.ShowDialog()
                    If TA.Tag = "1" Then

                        Dim Msje_Conf = New Mensaje_Confirmacion
                        Msje_Conf.Titulo = "Cambio de Periodo"
                        Msje_Conf.Mensaje = "¿Desea cambiar de periodo el Movimiento de Ingreso?"
                        Msje_Conf.ShowDialog()
                        If Msje_Conf.Tag = "1" Then
                            If Msje_Conf.Respuesta Then
                                ' The voucher is rebuilt from TA.Fecha before Cambio_Periodo runs,
                                ' because that call receives BE_Vou and its year and month come
                                ' from the new date.
                                Grabar_Voucher(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"),
                                               GridView1.GetFocusedRowCellValue("movimiento"), TA.Fecha, TA.Obs)
                                If Movimiento_Cuenta_Banco_BL.Cambio_Periodo(GridView1.GetFocusedRowCellValue("codigo_banco"), GridView1.GetFocusedRowCellValue("cuenta_banco"),
                                                        GridView1.GetFocusedRowCellValue("movimiento"), GridView1.GetFocusedRowCellValue("idauditoria"),
                                                        GridView1.GetFocusedRowCellValue("idvoucher"), GridView1.GetFocusedRowCellValue("idauditoria_vou"),
                                                                             BE_Vou,
                                                                             TA.Fecha,
                                                                             TA.Obs) Then

                                    AlertControl1.Show(Me, "Cambio de Periodo", "Se cambio de periodo el Movimiento de Ingreso", "ok", My.Resources.ok)
                                    ' The filters move to the new period so the reload shows the
                                    ' moved movement. For example, a new date in month 3 sets
                                    ' cbMes to the eMeses value 3.
                                    spAnio.EditValue = TA.Fecha.Year
                                    cbMes.EditValue = CType(TA.Fecha.Month, Definiciones.eMeses)


                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se cambio de periodo el Movimiento de Ingreso", "error", My.Resources.problema)
                                End If
                            End If
                        End If
                    End If

                Else
                    AlertControl1.Show(Me, "Error", "No se puede cambiar de periodo un Movimiento de Ingreso Automatico", "error", My.Resources.problema)
                    Exit Sub
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                Exit Sub
            End If
        Catch ex As Exception
            ' Any failure, such as a focused fecha that cannot be converted by CDate, ends here
            ' with no further step taken.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#End Region

End Class
