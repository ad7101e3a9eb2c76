' Posts bank transfers to accounting and moves a single transfer to another period. Contabilizar
' runs on the UI thread: it checks that both workers are idle, fills Filas with either every
' loaded transfer or only the focused one, disables the toolbar and starts BackgroundWorker2.
' Contabilizar_Inicio walks Filas and records any failure in Msje_Error. Contabilizar_Fin
' re-enables the toolbar and shows that result. Cambiar_Periodo works synchronously on the focused
' row only.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Posting and change of period of transfers, in the manner of Tran_Compensacion and
' Tran_Movimiento_Cuenta_Banco_Egreso: Contabilizar picks the rows, BackgroundWorker2 posts them.
Partial Public Class Tran_Transferencia_Banco

    Public Sub Contabilizar()
        If BackgroundWorker1.IsBusy Or BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        ' A focused key that is not greater than zero counts as no selection.
        If Not GridView1.GetFocusedRowCellValue("codigo_transferencia") > 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim ms As New Mensaje_Confirmacion
        ms.Titulo = "Contabilizar"
        ms.Mensaje = "¿Desea contabilizar todos los registros? De ser NO, solo se contabilizara el registro seleccionado"
        ms.ShowDialog()
        ' Tag "1" means the dialog was answered. Respuesta True selects all rows, and False
        ' selects only the focused row.
        If ms.Tag <> "1" Then Exit Sub
        If ms.Respuesta = True Then
            ' TB holds the last loaded list for the chosen year and month, so "all" means every
            ' transfer in that list with a positive key.
            Filas = TB.Select("codigo_transferencia>0")
        Else
            ' For example, a focused key of 57 gives the filter "codigo_transferencia=57".
            Filas = TB.Select("codigo_transferencia=" & CInt(GridView1.GetFocusedRowCellValue("codigo_transferencia")))
        End If
        ' These stay disabled until Contabilizar_Fin, so no load, edit or second posting can start
        ' while Filas is being posted.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnEliminar.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnCambiarPeriodo.Enabled = False
        btnContabilizar.Enabled = False
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    ''' <summary>Worker thread: posts each chosen transfer whose period is open.</summary>
    Public Sub Contabilizar_Inicio()
        Msje_Error = ""
        ' The Try wraps the whole loop, so the first exception stops every remaining row, and its
        ' message is kept for Contabilizar_Fin.
        Try
            For Each r As DataRow In Filas
                Dim f As Date = r("fecha")
                ' Each row is checked against its own date. Rows whose period is closed ("S") are
                ' skipped without any message.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(f.Year, f.Month, ConfigurationManager.AppSettings("codigo_libro_transferencia")) <> "S" Then
                    Transferencia_Banco_BL.Contabiliza(r("codigo_transferencia"), r("idauditoria"))
                End If
            Next
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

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
        ' The grid is reloaded only after a posting with no error.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            AlertControl1.Show(Me, "Contabilizado", "Se contabilizo las Transferencias", "ok", My.Resources.ok)
            Actualizar()
        End If
    End Sub

    Public Sub Cambiar_Periodo()
        If BackgroundWorker1.IsBusy Or BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        If Not GridView1.GetFocusedRowCellValue("codigo_transferencia") > 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim fecha As Date = GridView1.GetFocusedRowCellValue("fecha")
        Dim libro As String = ConfigurationManager.AppSettings("codigo_libro_transferencia")
        ' The check uses the focused row's current date before the dialog can change it.
        If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(fecha.Year, fecha.Month, libro) = "S" Then
            AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim c As New Tran_Periodo
        c.Anio_Contable = fecha.Year
        c.Mes_Contable = fecha.Month
        c.Codigo_Libro = libro
        c.Obs = GridView1.GetFocusedRowCellValue("glosa")
        c.Fecha = fecha
        c.Cambiar_Fecha = True
        c.ShowDialog()
        ' c.Fecha and c.Obs are read back from the dialog, so the new date and note come from what
        ' the user entered there.
        If c.Tag <> "1" Then Exit Sub
        If Transferencia_Banco_BL.Cambio_Periodo(GridView1.GetFocusedRowCellValue("codigo_transferencia"), GridView1.GetFocusedRowCellValue("idauditoria"), c.Fecha, c.Obs) Then
            AlertControl1.Show(Me, "Cambio de Periodo", "Se cambio de periodo la Transferencia", "ok", My.Resources.ok)
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No se cambio de periodo la Transferencia", "error", My.Resources.problema)
        End If
    End Sub

End Class
