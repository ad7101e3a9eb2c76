' Sets up and handles a request-registration form. Loading the form runs Inicio, which hides the
' export and audit buttons the user may not use, colours six grid format conditions from state
' records, and then loads the data. A background worker runs Actualizar_Inicio, and Actualizar_Fin
' runs once that work completes. Closing the form while the worker is busy asks first. Toolbar
' clicks pass to Grabar, Exportar and Auditoria.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Solicitud_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Public Property Filtro() As String
        Get
            Return _Filtro
        End Get
        Set(ByVal value As String)
            _Filtro = value
        End Set
    End Property

    Public Property Filas() As DataRow()
        Get
            Return _Filas
        End Get
        Set(ByVal value As DataRow())
            _Filas = value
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
    ''' Only Yes lets the form close, after calling CancelAsync. CancelAsync merely raises a
    ''' cancellation flag for the worker's code to check. No and Cancel both keep the form open
    ''' through e.Cancel.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            Dim respuesta As DialogResult
            respuesta = MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If respuesta = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        Else
        End If
    End Sub

    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Both exit paths set Tag to "0" before closing, so code reading Tag after the form closes
        ' sees the same value.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' For the "ok" column, the pending editor value is written to the focused cell and the row is
    ''' committed at once, so a tick applies without leaving the row.
    ''' </summary>
    Private Sub GridView2_CellValueChanging(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If e.Column.FieldName = "ok" Then
            GridView1.SetFocusedValue(e.Value)
            GridView1.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so Actualizar_Inicio must not touch controls directly.
    ''' Actualizar_Fin, raised on completion, is where results can reach the UI.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Public Sub Valida_Usuario()
        Try

            ' IIf evaluates both branches and returns Object. Each button is Always visible when
            ' EsAccesible grants that access type for Programa, and Never otherwise. Programa
            ' should be set before Load, because Inicio calls this method.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(Programa, Definiciones.eTipoAcceso.Exportacion), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(Programa, Definiciones.eTipoAcceso.Auditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Dim eEstado As DataRow()

        Try
            Valida_Usuario()

            ' Each state's id_color is used as an ARGB integer. Conditions 0 to 5 get codes 09,
            ' 25, 10, 26, 05 and 06 in that order. Every code must exist in TB_Estados, and the
            ' grid needs at least six conditions. Otherwise indexing throws, the alert is shown,
            ' and Actualizar and personaliza are skipped.
            eEstado = General.TB_Estados.Select("codigo_estado='09'")
            GridView1.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(eEstado(0).Item("id_color"))
            eEstado = General.TB_Estados.Select("codigo_estado='25'")
            GridView1.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(eEstado(0).Item("id_color"))
            eEstado = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(eEstado(0).Item("id_color"))
            eEstado = General.TB_Estados.Select("codigo_estado='26'")
            GridView1.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(eEstado(0).Item("id_color"))
            eEstado = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(4).Appearance.BackColor = System.Drawing.Color.FromArgb(eEstado(0).Item("id_color"))
            eEstado = General.TB_Estados.Select("codigo_estado='06'")
            GridView1.FormatConditions(5).Appearance.BackColor = System.Drawing.Color.FromArgb(eEstado(0).Item("id_color"))
            ' Data is loaded only after the colours are set, and personaliza runs last.
            Actualizar()
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
