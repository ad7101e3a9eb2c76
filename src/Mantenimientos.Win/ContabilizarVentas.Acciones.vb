' Lists sales documents for a date range so they can be posted to accounting, and lets the user
' open a document or its voucher, or export the grid. actualizar disables the search controls and
' starts the hiloDatos background worker. actualizar_inicio builds the filter and fills TB,
' recording any failure in msg_error without touching controls. actualizar_fin re-enables the
' controls and either shows that error or binds TB to the grid. The shared fields filtro, TB,
' msg_error and marca carry state between these steps.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base
Imports Utilitarios


Partial Public Class ContabilizarVentas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub nuevo()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then

        End If
    End Sub

    Public Sub editar()
        If gvPrincipal.GetFocusedRowCellValue("idtransaccion") <> Nothing Then
            ' Rows with flag_pos "S" open in the retail quick-sale form as a modal, read-only
            ' dialog. Any other row opens as a non-modal MDI child window.
            If gvPrincipal.GetFocusedRowCellValue("flag_pos") = "S" Then
                Dim frm As VentaRapidaRetailEdit = New VentaRapidaRetailEdit()
                frm.Codigo_Movimiento_Caja = gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                frm.Codigo_documento = gvPrincipal.GetFocusedRowCellValue("codigo_documento")
                frm.Grabar_Cambio = False 'cuando se ve desde el reporte no se debe graba ningun cambio
                frm.ShowDialog()
            Else
                Dim frm As Tran_Documento_Venta_Edit = New Tran_Documento_Venta_Edit()
                frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                frm.Codigo_documento = gvPrincipal.GetFocusedRowCellValue("codigo_documento")
                ' The "DOCUMENTO-" tag names the window after its transaction id, the same tagging
                ' scheme Ver_Asiento uses to find open voucher windows.
                frm.Tag = "DOCUMENTO-" & gvPrincipal.GetFocusedRowCellValue("idtransaccion")
                frm.MdiParent = Me.MdiParent
                frm.Show()
            End If

        End If
    End Sub

    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then 'en pedido = 05
            Dim confirmar As New Mensaje_Confirmacion

        End If
    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim confirmar As New Mensaje_Confirmacion

        End If
    End Sub

    Public Sub exportar()
        Dim x As String
        ' Appending the suffix gives an .xls path next to the temp file, so Process.Start opens it
        ' with whatever program is associated with .xls.
        x = My.Computer.FileSystem.GetTempFileName + "_datos.xls"

        gvPrincipal.ExportToXls(x)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(x)
    End Sub

    Public Sub salir()
        Close()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a second refresh is simply
        ' ignored.
        If hiloDatos.IsBusy = True Then
            Exit Sub
        End If

        ' These controls stay disabled until actualizar_fin re-enables them.
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' With the checkbox set, the filter becomes "c.flag_venta='S'  and
            ' isnull(a.idvoucher,0)=0". This keeps only sales documents with no voucher, where a
            ' null voucher id counts as 0.
            filtro = "c.flag_venta='S' "

            Dim x As Boolean
            x = chkNoContabilizados.EditValue

            If x = True Then
                filtro += " and isnull(a.idvoucher,0)=0"
            End If

            TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(deFechaInicio.EditValue, deFechaFin.EditValue, filtro, Pos:=True)

            ' Every row starts unticked. AcceptChanges makes these resets the baseline, so only
            ' later user edits count as changes.
            For Each r As DataRow In TB.Rows
                r("ok") = False
            Next

            TB.AcceptChanges()
        Catch ex As Exception
            ' The message is stored for actualizar_fin, which reports it.
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        btnSalir.Enabled = True
        btnContabilizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On error the grid keeps its previous data. Clearing msg_error keeps the next refresh
        ' from being reported as failed.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
            marca = False
        End If
    End Sub

    Public Sub Ver_Asiento(ByVal id As Integer)
        ' An id of 0 equals Nothing here, so no voucher is opened for it.
        If id <> Nothing Then

            ' If a window with this voucher's tag is already open, it is focused rather than
            ' opened twice.
            For Each hijo As Form In Me.MdiParent.MdiChildren
                If hijo.Tag = "ASIENTO-" & id Then
                    hijo.Focus()

                    Exit Sub
                End If
            Next

            Dim frm As Tran_Voucher_Edit = New Tran_Voucher_Edit
            frm.Id_Registro = id
            ' The accounting period comes from the focused row's document date; a March document
            ' gives Mes_Contable 3.
            frm.Anio_Contable = CDate(gvPrincipal.GetFocusedRowCellValue("fecha_documento")).Year
            frm.Mes_Contable = CDate(gvPrincipal.GetFocusedRowCellValue("fecha_documento")).Month
            frm.Codigo_Libro = Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")
            frm.Tag = "ASIENTO-" & gvPrincipal.GetFocusedRowCellValue("idvoucher")
            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If
    End Sub

End Class
