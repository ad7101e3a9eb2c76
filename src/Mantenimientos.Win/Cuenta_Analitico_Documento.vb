' Lets the user pick one document from an account's analytic breakdown and hands it back to the
' calling form. The caller sets Anio, Mes, Codigo_Moneda, Cuenta and Analitico before showing the
' form. On load, the year and month editors are filled and a BackgroundWorker runs the query,
' whose result is shown in the grid. Grabar copies the focused row into Codigo_Documento,
' Documento and Saldo, sets Tag to "1" and closes. Both exit buttons set Tag to "0", so the caller
' reads Tag to tell a choice from a cancel.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic.Con_Contabilidad_BL

Public Class Cuenta_Analitico_Documento
  'creacion Propiedades
  Dim TB As New DataTable
  Dim Msje_Error As String
  Dim Filtro As String

  ''' <summary>
  ''' Anio is both the initial year and the highest selectable year in Inicio, so it must be set
  ''' before Load fires.
  ''' </summary>
  Property Anio As Integer
  Property Mes As Integer

  Private _Codigo_Moneda As String
  Public Property Codigo_Moneda() As String
    Get
      Return _Codigo_Moneda
    End Get
    Set(ByVal value As String)
      _Codigo_Moneda = value
    End Set
  End Property

  Private _Cuenta As String
  Public Property Cuenta() As String
    Get
      Return _Cuenta
    End Get
    Set(ByVal value As String)
      _Cuenta = value
    End Set
  End Property

  Private _Analitico As String
  Property Analitico() As String
    Get
      Return _Analitico
    End Get
    Set(ByVal Value As String)
      _Analitico = Value
    End Set
  End Property

  Private _Programa As ePrograma
  Public Property Programa() As ePrograma
    Get
      Return _Programa
    End Get
    Set(ByVal value As ePrograma)
      _Programa = value
    End Set
  End Property

  Private _Codigo_Documento As String
  Public Property Codigo_Documento() As String
    Get
      Return _Codigo_Documento
    End Get
    Set(ByVal value As String)
      _Codigo_Documento = value
    End Set
  End Property

  Private _Documento As String
  Public Property Documento() As String
    Get
      Return _Documento
    End Get
    Set(ByVal value As String)
      _Documento = value
    End Set
  End Property

  ''' <summary>
  ''' Saldo holds the absolute value of the chosen row's saldo_actual, so a balance of -150.25 is
  ''' returned as 150.25.
  ''' </summary>
  Private _Saldo As Decimal
  Public Property Saldo() As Decimal
    Get
      Return _Saldo
    End Get
    Set(ByVal value As Decimal)
      _Saldo = value
    End Set
  End Property

  ''' <summary>
  ''' Answering Yes only requests cancellation and lets the form close; No or Cancel sets e.Cancel
  ''' and keeps the form open while the query runs.
  ''' </summary>
  Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    If BackgroundWorker1.IsBusy Then
      If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
        BackgroundWorker1.CancelAsync()
      Else
        e.Cancel = True
      End If
    End If
  End Sub

  Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Inicio()
  End Sub

  Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" signals that no document was chosen; only Grabar sets "1".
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

  Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
    Exportar()
  End Sub

  ''' <summary>
  ''' Runs on a thread-pool thread, so the work it calls must use only fields, not controls.
  ''' </summary>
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
    Catch ex As Exception
      AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        ' The year spinner is limited to the range 2000 through the Anio passed in by the caller.
        Valida_Usuario()
        'años
        spAnio.Properties.MinValue = CDec(2000)
        spAnio.Properties.MaxValue = _Anio
        spAnio.EditValue = _Anio

        'meses
        cbMes.Properties.DataSource = [Enum].GetValues(GetType(Definiciones.eMeses))
        cbMes.EditValue = CType(_Mes, Definiciones.eMeses)

        Actualizar()

    End Sub

    Public Sub Actualizar()
        ' Shows the progress item and disables Buscar and Grabar so that RunWorkerAsync cannot be
        ' called again while the worker is busy, which would throw. The editor values are copied
        ' into _Anio and _Mes here, on the UI thread, because the worker reads only the fields.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnBuscar.Enabled = False
        _Anio = spAnio.EditValue
        _Mes = cbMes.EditValue

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
      ' Filters by year, month, currency, account and analytic; any exception is kept as text for
      ' Actualizar_Fin rather than raised on the worker thread.
      TB = TelviZo.BusinessLogic.Con_Contabilidad_BL.Listar_Analisis_Cuenta_Analitico_Documento(_Anio, _Mes, _Codigo_Moneda, _Cuenta, _Analitico)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnBuscar.Enabled = True
        ' On error the grid keeps whatever data it showed before.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

        End If

    End Sub

    Public Sub Grabar()
        Try
            ' A focused row whose saldo_actual is DBNull or zero counts as no selection. For
            ' example, DBNull becomes 0.0, the test fails and the alert is shown instead of
            ' closing.
            If Math.Abs(IIf(IsDBNull(GridView2.GetFocusedRowCellValue("saldo_actual")), 0.0, GridView2.GetFocusedRowCellValue("saldo_actual"))) <> 0.0 Then

        ' A DBNull code or document is returned as an empty string.
        _Codigo_Documento = IIf(IsDBNull(GridView2.GetFocusedRowCellValue("codigo_documento")), "", GridView2.GetFocusedRowCellValue("codigo_documento"))
        _Documento = IIf(IsDBNull(GridView2.GetFocusedRowCellValue("documento")), "", GridView2.GetFocusedRowCellValue("documento"))
        _Saldo = Math.Abs(IIf(IsDBNull(GridView2.GetFocusedRowCellValue("saldo_actual")), 0.0, GridView2.GetFocusedRowCellValue("saldo_actual")))

        Me.Tag = "1"
        Me.Close()
      Else
        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
      End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its name; adding the suffix gives
        ' a new, separate path with an .xls extension. Process.Start then opens that file with the
        ' application associated with .xls.
        Dim filename As String = My.Computer.FileSystem.GetTempFileName + "_Analitico_Detallado_Cuenta_Documento.xls"
        GridView2.ExportToXls(filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(filename)
    End Sub
End Class
