' Browses attendance records in a grid. On load, Inicio reads the Sucursal_BE record for the
' "idsucursal" app setting and the reloj with id 1, sets the date range from the first of the
' current month to now, colours the grid and runs a query. Each query goes through
' BackgroundWorker1: Actualizar copies the filter controls into the Q_ fields on the UI thread,
' Actualizar_Inicio builds the filter off that thread and stores either TB or Msje_Error, and
' Actualizar_Fin shows one of them when the worker completes. Nuevo and Exportar open the edit
' form or write the grid to Excel.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class RegAsistencia
    Dim TB As New DataTable
    Dim Msje_Error As String

    Dim Sucursal As String
    Dim IdSucursal As Integer
    Dim Reloj As String
    Dim IdReloj As Integer

    ''' <summary>
    ''' The Q_ fields hold the filter values copied before the worker starts, so Actualizar_Inicio
    ''' never reads controls from the background thread.
    ''' </summary>
    Dim Q_FechaInicio As Object
    Dim Q_FechaFin As Object
    Dim Q_Sucursal As String
    Dim Q_Filtro As Integer

    ''' <summary>
    ''' Yes asks the worker to cancel and lets the form close; No or Cancel keep the form open.
    ''' </summary>
    Private Sub RegAsistencia_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub RegAsistencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' Cancellation is checked only after the query returns, so a running query is not
        ' interrupted; setting e.Cancel makes the completion handler skip Actualizar_Fin.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skipping a disposed form avoids updating controls of a form that has already closed.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub


    Sub ValidaUsuario()
        Try
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Usuarios, eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Inicio()
        Try
            Dim RS_Sucursal As Sucursal_BE = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings.Item("idsucursal"))
            Sucursal = RS_Sucursal.sucursal
            IdSucursal = RS_Sucursal.idsucursal

            IdReloj = 1
            Reloj = Persona_BL.Obtener_RelojPorId(IdReloj)

            cboSucursal.Codigo = IdSucursal


            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            ValidaUsuario()
            ' FormatConditions 0 and 1 take the colours of estado '01' and '02'; if either code
            ' has no row, ee(0) throws, the Catch shows the alert, and the first query is not run.
            Dim ee() As DataRow = (General.TB_Estados.Select("codigo_estado='01'"))
            GridView1.FormatConditions(0).Appearance.BackColor = Drawing.Color.FromArgb(ee(0)("id_color"))
            ee = (General.TB_Estados.Select("codigo_estado='02'"))
            GridView1.FormatConditions(1).Appearance.BackColor = Drawing.Color.FromArgb(ee(0)("id_color"))

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Sub Actualizar()
        ' Only one query may run at a time, because the worker's results go into the shared TB and
        ' Msje_Error fields.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnActualizar.Enabled = False
            Q_FechaInicio = deFechaInicio.EditValue
            Q_FechaFin = deFechaFin.EditValue
            Q_Sucursal = cboSucursal.Codigo
            ' Q_Filtro 0 selects 'E' rows, 1 selects 'S' rows, and any other index selects both.
            Q_Filtro = rgFiltro.SelectedIndex
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Each clause starts with " and". For example, with no dates, Q_Sucursal "3" and Q_Filtro 1,
    ''' Filtros becomes " and a.IDSUCURSAL='3'  and a.ENTRADA_SALIDA = 'S' ".
    ''' </summary>
    Sub Actualizar_Inicio()
        ' Clearing the message first keeps an error from a previous run from being reported again.
        Msje_Error = ""
        Try
            Dim Filtros As String = String.Empty

            If Not IsNothing(Q_FechaInicio) Then
                Filtros = " and a.FECHA >= '" & MiFecha(CDate(Q_FechaInicio)) & "'"
            End If

            If Not IsNothing(Q_FechaFin) Then
                Filtros = Filtros & " and a.FECHA <= '" & MiFecha(CDate(Q_FechaFin)) & "'"
            End If

            If Not Q_Sucursal = "" Then
                Filtros = Filtros & " and a.IDSUCURSAL='" & Q_Sucursal & "' "
            End If

            If Q_Filtro = 0 Then
                Filtros = Filtros & " and a.ENTRADA_SALIDA = 'E' "
            ElseIf Q_Filtro = 1 Then
                Filtros = Filtros & " and a.ENTRADA_SALIDA = 'S' "
            Else
                Filtros = Filtros & " and (a.ENTRADA_SALIDA = 'E' or a.ENTRADA_SALIDA = 'S') "
            End If

            ' If the call throws, TB keeps the previous table, and only Msje_Error is set.
            TB = Persona_BL.listaRegAsistencia(Filtros)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnActualizar.Enabled = True

        ' On error the grid is not rebound, so it still shows the previous results.
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    Sub Nuevo()
        Dim frm As New RegAsistencias_Edit
        frm.IdSucursal = IdSucursal
        frm.Sucursal = Sucursal
        frm.IdReloj = IdReloj
        frm.Reloj = Reloj
        frm.ShowDialog()
        ' The list is queried again after the dialog closes, whatever the user did in it.
        Actualizar()
    End Sub

    Sub Exportar()
        ' Appending the suffix gives a new path ending in .xls, beside the empty file that
        ' GetTempFileName creates, so Process.Start opens it with the program associated with
        ' .xls.
        Dim RutaArchivoTemp As String = My.Computer.FileSystem.GetTempFileName() & "_RegAsistencia.xls"
        GridView1.ExportToXls(RutaArchivoTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(RutaArchivoTemp)
    End Sub

End Class
