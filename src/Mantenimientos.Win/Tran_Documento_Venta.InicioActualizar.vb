' Backs a sales-document register form. On load, Inicio sets a default date range, colours four
' grid format conditions from the state table, titles the window from Codigo_documento and copies
' branch settings into AppSettings. Toolbar and grid events forward to named actions. Actualizar
' reads the dates on the UI thread, disables the action buttons and starts BackgroundWorker1,
' whose DoWork runs Actualizar_Inicio to build a filter and load TB, and whose completion calls
' Actualizar_Fin. Query errors are stored in Msje_Error instead of escaping the worker.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios

Partial Public Class Tran_Documento_Venta
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Document code(s) that restrict the register. Inicio reads it on Load, so it must be set
    ''' before the form loads. A pair such as "001','067" carries its own inner quotes so it can be
    ''' dropped straight into an IN list.
    ''' </summary>
    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(value As String)
            _codigo_documento = value
        End Set
    End Property

    ''' <summary>
    ''' Each worker is checked on its own, so two prompts appear if both are busy. Yes cancels and
    ''' disposes that worker. No or Cancel sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
                BackgroundWorker1.Dispose()
            Else : e.Cancel = True
            End If
        End If
        If BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
                BackgroundWorker2.Dispose()
            Else : e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub btnCancelacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelacion.ItemClick
        Cancelacion()
    End Sub
    ''' <summary>
    ''' Any exception skips the remaining setup steps and is reported through AlertControl1. This
    ''' includes a missing state row, a non-numeric idsucursal and a failed branch lookup.
    ''' </summary>
    Public Sub Inicio()
        Try
            btnAnularMasivo.Enabled = True
            ' The default range runs from the first day of the current month to now.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now
            ' FormatConditions 0 to 3 take their back colours from the state rows selected here,
            ' in this order. If a code has no row, indexing (0) throws and the catch handles it.
            Dim dr_Estados_PorPagar() As DataRow = General.TB_Estados.Select("codigo_estado='09'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(dr_Estados_PorPagar(0)("id_color"))
            Dim dr_Estados_Anulado() As DataRow = General.TB_Estados.Select("codigo_estado='13'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(dr_Estados_Anulado(0)("id_color"))
            Dim dr_Estados_Cancelado() As DataRow = General.TB_Estados.Select("codigo_estado='12'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(dr_Estados_Cancelado(0)("id_color"))
            Dim dr_Estados_Enviado() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(dr_Estados_Enviado(0)("id_color"))
            ' Only the exact paired strings get fixed titles. Any other non-empty code is looked
            ' up and its document name is converted to proper case for the title.
            Select Case Codigo_documento
                Case ""
                    Me.Text = "Registro de Ventas"
                Case "001','067"
                    Me.Text = "Registro de Facturas"

                Case "002','068"
                    Me.Text = "Registro de Boletas"
                Case "003','069"
                    Me.Text = "Registro de Notas de Credito"
                Case "004','070"
                    Me.Text = "Registro de Notas de Debito"
                Case Else
                    Dim be_documento As Documento_BE = Documento_BL.Obtener(Codigo_documento)
                    Me.Text = "Registro de " + StrConv(be_documento.Documento, vbProperCase)

            End Select
            ' A fixed code makes the document picker unnecessary, so it is hidden and the search
            ' button is moved left to fill the gap.
            If (Codigo_documento <> "") Then
                busDocumento.Visible = False
                lbldocumento.Visible = False
                btnBuscar.Left = 310
                ' The resumen button is shown only when the code is exactly "002"; any other value
                ' hides it.
                If Codigo_documento = "002" Then
                    btnResumenBoleta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Else
                    btnResumenBoleta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If
            End If
            personalizar()
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Dim be_sucursal As New Sucursal_BE
            ' AppSettings.Set changes only the settings held in memory for this process, and later
            ' readers see these branch values.
            be_sucursal = Sucursal_BL.traerSucursalPorID(Integer.Parse(Configuration.ConfigurationManager.AppSettings("idsucursal")))
            Configuration.ConfigurationManager.AppSettings.Set("idlista", be_sucursal.idlista)
            Configuration.ConfigurationManager.AppSettings.Set("idprecio", be_sucursal.idprecio)
            Configuration.ConfigurationManager.AppSettings.Set("IsFacElectronica", be_sucursal.flag_factura_electronica)
            ' The three issuer-name settings are overwritten only when electronic invoicing is "1"
            ' and idempresa is 4.
            If Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                If CDbl(Configuration.ConfigurationManager.AppSettings("idempresa")) = 4 Then
                    Configuration.ConfigurationManager.AppSettings.Set("razon_social_pos", "EMPRESA MODELO S.A.")
                    Configuration.ConfigurationManager.AppSettings.Set("RazonSocialEmisor", "EMPRESA MODELO S.A.")
                    Configuration.ConfigurationManager.AppSettings.Set("NombreComercialEmisor", "EMPRESA MODELO S.A.")
                End If

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the Ecuador-specific amount columns and hides the IGV and a-cuenta columns. It does
    ''' not change the colIva columns.
    ''' </summary>
    Public Sub ecuador()
        colAbono_Ecuador_Dolares.Visible = True
        ColAbono_Ecuador_soles.Visible = True
        colBIAfecto_Ecuador.Visible = True
        colBIInafecto_Ecuador.Visible = True
        'COLUMNAS QUE SE OCULTAN
        ColIGVDolares.Visible = False
        colIGVSoles.Visible = False
        colAcuentaDolares.Visible = False
        colAcuentaSoles.Visible = False
    End Sub
    ''' <summary>
    ''' Hides the Ecuador amount and IVA columns. It does not re-show the columns that ecuador()
    ''' hides.
    ''' </summary>
    Public Sub peru()
        colAbono_Ecuador_Dolares.Visible = False
        ColAbono_Ecuador_soles.Visible = False
        colBIAfecto_Ecuador.Visible = False
        colBIInafecto_Ecuador.Visible = False
        colIva_Ecuador_Dolares.Visible = False
        colIVA_Ecuador_Soles.Visible = False
    End Sub
    ''' <summary>
    ''' The credential chooses the column layout. NewVersion uses the peru layout but also hides
    ''' quantity; Ecuador additionally hides the Soles band.
    ''' </summary>
    Public Sub personalizar()
        Select Case General.CredencialSistema
            Case General.eCredencial.Ecuador
                banSoles.Visible = False
                colCantidad.Visible = False
                ecuador()
            Case General.eCredencial.NewVersion
                peru()
                colCantidad.Visible = False
            Case Else
                peru()
        End Select
    End Sub
    ''' <summary>
    ''' RunWorkerAsync throws on a busy worker, so a running query blocks a new one. The dates are
    ''' read here, on the UI thread, into fields that the worker later uses.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        ' BarEditItem1 is hidden in Inicio and shown here while the query runs.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' This runs on the worker thread through DoWork. It leaves any failure in Msje_Error rather
    ''' than throwing, and it clears Msje_Error first so an earlier error does not linger.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try

            Dim filtro As String = "1=1 "
            Dim sucursal As Integer = Configuration.ConfigurationManager.AppSettings("idsucursal")
            ' A fixed code is inserted as-is inside the quotes, so "002','068" becomes in
            ' ('002','068'). A picker code has its quotes doubled and is compared with =.
            If codigo_documento <> "" Then
                filtro += " and a.codigo_documento in ('" + codigo_documento + "')"
            Else
                filtro += If(busDocumento.Codigo = String.Empty, "", " and a.codigo_documento='" & busDocumento.Codigo.Replace("'", "''") & "'")
            End If
            ' flag_registroVentas forces sucursal to 0, which drops the branch condition. For
            ' example, idsucursal 3 without the flag adds " and a.idsucursal=3".
            If flag_registroVentas Then sucursal = 0
            filtro += IIf(sucursal > 0, " and a.idsucursal=" & sucursal, "")
            TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, filtro, Pos:=True, Firmado:=True)
            ' Every row's ok column is reset to False. AcceptChanges then commits these edits, so
            ' the rows start out Unchanged instead of Modified.
            For Each x As DataRow In TB.Rows
                x("ok") = False
            Next
            TB.AcceptChanges()

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

End Class
