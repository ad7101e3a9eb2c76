' Handles the startup, closing and data loading of a form that shows two record lists in two
' banded grids, one per tab. Load calls Inicio, which sets button access, row colours, and which
' buttons and tabs show based on the FG_D_T mode, then calls Actualizar. Actualizar builds an
' extra provider filter, locks the toolbar and starts BackgroundWorker1. The worker's DoWork runs
' Actualizar_Inicio to fill TB_P and TB_C, and its completion runs Actualizar_Fin. Errors inside
' the worker are kept in Msje_Error instead of being raised, and callers set the filter and mode
' properties before the form loads.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPivotGrid
Imports Utilitarios.ClsDll
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessEntities.Definiciones
Imports Utilitarios
Imports Utilitarios.Win32
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class Tran_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Filtro_P() As String
        Get
            Return _Filtro_P
        End Get
        Set(ByVal value As String)
            _Filtro_P = value
        End Set
    End Property

    Public Property Filtro_C() As String
        Get
            Return _Filtro_C
        End Get
        Set(ByVal value As String)
            _Filtro_C = value
        End Set
    End Property

    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(ByVal value As Integer)
            _IdPersona = value
        End Set
    End Property

    Public Property Filas_P() As DataRow()
        Get
            Return _Filas_P
        End Get
        Set(ByVal value As DataRow())
            _Filas_P = value
        End Set
    End Property

    Public Property Filas_C() As DataRow()
        Get
            Return _Filas_C
        End Get
        Set(ByVal value As DataRow())
            _Filas_C = value
        End Set
    End Property

    Public Property Programa() As General.ePrograma
        Get
            Return _Programa
        End Get
        Set(ByVal value As General.ePrograma)
            _Programa = value
        End Set
    End Property

    ''' <summary>
    ''' Mode read by Inicio: "FG" and "D" each show their own button pair, and any other value shows
    ''' the bTS/bTD pair; "FG", "D" and "TP" hide the second tab, while "TC" hides the first.
    ''' </summary>
    Public Property FG_D_T() As String
        Get
            Return _FG_D_T
        End Get
        Set(ByVal value As String)
            _FG_D_T = value
        End Set
    End Property

    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing while the worker runs asks first: Yes requests cancellation and lets the form
        ' close, while No or Cancel keep the form open.
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Tran_VentaRapida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit commands leave "0" in Tag before closing.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub BandedGridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanging
        ' The "ok" value is pushed into the row and committed as soon as it changes, so the data
        ' row holds the new state without waiting for the editor to close.
        If e.Column.FieldName = "ok" Then
            Me.BandedGridView1.SetFocusedValue(e.Value)
            Me.BandedGridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub BandedGridView2_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView2.CellValueChanging
        ' Same immediate commit of "ok" for the second grid.
        If e.Column.FieldName = "ok" Then
            Me.BandedGridView2.SetFocusedValue(e.Value)
            Me.BandedGridView2.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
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

    Public Sub Valida_Usuario()
        Try
            ' IIf picks Always or Never from the access check for this form's Programa; if the
            ' check throws, the buttons keep their current visibility and an alert is shown.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(Programa, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(Programa, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Inicio()

        Try

            Dim drs_2 As DataRow()
            Dim drs_7 As DataRow()
            Dim drs_16 As DataRow()
            Dim drs_17 As DataRow()
            Dim drs_10 As DataRow()

            Valida_Usuario()

            ' Each state code's id_color is read from its first matching row and applied to a
            ' format condition by index: grid 1 uses states 09, 14, 12, 05 at positions 0 to 3,
            ' and grid 2 uses 09, 13, 12, 05. If a code has no row, indexing (0) throws, the catch
            ' shows the alert and Actualizar is never reached.
            drs_2 = General.TB_Estados.Select("codigo_estado='09'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drs_2(0).Item("id_color"))
            BandedGridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drs_2(0).Item("id_color"))

            drs_7 = General.TB_Estados.Select("codigo_estado='13'")
            BandedGridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(drs_7(0).Item("id_color"))

            drs_16 = General.TB_Estados.Select("codigo_estado='14'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(drs_16(0).Item("id_color"))

            drs_17 = General.TB_Estados.Select("codigo_estado='12'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(drs_17(0).Item("id_color"))
            BandedGridView2.FormatConditions(2).Appearance.BackColor = Color.FromArgb(drs_17(0).Item("id_color"))

            drs_10 = General.TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(drs_10(0).Item("id_color"))
            BandedGridView2.FormatConditions(3).Appearance.BackColor = Color.FromArgb(drs_10(0).Item("id_color"))


            ' Project columns on both grids show only when the setting is exactly "S"; a missing
            ' setting hides them.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                Me.colProyecto_P.Visible = True
                Me.colProyecto_C.Visible = True
            Else
                Me.colProyecto_P.Visible = False
                Me.colProyecto_C.Visible = False
            End If

            If _FG_D_T = "FG" Then
                bFGD.Visible = True
                bFGS.Visible = True
                bTS.Visible = False
                bTD.Visible = False
                bDS.Visible = False
                bDD.Visible = False
            ElseIf _FG_D_T = "D" Then
                bDS.Visible = True
                bDD.Visible = True
                bFGD.Visible = False
                bFGS.Visible = False
                bTS.Visible = False
                bTD.Visible = False
            Else
                bTS.Visible = True
                bTD.Visible = True
                bDS.Visible = False
                bDD.Visible = False
                bFGD.Visible = False
                bFGS.Visible = False


            End If

            ' Tabs are hidden before Actualizar runs because Actualizar_Inicio loads only the
            ' table of a visible tab. For "TC" only the second tab loads, and for any value not
            ' listed here both tabs load.
            If _FG_D_T = "FG" Or _FG_D_T = "D" Or _FG_D_T = "TP" Then
                XtraTabPage2.PageVisible = False
            End If

            If _FG_D_T = "TC" Then
                XtraTabPage1.PageVisible = False
            End If

            ' A positive IdPersona preselects the provider, so the first query is already filtered
            ' by it.
            If _IdPersona > 0 Then
                busProveedor.Codigo = _IdPersona
            End If

            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Actualizar()

        Dim numeroIdentidad As String

        ' No provider, or one with flag_multiple = "S", means no extra filter. Otherwise the
        ' filter matches on identity number when the provider has one, with single quotes doubled
        ' (ab'c becomes 'ab''c'), and falls back to a.idpersona when it has none. The identity is
        ' checked on alias c for the first query and alias b for the second, and both strings
        ' start with "AND " because they are appended to the caller's filters.
        If busProveedor.Codigo = Nothing Then
            Filtro_Auxiliar_P = ""
            Filtro_Auxiliar_C = ""
        Else
            If Persona_BL.Obtener_Variable(CInt(busProveedor.Codigo), "flag_multiple", "") = "S" Then
                Filtro_Auxiliar_P = ""
                Filtro_Auxiliar_C = ""
            Else
                numeroIdentidad = Persona_BL.Obtener_Variable(CInt(busProveedor.Codigo), "numero_identidad", "")
                Filtro_Auxiliar_P = "AND " & IIf(numeroIdentidad <> "", "c.numero_identidad='" & Replace(numeroIdentidad, "'", "''") & "'", "a.idpersona='" + busProveedor.Codigo + "'")
                Filtro_Auxiliar_C = "AND " & IIf(numeroIdentidad <> "", "b.numero_identidad='" & Replace(numeroIdentidad, "'", "''") & "'", "a.idpersona='" + busProveedor.Codigo + "'")
            End If
        End If


        ' Search, save and audit stay disabled while the worker runs, since RunWorkerAsync on a
        ' busy worker throws.
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Inicio()
        ' Runs on the worker thread; the message is cleared first so an earlier failure is not
        ' reported again, and any exception is stored here instead of propagating.
        Msje_Error = ""
        Try

            ' A hidden tab's table is not reloaded and keeps whatever it held before.
            If XtraTabPage1.PageVisible = True Then
                TB_P = Provision_BL.Listar_Todos_Cabecera(0, 0, _Filtro_P + " " + Filtro_Auxiliar_P, True, True, True)
            End If

            If XtraTabPage2.PageVisible = True Then
                ' Documents with codigo_documento '006' are excluded from the second list whatever
                ' filters are passed in.
                TB_C = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, _Filtro_C + " AND a.codigo_documento<>'006' " + Filtro_Auxiliar_C)
            End If

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

End Class
