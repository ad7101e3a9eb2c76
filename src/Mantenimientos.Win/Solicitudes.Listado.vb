' Lists requests in a banded grid for a date range, loading them on a BackgroundWorker so the form
' stays responsive. Load runs Inicio, which colours the grid's format conditions from the status
' table and then calls Actualizar. Actualizar copies the dates, disables the toolbar and starts
' the worker. The worker's DoWork builds a filter and queries through Actualizar_Inicio, and its
' completion runs Actualizar_Fin to re-enable the buttons and then bind the result or report the
' error. Msje_Error and the fetched table carry state from the worker step to the completion step.
' Toolbar and grid events open Solicitud_Edit windows for new or existing rows, or export the
' grid.
Imports System.Configuration
Imports System.Data
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General

Partial Public Class Solicitudes
    Inherits DevExpress.XtraEditors.XtraForm

#Region "CAMPOS DE SOPORTE AL FORMULARIO"

#Region "PROPIEDADES USADAS PARA LA SEGURIDAD"

    ''' <summary>
    ''' Module id handed to each Solicitud_Edit opened by Nuevo; Editar does not pass it.
    ''' </summary>
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    ''' <summary>
    ''' When True, Actualizar_Inicio limits the listing to rows whose a.usuario_creacion equals the
    ''' configured usuario_id, with single quotes doubled before the value is placed inside the
    ''' quoted filter text.
    ''' </summary>
    Public Property Filtrar_usuario() As Boolean
        Get
            Return _filtrar_usuario
        End Get
        Set(ByVal value As Boolean)
            _filtrar_usuario = value
        End Set
    End Property
#End Region

#End Region

    ''' <summary>
    ''' If a query is running, answering Yes asks the worker to cancel and lets the form close,
    ''' while No or Cancel sets e.Cancel so the form stays open. With no query running the form
    ''' closes without asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' A True result from seguridad() blocks the void with an alert; only a False result
        ' reaches Anular.
        If seguridad() Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else
            Anular()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so Actualizar_Inicio must not touch controls; it reads the dates
    ''' that Actualizar copied into fechaIni and fechaFin beforehand.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Runs back on the UI thread once DoWork ends, so the toolbar is restored here.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Aprobar()
    End Sub

#Region "MANTENIMIENTO"
    Public Sub Inicio()
        Try
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now()
            cbUM.DataSource = Unidad_Medida_BL.ListaCB

            ' Each status code below must exist in TB_Estados. An empty Select result makes (0)
            ' throw, and the Catch then shows the support alert and skips validaUsuario,
            ' Actualizar, visor and personaliza. Format conditions 0 to 13 are paired with the
            ' codes in this fixed order, and id_color is read as a packed ARGB integer.
            Dim dr_Nombre_Color_03 As DataRow() = TB_Estados.Select("codigo_estado='03'")
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_03(0).Item("id_color"))

            Dim dr_Nombre_Color_05 As DataRow() = TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_05(0).Item("id_color"))

            'ESTILO ESPECIAL PARA ESTADOS EN LISTA DESCARTADO
            Select Case CredencialSistema
                ' Encargado keeps the normal font on condition 1 (status 05); every other
                ' credential sees those rows struck through.
                Case eCredencial.Encargado
                Case Else
                    BandedGridView1.FormatConditions(1).Appearance.Font = New Font("Tahoma", 8.25, FontStyle.Strikeout Or FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End Select

            Dim dr_Nombre_Color_06 As DataRow() = TB_Estados.Select("codigo_estado='06'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_06(0).Item("id_color"))

            Dim dr_Nombre_Color_10 As DataRow() = TB_Estados.Select("codigo_estado='10'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_10(0).Item("id_color"))

            Dim dr_Nombre_Color_15 As DataRow() = TB_Estados.Select("codigo_estado='15'")
            BandedGridView1.FormatConditions(4).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_15(0).Item("id_color"))

            Dim dr_Nombre_Color_25 As DataRow() = TB_Estados.Select("codigo_estado='25'")
            BandedGridView1.FormatConditions(5).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_25(0).Item("id_color"))

            Dim dr_Nombre_Color_26 As DataRow() = TB_Estados.Select("codigo_estado='26'")
            BandedGridView1.FormatConditions(6).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_26(0).Item("id_color"))

            Dim dr_Nombre_Color_29 As DataRow() = TB_Estados.Select("codigo_estado='29'")
            BandedGridView1.FormatConditions(7).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_29(0).Item("id_color"))

            Dim dr_Nombre_Color_31 As DataRow() = TB_Estados.Select("codigo_estado='31'")
            BandedGridView1.FormatConditions(8).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_31(0).Item("id_color"))

            Dim dr_Nombre_Color_32 As DataRow() = TB_Estados.Select("codigo_estado='32'")
            BandedGridView1.FormatConditions(9).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_32(0).Item("id_color"))

            Dim dr_Nombre_Color_35 As DataRow() = TB_Estados.Select("codigo_estado='35'")
            BandedGridView1.FormatConditions(10).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_35(0).Item("id_color"))

            Dim dr_Nombre_Color_36 As DataRow() = TB_Estados.Select("codigo_estado='36'")
            BandedGridView1.FormatConditions(11).Appearance.BackColor = Color.FromArgb(dr_Nombre_Color_36(0).Item("id_color"))

            Dim dr_amarillo As DataRow() = TB_Estados.Select("codigo_estado='37'")
            BandedGridView1.FormatConditions(12).Appearance.BackColor = Color.FromArgb(dr_amarillo(0).Item("id_color"))

            Dim dr_verde_olivo As DataRow() = TB_Estados.Select("codigo_estado='38'")
            BandedGridView1.FormatConditions(13).Appearance.BackColor = Color.FromArgb(dr_verde_olivo(0).Item("id_color"))

            ' The project column shows only when flag_proyectoSC is exactly S; the same setting
            ' switches on the project filter in Actualizar_Inicio.
            If ConfigurationManager.AppSettings("flag_proyectoSC") = "S" Then
                colProyecto.Visible = True
            End If

            validaUsuario()

            Actualizar()
            visor()
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub visor()
        ' With flag_verDetalleSC set to S, the two split panels share the height equally;
        ' otherwise the second panel is collapsed and hidden so the first fills the container.
        If ConfigurationManager.AppSettings("flag_verDetalleSC") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub

    Sub Actualizar()
        ' A BackgroundWorker cannot be started again while busy, so a second request is refused
        ' with an alert instead of calling RunWorkerAsync.
        If BackgroundWorker1.IsBusy Then
            'Error: No se puede tratar de hacer dos consultas simultaneas
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' Editor values are copied here on the UI thread because the worker reads only these
            ' fields.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            'ESTADO INICIAL MIENTRAS SE HACE LA CONSULTA
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' Every button disabled here is re-enabled in Actualizar_Fin, so a button added to one
            ' list must be added to the other.
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            btnAprobar.Enabled = False

            'INICIAMOS PROCESO
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Sub Actualizar_Inicio()
        ' Cleared first so that Actualizar_Fin reports only an error from this run.
        Msje_Error = ""
        Try
            Dim flag As String = ""
            'FILTRA POR USUARIO
            If Filtrar_usuario Then
                flag += "  a.usuario_creacion = '" & Replace(ConfigurationManager.AppSettings("usuario_id"), "'", "''") & "'"
            End If


            If ConfigurationManager.AppSettings("flag_proyectoSC") = "S" Then
                ' A usuario_id equal to Q skips the project restriction.
                If ConfigurationManager.AppSettings("usuario_id") <> "Q" Then


                    Dim dtb_Proyecto_PorUsuario As New DataTable
                    dtb_Proyecto_PorUsuario = Proyecto_BL.proyectosPorUSuario(ConfigurationManager.AppSettings("usuario_id"))

                    Dim proyecto As String = ""
                    ' Builds an IN list from the user's projects. Ids 4 and 7 give 4,7, which
                    ' becomes (4,7) once the trailing comma is cut; no projects give (0).
                    For Each fila As DataRow In dtb_Proyecto_PorUsuario.Rows
                        proyecto += fila.Item("idproyecto") & ","
                    Next

                    If proyecto = "" Then
                        proyecto = "(0)"
                    Else
                        proyecto = "(" & proyecto.Substring(0, proyecto.Length - 1) & ")"
                    End If

                    ' The condition is joined with "and" only when the user filter already wrote
                    ' one, giving for example a.usuario_creacion = 'x' and a.idproyecto in (4,7).
                    If flag = "" Then flag += "a.idproyecto in " & proyecto Else flag += " and a.idproyecto in " & proyecto

                End If
            End If


            'LISTAMOS
            TB = Compra_Solicitud_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, flag)

            ' Only the sgm credential gets the autogenerado column, which is shown by
            ' colCodigoBrarorex in personaliza.
            If CredencialSistema = eCredencial.sgm Then
                ' The column is added after the query and filled row by row below.
                TB.Columns.Add("autogenerado", GetType(String))


                Dim i As Date

                For Each fila As DataRow In TB.Rows
                    ' Rows with idmodulo 0, and rows of any module other than compra or
                    ' requerimiento, keep a null autogenerado.
                    If fila("idmodulo") <> 0 Then
                        i = fila("fecha_solicitud")

                        'FILTRO EL CODIGO AUTOGENERADO LUEGO DE LA REFERENCIA DE CONFIGURACION
                        If fila("idmodulo") = eModulo.Modulo_Compra Then
                            ' The code is built as prefix, two-digit day, two-digit month,
                            ' four-digit year, documento and area abbreviation. Day 5 of month 3
                            ' gives SOL0503, followed by the year, documento and area with no
                            ' separators.
                            fila("autogenerado") = "SOL" & Format(CInt(i.Day), "00") & Format(CInt(i.Month), "00") & i.Year & fila("documento") & fila("area_trabajo_abreviado")
                        ElseIf fila("idmodulo") = eModulo.Modulo_Requerimiento Then
                            fila("autogenerado") = "RQ" & Format(CInt(i.Day), "00") & Format(CInt(i.Month), "00") & i.Year & fila("documento") & fila("area_trabajo_abreviado")
                        End If
                    End If
                Next

                ' Clears the Modified state that the autogenerado writes left on the rows.
                TB.AcceptChanges()
            End If

        Catch ex As Exception
            ' Exceptions are stored rather than rethrown, so that Actualizar_Fin shows them on the
            ' UI thread.
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.sgm
                ' Moves the autogenerado column, which Actualizar_Inicio fills only for sgm, to
                ' the first grid position.
                colCodigoBrarorex.Visible = True
                colCodigoBrarorex.VisibleIndex = 0
        End Select
    End Sub

    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnAprobar.Enabled = True
        ' On error the grid keeps whatever it was bound to before; only a successful run rebinds
        ' it and resizes the columns.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            'HAY REGISTROS A CARGAR
            Me.GridControl2.DataSource = TB
            BandedGridView1.BestFitColumns()
        End If
    End Sub

    Sub Exportar()
        ' The suffix is appended to the temp file name, so the export goes to a new path ending in
        ' _Solicitudes.xls. Process.Start then opens it with the program associated with .xls.
        Dim temp As String = My.Computer.FileSystem.GetTempFileName + "_Solicitudes.xls"
        '----Crea un archivo temporal
        Me.BandedGridView1.ExportToXls(temp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(temp)
    End Sub

#End Region

    Public Sub Nuevo()
        Dim Edicion As New Solicitud_Edit
        Edicion.Padre = Me
        Edicion.MdiParent = Me.MdiParent
        ' Editar never passes an Id_Registro of 0, because it requires an id above zero.
        Edicion.Id_Registro = 0
        Edicion.Idmodulo = Idmodulo
        Edicion.Show()
    End Sub

    Public Sub Editar()
        ' Editing runs only while the Editar button is visible, so a double-click on the grid
        ' obeys the same rule as the toolbar.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then

                'Preguntamos si el registro ya esta abierto
                For Each child As Form In Me.MdiParent.MdiChildren
                    ' Open edit windows are tagged Solicitud- plus the id, for example
                    ' Solicitud-42. A match is focused and no second window is opened.
                    If child.Tag = "Solicitud-" & BandedGridView1.GetFocusedRowCellValue("idsolicitud") Then
                        child.Focus()
                        Exit Sub
                    End If
                Next

                Dim Edicion As New Solicitud_Edit
                Edicion.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idsolicitud")
                Edicion.MdiParent = Me.MdiParent
                ' The same seguridad() result that gates Anular is handed to the edit window.
                Edicion.Seguridad = seguridad()
                Edicion.Padre = Me
                Edicion.Show()
            Else
                ' Reached when the focused row's idsolicitud is not above zero.
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

End Class
