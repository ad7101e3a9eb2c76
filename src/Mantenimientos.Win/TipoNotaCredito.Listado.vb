' Lists sales documents (credit note types, judging by the query it calls) for a date range in a
' banded grid, with rows colored by state. On load, Inicio sets default dates, state colors, the
' window title, columns for the current credential and the corporate checkbox, then starts a
' refresh. A refresh has three steps on BackgroundWorker1. Actualizar copies the dates and locks
' the buttons on the UI thread. Actualizar_Inicio builds a WHERE filter and queries on the worker
' thread, leaving the rows in TB or an error in Msje_Error. Actualizar_Fin unlocks the buttons and
' binds the grid. Callers must set idmodulo, flag_registroVentas and Codigo_documento before the
' form loads, because Inicio reads them.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XlReportingLink
Imports System.Math
Imports System.Diagnostics
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Imports Utilitarios.Win
Imports Utilitarios.Win.Action_Win


Partial Public Class TipoNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Read only by Inicio to decide whether the corporate checkbox is shown and checked.
    ''' </summary>
    Private _idmodulo As Integer
    Public Property idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' When True, Actualizar_Inicio sets the branch to 0, so no branch condition is added.
    ''' </summary>
    Private _flag_registroVentas As Boolean
    Public Property flag_registroVentas() As Boolean
        Get
            Return _flag_registroVentas
        End Get
        Set(ByVal value As Boolean)
            _flag_registroVentas = value
        End Set
    End Property


    ''' <summary>
    ''' Drives the title in Inicio and the document filter in Actualizar_Inicio, and is passed to
    ''' the non-Ecuador edit form. An empty value means no document filter and the title "Registro
    ''' de Ventas".
    ''' </summary>
    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property

    ''' <summary>
    ''' Each busy worker gets its own prompt, so two prompts can appear. Yes requests cancellation
    ''' and lets the close go on. No or Cancel sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", _
               MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
                BackgroundWorker1.Dispose()
            Else
                e.Cancel = True
            End If
        End If

        If BackgroundWorker2.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", _
               MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
                BackgroundWorker2.Dispose()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#Region "Menu Herramientas"

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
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

    ''' <summary>
    ''' Closing with Yes lets the form go away while the query is still running, so completion can
    ''' arrive after disposal. Touching controls at that point would throw.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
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
#End Region

#Region "Métodos"

    Sub Inicio()
        Try
            ' The default range runs from the first of the current month to the current moment.
            ' For example, on the 17th the range covers days 1 through 17.
            deFechaInicio.EditValue = New System.DateTime(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now
            Dim fila_facturas_atendidas() As DataRow
            Dim fila_cerradas() As DataRow
            Dim fila_abiertas() As DataRow
            Dim fila_anuladas() As DataRow
            ' Format conditions 0 to 3 take the colors of states '09', '13', '12' and '05', in
            ' that order, from the stored ARGB integer. If a state row is missing, indexing (0)
            ' throws. The catch below then skips the rest of the setup, including the first
            ' refresh.
            fila_facturas_atendidas = General.TB_Estados.Select("codigo_estado='09'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(fila_facturas_atendidas(0)("id_color"))
            fila_anuladas = General.TB_Estados.Select("codigo_estado='13'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(fila_anuladas(0)("id_color"))
            fila_cerradas = General.TB_Estados.Select("codigo_estado='12'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(fila_cerradas(0)("id_color"))
            fila_abiertas = General.TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(fila_abiertas(0)("id_color"))
            ' Known codes get a fixed title. Any other code is looked up and proper-cased, so a
            ' document named "GUIA DE REMISION" gives "Registro de Guia De Remision".
            Select Case Codigo_documento
                Case ""
                    Text = "Registro de Ventas"
                Case "001"
                    Text = "Registro de Facturas"
                Case "002"
                    Text = "Registro de Boletas"
                Case "003"
                    Text = "Registro de Notas de Credito"
                Case "004"
                    Text = "Registro de Notas de Debito"
                Case Else
                    Dim EntidadDocumento As Documento_BE = Documento_BL.Obtener(Codigo_documento)
                    Text = "Registro de " & StrConv(EntidadDocumento.Documento, VbStrConv.ProperCase)
            End Select
            personalizar()

            ' The corporate box is shown and checked only for these two modules. While it is
            ' checked, Actualizar_Inicio adds no company or branch filter.
            Select Case idmodulo
                Case General.eModulo.Gerencial_Ventas, General.eModulo.Comercial
                    chkCorporativo.Visible = True
                    chkCorporativo.EditValue = True
                Case Else
                    chkCorporativo.Visible = False
                    chkCorporativo.EditValue = False
            End Select
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the Ecuador amount and taxable-base columns and hides the IGV and on-account
    ''' columns.
    ''' </summary>
    Sub ecuador()
        colAbono_Ecuador_Dolares.Visible = True
        ColAbono_Ecuador_soles.Visible = True
        colBIAfecto_Ecuador.Visible = True
        colBIInafecto_Ecuador.Visible = True
        ColIGVDolares.Visible = False
        colIGVSoles.Visible = False
        colAcuentaDolares.Visible = False
        colAcuentaSoles.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the Ecuador columns, including the two IVA columns that ecuador() leaves as they are.
    ''' </summary>
    Sub peru()
        colAbono_Ecuador_Dolares.Visible = False
        ColAbono_Ecuador_soles.Visible = False
        colBIAfecto_Ecuador.Visible = False
        colBIInafecto_Ecuador.Visible = False
        colIva_Ecuador_Dolares.Visible = False
        colIVA_Ecuador_Soles.Visible = False
    End Sub
    ''' <summary>
    ''' Ecuador also hides the soles band and the quantity column, and PLACARGA hides quantity.
    ''' Every other credential only gets peru().
    ''' </summary>
    Sub personalizar()
        Select Case General.CredencialSistema
            Case General.eCredencial.Ecuador
                banSoles.Visible = False
                colCantidad.Visible = False
                ecuador()
            Case General.eCredencial.PLACARGA
                peru()
                colCantidad.Visible = False
            Case Else
                peru()

        End Select
    End Sub
    ''' <summary>
    ''' The guard is needed because RunWorkerAsync throws when the worker is already busy. The dates
    ''' are copied into fields here so that the worker thread does not read the date editors.
    ''' </summary>
    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub Actualizar_Inicio()
        ' Cleared first so that an error from an earlier run does not stop this run's rows from
        ' being bound.
        Msje_Error = ""
        Try
            ' "1=1" lets every later condition start with "and", whichever ones apply.
            Dim strWhere As String = "1=1 "
            ' The setting is converted implicitly to Integer. A missing or non-numeric value
            ' throws, and the catch turns it into Msje_Error.
            Dim idsucursal As Integer = ConfigurationManager.AppSettings("idsucursal")
            If Codigo_documento <> "" Then
                ' Both the chosen code and the configured ticket code are accepted. For example,
                ' "003" adds "and a.codigo_documento in ('003','<ticket code>')".
                strWhere += " and a.codigo_documento in ('" & Codigo_documento & "','" & ConfigurationManager.AppSettings("doc_ticket_notacredito") & "') "
            End If
            If flag_registroVentas Then
                idsucursal = 0
            End If

            ' Unchecked means the results are limited to the configured company, and also to the
            ' branch when it is positive. Branch 3 appends " and a.idsucursal=3", while 0 adds
            ' nothing.
            If chkCorporativo.EditValue = False Then
                strWhere += " and a.idempresa='" & ConfigurationManager.AppSettings("idempresa") & "'"
                strWhere &= IIf(idsucursal > 0, " and a.idsucursal=" & idsucursal, "")
            End If

            ' The rows are only stored here. Binding waits for Actualizar_Fin on the UI thread.
            TB = Documento_Transaccion_BL.traerTiposNC(fechaIni, fechaFin, strWhere)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker completes. It restores the buttons even on failure,
    ''' and on error it returns before binding, so the grid keeps its previous rows.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        GridControl2.DataSource = TB
        BandedGridView1.BestFitColumns()

    End Sub

    Sub Exportar()

        ' GetTempFileName creates an empty temp file, and the suffix makes a new path next to it.
        ' The grid is exported to that path, and Process.Start opens the file with whatever
        ' program is associated with .xls.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_Documentos.xls"
        BandedGridView1.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub

    Sub Nuevo()
        ' The two Ecuador credentials open the Ecuador edit form, which gets neither the document
        ' code nor a parent reference. Both branches pass Id_Registro 0 and share this form's
        ' MdiParent, so the editor opens in the same MDI container.
        If General.CredencialSistema = General.eCredencial.Ecuador Or General.CredencialSistema = General.eCredencial.Repuestos_Ecuador Then
            Dim f As New Tran_Documento_Venta_Ecuador_Edit
            f.Id_Registro = 0
            f.MdiParent = MdiParent
            f.Show()
        Else
            Dim f As New Tran_Documento_Venta_Edit
            f.Id_Registro = 0
            f.Codigo_documento = Codigo_documento
            f.MdiParent = MdiParent
            ' Gives the edit form a reference back to this list.
            f.padre = Me
            f.Show()
        End If


    End Sub


#End Region

End Class
