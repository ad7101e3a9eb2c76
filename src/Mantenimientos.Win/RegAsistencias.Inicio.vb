' Lists attendance records for a date range and a set of branches, loading them on a
' BackgroundWorker so the form stays responsive. On load, Inicio reads the branch from application
' settings, sets the date range to the current month so far, applies permission-based button
' visibility, colours the grid's two format conditions and fills the branch selector. The search
' buttons go through Actualizar, which checks its guards and starts the worker. DoWork runs
' Actualizar_Inicio, and RunWorkerCompleted hands off to Actualizar_Fin. The worker and the UI
' share the TB, TB1 and Msje_Error fields.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports System.Drawing
Imports DevExpress.XtraSplashScreen
Imports System.Configuration

Partial Public Class RegAsistencias
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The prompt appears only while a query is running: Yes requests cancellation and lets the
    ''' form close, while No or Cancel keeps the form open. An idle form closes without asking.
    ''' </summary>
    Private Sub RegAsistencias_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub RegAsistencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub


    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub


    ''' <summary>
    ''' DoWork runs on a pool thread, so Actualizar_Inicio reports failures through Msje_Error
    ''' rather than showing alerts itself.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    ''' <summary>
    ''' When the worker was started from the UI thread, RunWorkerCompleted is raised back on that
    ''' thread.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub


    ''' <summary>
    ''' Each button is shown (Always) or hidden (Never) by its own access check. If a check throws,
    ''' the alert is shown and the remaining visibilities stay as they were.
    ''' </summary>
    Sub ValidaUsuario()
        Try
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.reg_asistencias_exportar, eTipoAcceso.Consultar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.registro_asistencia, eTipoAcceso.Nuevo), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Everything runs in one Try, so an early failure skips all later setup. For example, a
    ''' missing or non-numeric "idsucursal" setting makes CInt throw, which leaves the dates,
    ''' permissions, colours and branch list unset.
    ''' </summary>
    Sub Inicio()
        Try
            Dim beSucursal As Sucursal_BE = TelviZo.BusinessLogic.Sucursal_BL.traerSucursalPorID(CInt(ConfigurationManager.AppSettings("idsucursal")))
            Sucursal = beSucursal.sucursal
            IdSucursal = beSucursal.idsucursal

            IdReloj = 2
            Reloj = Persona_BL.Obtener_RelojPorId(IdReloj)

            ' If today is 15 March, the range runs from 1 March to the current moment.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now


            ValidaUsuario()


            ' The first format condition takes the colour of state '01' and the second the colour
            ' of state '02'. The stored id_color is read as a packed ARGB integer. If either code
            ' has no row, indexing (0) throws and the setup falls to the Catch.
            Dim rowsEntrada() As DataRow = TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(rowsEntrada(0).Item("id_color")))
            Dim rowsSalida() As DataRow = TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(rowsSalida(0).Item("id_color")))

            Dim lista = Sucursal_BL.Lista_CBCorp3()
            ' An empty list leaves the branch selector's data source unchanged.
            If lista.Rows.Count > 0 Then
                cbAlmacen.Properties.DataSource = lista
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub


    ''' <summary>
    ''' RunWorkerAsync throws if the worker is already busy, so that case is refused here with an
    ''' alert. The progress item is shown and the buttons are disabled before the worker starts;
    ''' this method does not re-enable them.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        If cbAlmacen.EditValue = "" Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar al menos una sucursal", "error", My.Resources.problema)
            Exit Sub
        End If
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnActualizar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Msje_Error is cleared first, so it holds only this run's error or message.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            Dim filtro As String = String.Empty
            Dim filtroDia As String = String.Empty
            Dim filtroAlertaTardanza As String = String.Empty
            If Not IsNothing(deFechaInicio.EditValue) Then
                ' Only the first eight characters of MiFecha's text are used as the date bound.
                ' The same bound goes into all three filter strings.
                filtro = " and a.FECHA >= '" & MiFecha(CDate(deFechaInicio.EditValue)).Substring(0, 8) & "'"
                filtroDia = " and a.FECHA >= '" & MiFecha(CDate(deFechaInicio.EditValue)).Substring(0, 8) & "'"
                filtroAlertaTardanza = " and a.FECHA >= '" & MiFecha(CDate(deFechaInicio.EditValue)).Substring(0, 8) & "'"
            End If
            If Not IsNothing(deFechaFin.EditValue) Then
                filtro += " and a.FECHA <= '" & MiFecha(CDate(deFechaFin.EditValue)).Substring(0, 8) & "'"
                filtroDia += " and a.FECHA <= '" & MiFecha(CDate(deFechaFin.EditValue)).Substring(0, 8) & "'"
                filtroAlertaTardanza += " and a.FECHA <= '" & MiFecha(CDate(deFechaFin.EditValue)).Substring(0, 8) & "'"
            End If
            ' An empty branch selection ends the search before any query, and TB and TB1 keep
            ' their previous contents. filtro, filtroDia and filtroAlertaTardanza all get the
            ' branch list.
            If cbAlmacen.EditValue <> "" Then
                ' cbAlmacen's value is placed inside IN (...) as-is. For example, "1,3" gives "
                ' and a.IDSUCURSAL IN (1,3) ".
                filtro += " and a.IDSUCURSAL IN (" & cbAlmacen.EditValue & ") "
                filtroDia += " and a.IDSUCURSAL IN (" & cbAlmacen.EditValue & ") "
                filtroAlertaTardanza += " and a.IDSUCURSAL IN (" & cbAlmacen.EditValue & ") "
            Else
                Msje_Error = "Debe seleccionar al menos una sucursal"
                Exit Sub
            End If
            ' Index 0 keeps entries ('E') and index 1 keeps exits ('S'). Any other index,
            ' including -1 when nothing is selected, keeps both. Only filtro gets this condition.
            If rgFiltro.SelectedIndex = 0 Then
                filtro += " and a.ENTRADA_SALIDA = 'E' "
            ElseIf rgFiltro.SelectedIndex = 1 Then
                filtro += " and a.ENTRADA_SALIDA = 'S' "
            Else
                filtro += " and (a.ENTRADA_SALIDA = 'E' or a.ENTRADA_SALIDA = 'S') "
            End If


            TB = Persona_BL.listaRegAsistencia(filtro)
            ' filtroDia has no entry/exit condition, so the daily list covers both kinds of record
            ' whatever rgFiltro says.
            TB1 = Persona_BL.listaRegAsistenciaDia(filtroDia)


            ' Columns added by name alone are String-typed. AcceptChanges then marks every row
            ' unchanged, so the load itself is not seen as pending edits.
            TB1.Columns.Add("kardex_horas")
            TB1.Columns.Add("kardex_horas1")
            TB1.AcceptChanges()
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub


End Class
