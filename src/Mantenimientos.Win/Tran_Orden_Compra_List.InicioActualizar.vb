' Runs the purchase-order list form. It sets toolbar buttons by user permission, colors the grid
' by order status, applies the layout for each installation, and loads order headers without
' blocking the form. Inicio does the one-time setup and then calls visor, personaliza and
' Actualizar, in that order. Actualizar copies the date range into fechaIni and fechaFin, locks
' the toolbar and starts BackgroundWorker1. Actualizar_Inicio builds a SQL filter string and fills
' TB, keeping any failure in Msje_Error. Actualizar_Fin unlocks the toolbar and then either
' reports that error or binds TB to the grid.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports Reportes.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.Utils

Partial Public Class Tran_Orden_Compra_List
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Valida_Usuario()
        Try
            ' Each button gets its own access check for the purchase-order program. IIf returns 0
            ' when access is granted and 1 when it is not, which convert to
            ' BarItemVisibility.Always and BarItemVisibility.Never.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Nuevo) = True, 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Editar) = True, 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Eliminar) = True, 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Exportar) = True, 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Auditoria) = True, 0, 1)
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Aprobar) = True, 0, 1)
            btnRecuperar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Recuperar) = True, 0, 1)
            btnCerrarOC.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.Cerrar) = True, 0, 1)
            btnRutaAprobacion.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.RutaAprobacion) = True, 0, 1)
            btnEditorMaster.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.EditorMaster) = True, 0, 1)

            btnRetornaAtendido.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.RetornarAtendido) = True, 0, 1)
            btnEnvioAprobacionMultiple.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.AprobacionMultiple) = True, 0, 1)
            btnAtenderOC.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.PorAtender) = True, 0, 1)
            btnRetornarPendienteEntrega.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.PendienteEntrega) = True, 0, 1)
            btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.CopiarRegistro) = True, 0, 1)
            btnPorcentajeAvance.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.OrdenesCompra, Definiciones.eTipoAcceso.OC_Cambiar_Porcentaje_Avance) = True, 0, 1)

            ' When Mini is True, the first seven buttons are forced visible whatever their
            ' permission results. The buttons after btnRecuperar keep the visibility set from
            ' permissions.
            If Mini = True Then
                btnNuevo.Visibility = BarItemVisibility.Always
                btnEditar.Visibility = BarItemVisibility.Always
                btnAnular.Visibility = BarItemVisibility.Always
                btnExportar.Visibility = BarItemVisibility.Always
                btnAuditoria.Visibility = BarItemVisibility.Always
                btnAprobar.Visibility = BarItemVisibility.Always
                btnRecuperar.Visibility = BarItemVisibility.Always
            End If
        Catch ex As Exception
            ' If a check throws, the buttons already assigned keep their new visibility and the
            ' rest keep their previous one.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Valida_Usuario()
            cbUM.DataSource = Unidad_Medida_BL.ListaCB()
            ' The default range runs from midnight on the first of the current month to the
            ' current moment. For example, at 10:00 on the 17th, the range is the 1st at 00:00 to
            ' the 17th at 10:00.
            Me.deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            Me.deFechaFin.EditValue = Now

            ' Format conditions 0 to 9 must stay in this order because each index is paired with
            ' one status code. Each id_color integer from General.TB_Estados becomes a back color
            ' through Color.FromArgb. If a code is missing, Drow(0) throws, and the Catch then
            ' skips visor, personaliza and Actualizar.
            Dim Drow As DataRow() = General.TB_Estados.Select("codigo_estado='03'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(0), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow(0)("id_color")))
            Dim Drow_anulado As DataRow() = General.TB_Estados.Select("codigo_estado='05'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(1), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_anulado(0)("id_color")))

            ' Only DERMA keeps the normal font for status 05 rows. Every other credential also
            ' draws them with strikeout.
            Select Case General.CredencialSistema
                Case General.eCredencial.DERMA
                Case Else
                    DirectCast(Me.BandedGridView1.FormatConditions.Item(1), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.Font = New Font("Tahoma", 8.25!, CType(System.Drawing.FontStyle.Strikeout, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            End Select

            Dim Drow_cerrado As DataRow() = General.TB_Estados.Select("codigo_estado='10'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(2), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_cerrado(0)("id_color")))
            Dim Drow_completo As DataRow() = General.TB_Estados.Select("codigo_estado='15'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(3), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_completo(0)("id_color")))
            Dim Drow_parcial As DataRow() = General.TB_Estados.Select("codigo_estado='25'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(4), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_parcial(0)("id_color")))
            Dim Drow_parcial_atendido As DataRow() = General.TB_Estados.Select("codigo_estado='26'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(5), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_parcial_atendido(0)("id_color")))
            Dim Drow_ate_parcial As DataRow() = General.TB_Estados.Select("codigo_estado='29'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(6), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_ate_parcial(0)("id_color")))
            Dim Drow_ate_enviado As DataRow() = General.TB_Estados.Select("codigo_estado='31'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(7), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_ate_enviado(0)("id_color")))
            Dim Drow_env_parcial As DataRow() = General.TB_Estados.Select("codigo_estado='32'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(8), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_env_parcial(0)("id_color")))
            Dim Drow_env_atendido As DataRow() = General.TB_Estados.Select("codigo_estado='33'")
            DirectCast(Me.BandedGridView1.FormatConditions.Item(9), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(Drow_env_atendido(0)("id_color")))

            ' The same flag_proyectoOC setting also turns on the project filter in
            ' Actualizar_Inicio.
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                Me.colProyecto.Visible = True
            End If

            ' Layout is applied before the first load, so the grid is already arranged when
            ' Actualizar_Fin binds the data.
            visor()
            personaliza()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub visor()
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetalleOC") = "S" Then
            ' The split container is divided evenly when detail viewing is on. The Double result
            ' of the division is converted implicitly, so a height of 401 gives 200.5, which
            ' rounds to 200.
            Me.SplitContainerControl1.Panel1.Height = Me.SplitContainerControl1.Height / 2
            Me.SplitContainerControl1.Panel2.Height = Me.SplitContainerControl1.Height / 2
        Else
            Me.SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            Me.SplitContainerControl1.Panel2.Height = 0
            Me.SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub

    Public Sub personaliza()
        ' Credentials not listed here leave the column layout as designed.
        Select Case General.CredencialSistema
            Case General.eCredencial.CALLEDEX
                Me.colTitulo.Visible = False
                Me.colAreaTrabajo.Visible = False
            Case General.eCredencial.DERMA
                Me.colMesGasto.Visible = True
                Me.colMesGasto.ColVIndex = 5
        End Select
    End Sub

    Public Sub Actualizar()
        ' Only one query can run at a time. While the worker is busy, a new request is refused
        ' with an alert, not queued.
        If Me.BackgroundWorker1.IsBusy Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' The dates are copied into fields before the worker starts, so the filter and query
            ' code reads fixed values, not the editor controls.
            Me.fechaIni = Me.deFechaInicio.EditValue
            Me.fechaFin = Me.deFechaFin.EditValue
            Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' These seven buttons stay disabled until Actualizar_Fin re-enables the same seven.
            ' Other buttons, such as btnExportar, stay usable during the load.
            Me.btnNuevo.Enabled = False
            Me.btnEditar.Enabled = False
            Me.btnAnular.Enabled = False
            Me.btnActualizar.Enabled = False
            Me.btnBuscar.Enabled = False
            Me.btnAuditoria.Enabled = False
            Me.btnAprobar.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        ' Clearing the message first keeps an error from an earlier run from showing after a
        ' successful one.
        Msje_Error = ""
        Try
            Dim filtro_flag_atendidos As String
            ' Conditions are joined with " and ". For example, with both checkboxes ticked and
            ' Filtrar_usuario False, the filter is "a.codigo_estado<>'10' and
            ' a.codigo_estado<>'05'".
            If Me.chkFiltarAtendidos.EditValue Then
                filtro_flag_atendidos = "a.codigo_estado<>'10'"
            Else
                filtro_flag_atendidos = ""
            End If
            If Me.chkFiltrarAnulados.EditValue Then
                filtro_flag_atendidos = filtro_flag_atendidos & IIf(filtro_flag_atendidos = "", "", " and ") & "a.codigo_estado<>'05'"
            End If
            ' Single quotes in the configured user id are doubled, so the value stays inside its
            ' SQL string literal.
            If Me.Filtrar_usuario = True Then filtro_flag_atendidos = filtro_flag_atendidos & IIf(filtro_flag_atendidos = "", "", " and ") & " am.usuario = '" & Replace(System.Configuration.ConfigurationManager.AppSettings("usuario_id"), "'", "''") & "'"
            ' The supplier condition is used only when no other condition was added. For example,
            ' with nothing ticked and IdProveedor 7, the filter is " a.idpersona =7". Any ticked
            ' filter replaces the supplier condition instead of adding to it.
            If filtro_flag_atendidos = "" Then filtro_flag_atendidos = " a.idpersona =" & Me.IdProveedor
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                ' The project restriction applies only when flag_proyectoOC is "S" and the
                ' configured user id is not "Q".
                If System.Configuration.ConfigurationManager.AppSettings("usuario_id") <> "Q" Then
                    Dim TBp As New DataTable
                    TBp = Proyecto_BL.proyectosPorUSuario(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
                    Dim myrowp As DataRow
                    Dim idproyectos As String
                    idproyectos = ""
                    ' The ids are collected with a trailing comma, which is then cut off and the
                    ' list wrapped in parentheses. For example, ids 4 and 9 become "4,9," and then
                    ' "(4,9)". With no rows, "(0)" is used, so the IN list is never empty.
                    For Each myrowp In TBp.Rows
                        idproyectos += myrowp.Item("idproyecto") & ","
                    Next

                    If idproyectos = "" Then
                        idproyectos = "(0)"
                    Else
                        idproyectos = "(" & idproyectos.Substring(0, idproyectos.Length - 1) & ")"
                    End If

                    If filtro_flag_atendidos = "" Then
                        filtro_flag_atendidos = filtro_flag_atendidos & "a.idproyecto in " & idproyectos
                    Else
                        filtro_flag_atendidos = filtro_flag_atendidos & " and a.idproyecto in " & idproyectos
                    End If
                End If
            End If
            ' TB is only filled here; the grid does not see it until Actualizar_Fin binds it.
            Me.TB = Compra_Orden_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, filtro_flag_atendidos)

            ' For DERMA, the amounts shown are net of tax. For example, importe_soles 118 with
            ' impuesto_soles 18 becomes 100. A null dollar tax counts as 0; the soles tax has no
            ' such guard.
            If General.CredencialSistema = General.eCredencial.DERMA Then
                Dim myrow As DataRow
                For Each myrow In Me.TB.Rows
                    myrow.Item("importe_soles") = myrow.Item("importe_soles") - myrow.Item("impuesto_soles")
                    myrow.Item("importe_dolares") = myrow.Item("importe_dolares") - IIf(IsDBNull(myrow!impuesto_dolares) = True, 0, myrow!impuesto_dolares)
                Next
                ' AcceptChanges marks the adjusted rows as unchanged, so the subtraction is not
                ' tracked as a pending edit.
                Me.TB.AcceptChanges()
            End If
        Catch ex As Exception
            ' The error is only stored here and is shown later by Actualizar_Fin.
            Me.Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_Fin()
        ' This hides the item shown during loading and re-enables the same seven buttons that
        ' Actualizar disabled. It runs whether or not the load succeeded.
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnAuditoria.Enabled = True
        Me.btnAprobar.Enabled = True

        ' When there is an error, the method exits before binding, so the grid keeps showing the
        ' data from the last successful load.
        If Me.Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Me.Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        ' Columns are best-fitted after binding, so their widths match the newly loaded rows.
        GridControl2.DataSource = TB
        Me.BandedGridView1.BestFitColumns()
    End Sub

    Public Sub Exportar()
        Dim Temporal As String
        ' The suffix is added to a unique temp file name, so repeated exports write to different
        ' paths. Process.Start then opens the file in the program associated with .xls.
        Temporal = My.Computer.FileSystem.GetTempFileName() & "_Ordenes_Compra.xls"
        BandedGridView1.ExportToXls(Temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(Temporal)
    End Sub

    Public Sub Nuevo()
        Dim frm As Object
        Select Case General.CredencialSistema
            ' The MivetiaMini and CALLEDEX credentials open the Mini editor; all others open the
            ' full editor.
            Case General.eCredencial.MivetiaMini
                frm = New Tran_Orden_Compra_Mini_Edit
            Case General.eCredencial.CALLEDEX
                frm = New Tran_Orden_Compra_Mini_Edit
            Case Else
                frm = New Tran_Orden_Compra_Edit
        End Select
        ' frm is typed Object, so padre, Id_Registro and MdiParent are late-bound and fail only at
        ' run time if the chosen editor lacks them. Nuevo passes 0 as Id_Registro, and the editor
        ' opens under the same MDI parent as this list.
        frm.padre = Me
        frm.Id_Registro = 0
        frm.MdiParent = Me.MdiParent
        frm.Show()
    End Sub
End Class
