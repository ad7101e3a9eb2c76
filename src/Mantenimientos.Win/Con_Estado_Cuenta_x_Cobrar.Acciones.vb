' Lists document headers for a date range and an optional customer, loading them through a
' background worker so the form stays responsive. Inicio sets default dates, per-user button
' visibility and row colours. Actualizar copies the editor values into fields, disables buttons
' and starts the worker. Actualizar_Inicio reads only those fields and writes only TB and
' Msje_Error, which Actualizar_Fin then uses to bind the grid or show the error.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports SPM.Win
Imports System.ComponentModel
Imports System.Configuration
Partial Public Class Con_Estado_Cuenta_x_Cobrar
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaracion de Variables"
    ''' <summary>
    ''' An empty value means the last query succeeded; Actualizar_Inicio resets it before each run.
    ''' </summary>
    Private Msje_Error As String
    Private TB As DataTable
    ''' <summary>
    ''' The query reads these copies rather than the date editors.
    ''' </summary>
    Private fechaIni, fechaFin As Date
    ''' <summary>
    ''' Zero means no customer filter.
    ''' </summary>
    Private IdPersona As Integer
#End Region

#Region "Declaracion de Funciones"
    Sub Valida_Usuario()
        Try
            ' IIf yields 0 when access is granted, which shows the item, and 1 otherwise, which
            ' hides it.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Estado_Cuenta_x_Cobrar, Definiciones.eTipoAcceso.Exportacion), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Estado_Cuenta_x_Cobrar, Definiciones.eTipoAcceso.Auditoria), 0, 1)
            btnCancelacion.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_Estado_Cuenta_x_Cobrar, Definiciones.eTipoAcceso.Cancelacion), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Exportar()
        Dim url As String
        ' GetTempFileName returns a new temporary file name, and the suffix is appended after it
        ' to give the export its own .xls path.
        url = My.Computer.FileSystem.GetTempFileName + "_Estado_Cuenta_x_Cobrar.xls"
        BandedGridView1.ExportToXls(url)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever application is associated with .xls.
        Process.Start(url)
    End Sub

    Sub Inicio()
        Try

            Valida_Usuario()

            ' On 15 March, for example, the range defaults to 1 March through the current moment.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            'Formato Condicional Por fila
            Dim dr1() As DataRow = General.TB_Estados.Select("codigo_estado='09'")
            ' If a state code has no row, dr1(0) throws; the catch shows the alert and the
            ' remaining colours and colProyecto are left unset.
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(dr1(0).Item("id_color"))

            Dim dr() As DataRow = General.TB_Estados.Select("codigo_estado='13'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(dr(0).Item("id_color"))

            Dim dr3() As DataRow = General.TB_Estados.Select("codigo_estado='12'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(dr3(0).Item("id_color"))

            Dim dr2() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(dr2(0).Item("id_color"))

            ' Only the exact value "S" shows the project column.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Dim flag As Boolean
        flag = BackgroundWorker1.IsBusy
        ' Starting the worker while it is busy would throw, so the user is told instead.
        If flag = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            ' An empty customer selection becomes IdPersona 0.
            flag = (busCliente.Codigo = Nothing)
            If flag Then
                IdPersona = 0
            Else
                IdPersona = CInt(busCliente.Codigo)
            End If
            ' Shown during loading; Actualizar_Fin hides it again with 1.
            BarEditItem1.Visibility = 0
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            btnCancelacion.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' Documents in state '05' are always excluded; for IdPersona 25 the filter becomes
            ' a.codigo_estado<>'05' AND a.idpersona='25'.
            TB = Documento_Transaccion_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, "a.codigo_estado<>'05' " & IIf(IdPersona > 0, "AND a.idpersona='" & IdPersona & "'", ""))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub Actualizar_Fin()
        BarEditItem1.Visibility = 1
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnCancelacion.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' The grid is rebound only on success, so a failed query leaves the previous rows
            ' displayed.
            GridControl2.DataSource = TB
            BandedGridView1.BestFitColumns()
        End If
    End Sub
    Sub Auditoria()
        ' A focused row with idtransaccion above zero counts as a selection.
        If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
            Dim frm As New Ver_Auditoria
            ' The audit dialog receives idauditoria, not idtransaccion.
            frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Sub Cancelacion()
        If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
            Dim frm As New Tran_Documento_Cancelacion
            frm.IdRegistro = BandedGridView1.GetFocusedRowCellValue("idtransaccion")
            frm.ShowDialog()
            ' Reloads after the dialog closes so that any changes appear.
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

#End Region


End Class
