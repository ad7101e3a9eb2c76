' Lists the voucher headers of one accounting year, month and ledger book in a banded grid, and
' handles create, edit, void, audit and Excel export on them. Actualizar copies the filters into
' the fields Anio, Mes and Codigo_Libro, locks the menu buttons and starts BackgroundWorker1.
' Actualizar_Inicio fills TB or Msje_Error from those fields without touching any control.
' Actualizar_Fin then unlocks the buttons and binds TB or shows the error. Valida_Usuario decides
' which buttons are visible at all, and Editar relies on that visibility.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports Utilitarios.Funciones
Imports TelviZo.BusinessEntities.General

Partial Public Class Tran_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Botones Menu"

    ''' <summary>
    ''' The search button reloads the grid with whatever year, month and book are currently
    ''' selected.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region

#Region "Subrutinas"

    ''' <summary>
    ''' Each button is hidden rather than disabled when UsuarioBL.EsAccesible denies its access type
    ''' for the voucher program; the audit button depends on Mostrar access.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CON_Transaccion_Voucher, eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CON_Transaccion_Voucher, eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CON_Transaccion_Voucher, eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CON_Transaccion_Voucher, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CON_Transaccion_Voucher, eTipoAcceso.Mostrar), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            ' If a permission check throws, the buttons set before it keep their new visibility
            ' and the rest keep their previous one.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Inicio()

        Try
            ' Permissions are applied first, so a failure later in Inicio still leaves the menu
            ' restricted.
            Valida_Usuario()
            ' The year spinner runs from 2000 to the current year and starts on the current year
            ' and month.
            spAnio.Properties.MinValue = 2000
            spAnio.Properties.MaxValue = Now.Year
            spAnio.EditValue = Now.Year
            cbMes.Properties.DataSource = System.Enum.GetValues(GetType(eMeses))
            ' The cast uses the month number as the enum value, so in March this selects the
            ' eMeses member whose value is 3.
            cbMes.EditValue = CType(Now.Month, eMeses)
            cbLibro.Properties.DataSource = Libro_Contable_BL.Lista_CB(False)

            Dim filas() As DataRow
            ' The two highlight colours come from the ARGB integers stored in the TB_Estados rows
            ' with state codes '04' and '05'. If either row is missing, filas(0) throws and the
            ' catch shows the alert, leaving that colour unset.
            filas = TB_Estados.Select("codigo_estado='04'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

            filas = TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(filas(0)("id_color"))

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    ''' <summary>
    ''' A second load is refused while the worker runs, because the load shares the Anio, Mes,
    ''' Codigo_Libro, TB and Msje_Error fields.
    ''' </summary>
    Public Sub Actualizar()

        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else

            If cbLibro.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "Seleccione un Libro Contable", "error", My.Resources.problema)
                cbLibro.Focus()
                Exit Sub
            End If

            ' The filters are copied into fields before the worker starts, so later edits to the
            ' controls do not change the running query.
            Anio = spAnio.EditValue
            Mes = cbMes.EditValue
            If cbLibro.EditValue = Nothing Then Codigo_Libro = "" Else Codigo_Libro = cbLibro.EditValue

            ' The progress item is shown and every action button is locked until Actualizar_Fin
            ' unlocks them.
            BarEditItem1.Visibility = BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()

        End If

    End Sub

    Public Sub Actualizar_Inicio()

        ' An empty Msje_Error means success; an exception from the fetch is stored in it instead
        ' of being raised.
        Msje_Error = ""
        Try
            TB = Voucher_BL.Listar_Todos_Cabecera(Anio, Mes, Codigo_Libro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    Public Sub Actualizar_Fin()

        ' The buttons are unlocked whether or not the fetch failed; hidden buttons stay hidden
        ' because only Enabled changes here.
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        ' On an error the grid keeps the rows it showed before the load.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            BandedGridView1.BestFitColumns()
        End If

    End Sub

    Public Sub Exportar()

        Dim Archivo As String

        ' A random name in the temp folder, no file created before the export. The suffix ends
        ' the name in .xls, so the file opens by its extension.
        Archivo = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_Asientos.xls"
        BandedGridView1.ExportToXls(Archivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' The exported file is opened with whichever program Windows associates with .xls.
        Diagnostics.Process.Start(Archivo)

    End Sub

    Public Sub Nuevo()

        ' A new voucher needs a selected book and an open period for the selected year, month and
        ' book.
        If cbLibro.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Seleccione un Libro Contable", "error", My.Resources.problema)
            cbLibro.Focus()
            Exit Sub
        End If

        If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(spAnio.EditValue, cbMes.EditValue, cbLibro.EditValue) = "S" Then
            AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim Frm As New Tran_Voucher_Edit
        ' An Id_Registro of 0 asks the edit form for a new voucher; no Tag is set, so several
        ' new-voucher windows can be open at once.
        Frm.Id_Registro = 0
        Frm.Anio_Contable = spAnio.EditValue
        Frm.Mes_Contable = cbMes.EditValue
        Frm.Codigo_Libro = cbLibro.EditValue
        Frm.MdiParent = Me.MdiParent
        Frm.Padre = Me
        Frm.Show()

    End Sub

    Public Sub Editar()

        ' Does nothing when editing is hidden by permissions or locked during a load.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            If BandedGridView1.GetFocusedRowCellValue("idvoucher") > 0 Then
                Dim Frm As Tran_Voucher_Edit

                'Valida si ya esta abierta
                For Each Formu As Form In MdiParent.MdiChildren
                    ' Editor windows are tagged "ASIENTO-" plus the voucher id, e.g. "ASIENTO-57",
                    ' so an already open editor gets focus instead of a second one opening.
                    If Formu.Tag = "ASIENTO-" & BandedGridView1.GetFocusedRowCellValue("idvoucher") Then
                        Formu.Focus()
                        Exit Sub
                    End If
                Next

                Frm = New Tran_Voucher_Edit
                Frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idvoucher")
                ' The editor gets the filter year, month and book, not the values stored in the
                ' focused row.
                Frm.Anio_Contable = spAnio.EditValue
                Frm.Mes_Contable = cbMes.EditValue
                Frm.Codigo_Libro = cbLibro.EditValue
                Frm.Tag = "ASIENTO-" & BandedGridView1.GetFocusedRowCellValue("idvoucher")
                Frm.MdiParent = MdiParent
                Frm.Padre = Me
                Frm.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub


    Public Sub Anular()

        Try

            ' Voiding is blocked during a load because a successful void starts a reload.
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            If BandedGridView1.GetFocusedRowCellValue("idvoucher") > 0 Then
                ' Vouchers flagged as automatic cannot be voided. A voucher already voided is
                ' skipped without any message.
                If BandedGridView1.GetFocusedRowCellValue("flag_automatico") <> "S" Then
                    'Verificar si no esta anulado
                    If BandedGridView1.GetFocusedRowCellValue("anulado") <> "S" Then

                        ' Unlike Nuevo, the closed-period check uses the row's own year, month and
                        ' book rather than the filters.
                        If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(BandedGridView1.GetFocusedRowCellValue("anio"), BandedGridView1.GetFocusedRowCellValue("mes"), BandedGridView1.GetFocusedRowCellValue("codigo_libro")) = "S" Then
                            AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                            Exit Sub
                        End If

                        Dim Msj As New Mensaje_Confirmacion
                        Msj.Titulo = "Anular"
                        Msj.Mensaje = "¿Desea anular el Asiento Contable?"
                        Msj.ShowDialog()
                        ' The void goes ahead only when the dialog's Tag is "1" and Respuesta is
                        ' True; any other outcome silently does nothing.
                        If Msj.Tag = "1" Then
                            If Msj.Respuesta = True Then

                                ' The void is sent with both the voucher id and the row's audit
                                ' id.
                                If Voucher_BL.Anula(BandedGridView1.GetFocusedRowCellValue("idvoucher"), BandedGridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Asiento Contable", "ok", My.Resources.ok)
                                    ' The grid is reloaded so the voided row shows its new state
                                    ' and colour.
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Asiento Contable", "error", My.Resources.problema)
                                End If

                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No se puede anular un Asiento Contable Automatico", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Auditoria()
        If BandedGridView1.GetFocusedRowCellValue("idvoucher") > 0 Then

            Dim FrmAud As New Ver_Auditoria
            ' The audit viewer is keyed by the row's audit id. Because it is modal, the reload
            ' runs only after it closes.
            FrmAud.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            FrmAud.ShowDialog()
            Actualizar()

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

#End Region

End Class
