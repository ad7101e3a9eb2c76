' A dialog that lists accounting movements for the year and month chosen on screen, filtered by
' the currency, account, analytic, document code and document the caller sets beforehand. It lets
' the user pick one row and hands its balance back to the caller. On load, Inicio fills the year
' and month editors and calls Actualizar, which starts BackgroundWorker1. DoWork fills TB through
' Con_Contabilidad_BL, and the completion handler binds TB to the grid or shows the error kept in
' Msje_Error. The caller reads Tag ("1" chosen, "0" not) and Saldo after the form closes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Cuenta_Analitico_Documento_Movimiento

    Public Property Anio As Integer
    Public Property Mes As Integer
    Public Property Codigo_Moneda As String
    Public Property Cuenta As String
    Public Property Analitico As String
    Public Property Codigo_Documento As String
    Public Property Documento As String
    Public Property Programa As General.ePrograma
    Public Property Saldo As Decimal

    ''' <summary>
    ''' TB and Msje_Error are written on the worker thread by Actualizar_Inicio and read on the UI
    ''' thread by Actualizar_Fin.
    ''' </summary>
    Dim TB As New DataTable
    Dim Msje_Error As String
    Dim Filtro As String
#Region "Formulario"
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' While a query is running, Yes requests cancellation and lets the form close; No or
        ' Cancel keep it open.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

#End Region

#Region "Mantenimiento"

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" tells the caller that no row was selected.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
#End Region

#Region "Multi hilo"

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
#End Region

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

#Region "Procedimientos"
    Sub Valida_Usuario()

        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Inicio()
        Valida_Usuario()

        ' The year can range from 2000 to the year the caller passed in through Anio, whose
        ' backing field is _Anio.
        spAnio.Properties.MinValue = 2000
        spAnio.Properties.MaxValue = _Anio
        spAnio.EditValue = _Anio

        cbMes.Properties.DataSource = System.Enum.GetValues(GetType(Definiciones.eMeses))
        cbMes.EditValue = CType(_Mes, Definiciones.eMeses)

        Actualizar()
    End Sub
    Sub Actualizar()
        ' Showing the progress item and disabling Grabar and Buscar keeps the user from starting a
        ' second run while the worker is busy.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnGrabar.Enabled = False
        btnBuscar.Enabled = False

        ' The editor values are copied into the fields on the UI thread, because DoWork reads only
        ' the fields.
        _Anio = spAnio.EditValue
        _Mes = cbMes.EditValue

        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub Actualizar_Inicio()
        ' Cleared first so an earlier failure is not reported again.
        Msje_Error = ""

        Try
            TB = Con_Contabilidad_BL.Listar_Analisis_Cuenta_Analitico_Documento_Movimiento(_Anio, _Mes,
                                                                                           _Codigo_Moneda,
                                                                                           _Cuenta,
                                                                                           _Analitico,
                                                                                           _Codigo_Documento,
                                                                                           _Documento)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnBuscar.Enabled = True

        ' On error the grid keeps whatever it showed before.
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        GridControl1.DataSource = TB
        GridView2.BestFitColumns()
    End Sub
    Sub Grabar()
        Try
            ' A row counts as chosen only when its idvoucher is above zero.
            If GridView2.GetFocusedRowCellValue("idvoucher") > 0 Then

                ' Saldo is | |debe| − |haber| |, with a DBNull side taken as 0. For debe 100 and
                ' haber 30 this gives 70. For a null debe and haber −80 it gives |0 − 80| = 80.
                _Saldo = Math.Abs(Math.Abs(IIf(IsDBNull(GridView2.GetFocusedRowCellValue("debe")), 0.00, GridView2.GetFocusedRowCellValue("debe"))) - Math.Abs(IIf(IsDBNull(GridView2.GetFocusedRowCellValue("haber")), 0.00, GridView2.GetFocusedRowCellValue("haber"))))
                Me.Tag = "1"
                Me.Close()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Exportar()
        Dim NameFileTemp As String

        ' The suffix is appended to the temporary file's name, giving a new .xls path.
        NameFileTemp = My.Computer.FileSystem.GetTempFileName & "_Analitico_Detallado_Movimiento_Cuenta_Documento.xls"

        GridView2.ExportToXls(NameFileTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program associated with .xls.
        System.Diagnostics.Process.Start(NameFileTemp)

    End Sub
#End Region


End Class
