' Lists cash receipts summed per till for one chosen bank account over a date range, and can
' export the grid to Excel. On load, Inicio fills the account lookup, numbers its rows in an
' "indice" column that serves as the lookup's edit value, sets both dates to today and runs a
' first query. Actualizar copies the dates and the chosen account's bank code and account number
' into fields, disables the search buttons and starts the background worker. On the worker thread,
' Actualizar_Inicio runs the query and stores either the table or the error text. Actualizar_Fin
' then re-enables the buttons and shows one or the other.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPivotGrid.XtraPivotGrid

Public Class IngresoCajaVendedor

#Region "Declaraciones"
    ''' <summary>
    ''' Holds the result of the last query. It is written on the worker thread and read only in
    ''' Actualizar_Fin, after the worker has completed.
    ''' </summary>
    Dim TB As New DataTable
    Private Tbcajas As New DataTable
    Private fechaIni As Date
    Private fechaFin As Date
    ''' <summary>
    ''' An empty value means the last query succeeded. It is reset at the start of each run.
    ''' </summary>
    Private Msje_Error As String
    Private Codigo_Banco As String
    Private cuenta_banco As String
    Private BESucursal As New Sucursal_BE
    Private IdAlmacen As Integer
#End Region
#Region "Formulario"
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call Exportar()
    End Sub
#End Region

#Region "BACKGROUND"
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Call Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Call Actualizar_Fin()
    End Sub
#End Region

#Region "BOTONES"
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Call Actualizar()
    End Sub

    Public Sub Inicio()
        Try
            Dim indice As Integer = 0

            Tbcajas = Cuenta_Banco_BL.Lista_CB("")
            For Each dr As DataRow In Tbcajas.Rows
                '--
                indice = indice + 1
                ' Numbers the rows from 1 so the lookup can select by position; the third account
                ' gets indice 3. The returned table must already have an indice column, otherwise
                ' this throws and the catch shows the alert.
                dr("indice") = indice
                '--
            Next
            cbBancoCuenta.Properties.DataSource = Tbcajas
            ' Preselects the row numbered 1, the first account in the list.
            cbBancoCuenta.EditValue = 1


            deFechaInicio.EditValue = Now()
            deFechaFin.EditValue = Now()
            Call Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        ' Calling RunWorkerAsync while the worker is busy would throw, so a running query blocks
        ' any new one.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        '---------------------------------------
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        '------------------
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.btnActualizar.Enabled = False
        Me.btnBuscar.Enabled = False
        '------------------
        Dim res() As DataRow = Tbcajas.Select("indice='" & cbBancoCuenta.EditValue & "'")
        For Each dr As DataRow In res
            Me.Codigo_Banco = dr.Item("codigo_banco")
            Me.cuenta_banco = dr.Item("cuenta_banco")

        Next

        ' The fields must be set before the start, because the worker reads them instead of the
        ' controls.
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' Runs off the UI thread, so it uses only fields and never touches controls.
            TB = Movimiento_Cuenta_Banco_BL.resumenIngresoPorCaja(Me.Codigo_Banco, Me.cuenta_banco, fechaIni, fechaFin)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            gcDatos.DataSource = TB
            Me.gvDatos.BestFitColumns()
        End If

    End Sub
#End Region

#Region "FUNCIONES"
    ''' <summary>
    ''' Each export writes to a fresh temp file name with "_Partes_Entrada.xls" appended.
    ''' Process.Start then opens it with whatever program handles .xls files.
    ''' </summary>
    Public Sub Exportar()
        'definimos la ubicacion del archivo
        Dim ubicacion = My.Computer.FileSystem.GetTempFileName + "_Partes_Entrada.xls"

        'exportamos                                   
        Me.gvDatos.ExportToXls(ubicacion)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        'Abrimos el archivo exportado
        Process.Start(ubicacion)
        Exit Sub

    End Sub
#End Region

End Class
