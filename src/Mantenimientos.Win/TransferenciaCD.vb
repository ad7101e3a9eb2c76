' Lists outgoing warehouse guides tied to type 5 replenishments and lets the user open, create,
' annul, delete, audit, quick-edit, export and turn them into transfers. The form loads its
' warehouse choices, default dates and state colours, applies permissions and starts a query.
' Actualizar copies the filter values into fields and starts BackgroundWorker1. Actualizar_Inicio
' then builds the SQL filter and loads TB on the worker thread, and Actualizar_Fin binds TB to the
' grid back on the UI thread. Every row action reads the focused grid row and calls Actualizar
' again after a successful change.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class TransferenciaCD

    ''' <summary>
    ''' Holds the guide list that Actualizar_Fin binds to the grid. GenerarTransferenciasCD reuses
    ''' it for the detail lines of the focused guide before refreshing.
    ''' </summary>
    Private TB As DataTable = New DataTable
    Private TBAlmacenes As DataTable = New DataTable
    Private TBDetalle As DataTable = New DataTable
    ''' <summary>
    ''' fechaIni, fechaFin and almacenesSel are copied from the controls in Actualizar so that
    ''' Actualizar_Inicio, which runs on the worker thread, reads only these fields and not the
    ''' controls.
    ''' </summary>
    Private fechaIni As Date
    Private fechaFin As Date
    ''' <summary>
    ''' Carries an exception message from the worker to Actualizar_Fin. An empty string means the
    ''' query succeeded.
    ''' </summary>
    Private Msje_Error As String
    Private almacenesSel As String
    Private IdAlmacen As Integer
    Private BESucursal As Sucursal_BE = New Sucursal_BE
    Private _guiaIngreso As Boolean
    Private _fecha_inicio As Date
    Private _fecha_fin As Date
    Private _idalmacen2 As Integer
    Private _idmodulo As Integer

    ''' <summary>
    ''' Selects the permission set applied in validaUsuario and is passed on to every ParteEdit
    ''' opened from here.
    ''' </summary>
    Property Idmodulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(ByVal value As Integer)
            Me._idmodulo = value
        End Set
    End Property

    Public Property idalmacen2() As Integer
        Get
            Return Me._idalmacen2
        End Get
        Set(ByVal value As Integer)
            Me._idalmacen2 = value
        End Set
    End Property

    ''' <summary>
    ''' When set by the caller before the form loads, this replaces the default end date in Inicio.
    ''' </summary>
    Public Property Fecha_fin() As Date
        Get
            Return Me._fecha_fin
        End Get
        Set(ByVal value As Date)
            Me._fecha_fin = value
        End Set
    End Property

    ''' <summary>
    ''' When set by the caller before the form loads, this replaces the default start date (the
    ''' first day of the current month) in Inicio.
    ''' </summary>
    Public Property Fecha_inicio() As Date
        Get
            Return Me._fecha_inicio
        End Get
        Set(ByVal value As Date)
            Me._fecha_inicio = value
        End Set
    End Property

    ''' <summary>
    ''' Chooses the document code Nuevo gives a new document: "040" when True, "005" otherwise.
    ''' </summary>
    Property GuiaIngreso() As Boolean
        Get
            Return _guiaIngreso
        End Get
        Set(ByVal value As Boolean)
            _guiaIngreso = value
        End Set
    End Property

    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Asks only while a query is running. Yes requests cancellation and lets the form close;
        ' No or Cancel keeps it open.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' Guides whose date falls in a locked period cannot be annulled; the lock is decided by
        ' Util.validaPeriodo on the focused row's fecha.
        If Util.validaPeriodo(CDate(GridView1.GetFocusedRowCellValue("fecha"))) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.Resources.warning)
        Else
            Anular()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' Runs once on load. It fills the warehouse combo, selects every warehouse, sets the dates and
    ''' state colours, applies permissions, starts the first query and adjusts columns. Any failure
    ''' in these steps shows the support alert.
    ''' </summary>
    Public Sub Inicio()
        Try
            ' LLENAMOS LA DATA DE LOS COMBO

            TBAlmacenes = Almacen_BL.Lista_CB_Externo(False, "a.flag_transito='N' and isnull(flag_cd,'N')='N'", 0)
            cboAlmacenes.Properties.DataSource = TBAlmacenes

            Dim fila As DataRow
            Dim codigos As String = ""

            ' Joins every warehouse id with a trailing comma and then drops the last one, so ids
            ' 3, 7 and 12 become "3,7,12" and all of them start checked. With no rows the
            ' Substring length is -1, which throws and ends in the catch.
            For Each fila In TBAlmacenes.Rows
                codigos += fila("idalmacen") & ","
            Next
            codigos = codigos.Substring(0, codigos.Length - 1)
            cboAlmacenes.EditValue = codigos

            ' INICIALIAMOS LAS FECHAS DE BUSQUEDA
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            ' VALIDAMOS LOS COLORES DE FONDO QUE TIENEN NUESTROS ESTADOS
            '' ESTADO PARA ANULAR
            Dim Filas() As DataRow = General.TB_Estados.Select("codigo_estado='10'")
            ' The three format conditions are coloured in a fixed order: index 0 from state 10,
            ' index 1 from state 05 and index 2 from state 23. The colour is stored as an ARGB
            ' integer in id_color, and each state must exist in TB_Estados, otherwise Filas(0)
            ' throws.
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(Filas(0).Item("id_color")))

            '' ESTADO ELIMINADO
            Dim Filas2() As DataRow = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(Filas2(0).Item("id_color")))

            ''ESTADO ELIMINADO DE COPIA
            Dim Filas3() As DataRow = General.TB_Estados.Select("codigo_estado='23'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(Filas3(0).Item("id_color")))

            ' personalizamos la fecha si la hubiera
            If Fecha_inicio <> Nothing Then
                deFechaInicio.EditValue = Fecha_inicio
            End If
            If Fecha_fin <> Nothing Then
                deFechaFin.EditValue = Fecha_fin
            End If
            ' Permissions are applied before the first query. Editar checks btnEditar's
            ' visibility, so it depends on this.
            validaUsuario()
            Actualizar()
            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub personaliza()
        ' Only the listed credential changes the grid; any other credential keeps every column.
        Select Case General.CredencialSistema
            Case General.eCredencial.LocalAyacucho
                colCantidad.Visible = False
        End Select
    End Sub

    Sub almacenPorDefecto()


    End Sub


#Region "F() Actualizar"

    ''' <summary>
    ''' Starts a query unless one is already running. The worker cannot run twice at once, so a
    ''' second request is refused with an alert.
    ''' </summary>
    Public Sub Actualizar()

        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        almacenesSel = CStr(cboAlmacenes.EditValue)

        ' Shows the progress item and disables every action button while the query runs, so that
        ' no row action works on a grid that is about to be replaced. Actualizar_Fin undoes all of
        ' these.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnEdicionRapida.Enabled = False

        BackgroundWorker1.RunWorkerAsync()


    End Sub


    ''' <summary>
    ''' Runs on BackgroundWorker1's thread. It builds a SQL filter from the copied fields and loads
    ''' TB through Kardex_BL. Exceptions are stored in Msje_Error instead of being thrown, because
    ''' Actualizar_Fin reports them.
    ''' </summary>
    Public Sub Actualizar_Inicio()

        Msje_Error = ""

        Try

            ' solo se aceptan codigos numericos de almacen
            Dim idsAlmacen As New List(Of String)
            ' Keeps only parts that parse as integers and writes them back from the parsed value,
            ' so "3, 7,x" becomes "3,7". Only numeric ids reach the SQL text.
            For Each parte As String In almacenesSel.Split(","c)
                Dim idAlm As Integer
                If Integer.TryParse(parte.Trim(), idAlm) Then idsAlmacen.Add(idAlm.ToString())
            Next

            ' Rows must belong to a type 5 replenishment, use document code 005, sit in a selected
            ' warehouse other than 47, have no kardex origin and not be in state 05. The subquery
            ' drops any kardex already recorded as idkardex_origen of a replenishment, so guides
            ' turned into transfers by GenerarTransferenciasCD stop appearing.
            Dim where As String = ""
            where &= " idreposicion in (select idreposicion from reposiciones_cabecera where idtipo in (5)) and a.idalmacen not in (47) and  "
            where &= "a.codigo_documento='005' "
            where += " and a.idalmacen in (" & String.Join(",", idsAlmacen) & ") and "
            where += " isnull(a.idkardex_origen,'') = '' "
            where += " AND  idkardex not in (select idkardex_origen from reposiciones_cabecera where idkardex_origen  in (a.idkardex)) "
            where += " and a.codigo_estado not in ('05') "


            TB = Kardex_BL.ListaGuiasCorporativo(fechaIni, fechaFin, where)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker ends. It re-enables the buttons whether or not the
    ''' query failed, and either shows the stored error or binds the new TB and resizes the columns.
    ''' </summary>
    Public Sub Actualizar_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnEdicionRapida.Enabled = True
        ' validamos la consulta
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If

    End Sub

#End Region


#Region "Proceso General"

    ''' <summary>
    ''' GetTempFileName returns the path of a new temporary file; the suffix makes a second path
    ''' ending in .xls. The grid is written there and opened with the program associated with that
    ''' extension.
    ''' </summary>
    Public Sub Exportar()
        Dim archivo As String
        archivo = My.Computer.FileSystem.GetTempFileName & "_Guia_Remision.xls"
        GridView1.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
    End Sub

    ''' <summary>
    ''' Opens an empty ParteEdit (IdRegistro 0), passing the focused row's warehouse, origin code 3
    ''' and this form's module.
    ''' </summary>
    Sub Nuevo()
        Dim oView As New Mantenimientos.Win.ParteEdit
        oView.IdRegistro = 0
        If GuiaIngreso Then
            oView.Codigo_Documento = "040"
        Else
            oView.Codigo_Documento = "005"
        End If
        oView.MdiParent = Me.MdiParent
        oView.idalmacen = Me.GridView1.GetFocusedRowCellValue("idalmacen")
        oView.origenForm = 3
        oView.Idmodulo = Idmodulo
        oView.Show()
    End Sub

    Sub Editar()
        ' Works only when permissions made the edit button visible, so a double click cannot
        ' bypass the edit permission.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

                ' An open MDI child tagged with this guide's idkardex is focused instead of
                ' opening a second editor for the same document.
                For Each form As System.Windows.Forms.Form In Me.MdiParent.MdiChildren
                    If form.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("idkardex") Then
                        form.Focus()
                        Exit Sub
                    End If
                Next

                Dim oView As New Mantenimientos.Win.ParteEdit
                oView.IdRegistro = GridView1.GetFocusedRowCellValue("idkardex")
                oView.Codigo_Documento = "005"
                oView.Tag = "GUIA-REMISION-" & GridView1.GetFocusedRowCellValue("idkardex")
                oView.MdiParent = Me.MdiParent
                oView.origenForm = 3
                oView.Idmodulo = Idmodulo()
                oView.Show()
            Else
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Annuls the focused guide after several checks: a row must be selected, it must not already
    ''' be in state 05 or invoiced, the confirmation must be accepted and, for consignment, no item
    ''' may have been returned. If a linked destination kardex exists, it is annulled as well. The
    ''' list is refreshed only when the main annulment succeeds.
    ''' </summary>
    Sub Anular()

        Try

            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

                If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                    If GridView1.GetFocusedRowCellValue("flag_facturacion") = "S" Then
                        AlertControl1.Show(Me, "Denegado", "No puede Anular una Guía que fue Facturada.", "", My.Resources.problema)
                        Exit Sub
                    End If


                    Dim FO As New Mensaje_Confirmacion
                    FO.Titulo = "Anular"
                    FO.Mensaje = "¿Desea anular el Parte de Salida N°: " & GridView1.GetFocusedRowCellValue("documento") & "?"
                    FO.ShowDialog()

                    ' The dialog must report both Tag "1" and a True Respuesta before anything
                    ' changes.
                    If FO.Tag = "1" Then

                        If FO.Respuesta = True Then

                            ' si es consiganacion validaremos que no se hayan hecho devoluciones parcialeso-totales de esta guia, en ese caso dar un aviso y no permitir la anulacion del documento

                            If GridView1.GetFocusedRowCellValue("flag_consignacion") = "S" Then
                                Dim t As New DataTable
                                t = Kardex_BL.Listar_Todos_Detalles(GridView1.GetFocusedRowCellValue("idkardex_consignacion"), GridView1.GetFocusedRowCellValue("idalmacen"))
                                ' Any detail row of the consignment kardex with cantidad_devuelta
                                ' above zero stops the annulment at the first match.
                                For Each r As DataRow In t.Select("cantidad_devuelta>0")
                                    AlertControl1.Show(Me, "Consignación", "No puede anular una Guía de Remisión con items devueltos.", "", My.Resources.warning)
                                    Exit Sub
                                Next

                            End If

                            Dim numero_documento As String = GridView1.GetFocusedRowCellValue("documento")
                            Dim nroserie As Integer = GridView1.GetFocusedRowCellValue("numero_serie")

                            ' The document number is built as a three-digit series, a hyphen and a
                            ' seven-digit number, so series 1 and number 245 give "001-0000245".
                            If Kardex_BL.Anula(GridView1.GetFocusedRowCellValue("idkardex"), GridView1.GetFocusedRowCellValue("idauditoria"), nroserie.ToString("000") & "-" & CInt(GridView1.GetFocusedRowCellValue("numero_documento")).ToString("0000000"), GridView1.GetFocusedRowCellValue("idalmacen"), 0) = True Then
                                AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Salida N°: " & numero_documento, "", My.Resources.ok)

                                ' si tiene documento destino entonces anular ese documento tambien
                                Dim idkardex_destino As Integer = GridView1.GetFocusedRowCellValue("idkardex_destino")
                                If idkardex_destino > 0 Then
                                    ' The destination entry is reloaded from its header so that
                                    ' its own audit id, document code and warehouse are used, not
                                    ' the values of the focused row.
                                    Dim Entity_E2 As Kardex_BE = Kardex_BL.Obtener_Cabecera(idkardex_destino)
                                    If Kardex_BL.Anula(idkardex_destino, Entity_E2.IdAuditoria, Entity_E2.Codigo_Documento, Entity_E2.IdAlmacen, 0) Then
                                        AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada por transferencia N°: " & Format(Entity_E2.Numero_Documento, "000000"), "", My.Resources.ok)
                                    End If
                                End If

                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo el Parte de Salida N°: " & numero_documento, "error", My.Resources.problema)
                            End If
                        End If
                    End If

                Else
                    AlertControl1.Show(Me, "Denegado", "El documento ya fue anulado.", "", My.Resources.problema)
                End If

            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Only documents already in state 05 can be deleted, and invoiced ones are refused. Deletion
    ''' happens after confirmation and is followed by a refresh.
    ''' </summary>
    Sub eliminar()
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

            If GridView1.GetFocusedRowCellValue("codigo_estado") = "05" Then

                If GridView1.GetFocusedRowCellValue("flag_facturacion") = "S" Then
                    AlertControl1.Show(Me, "Denegado", "No puede Eliminar una Guía que fue Facturada.", "", My.Resources.problema)
                    Exit Sub
                End If

                Dim FO As New Mensaje_Confirmacion
                FO.Titulo = "Eliminación de documentos"
                FO.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & GridView1.GetFocusedRowCellValue("documento") & "?"
                FO.ShowDialog()
                If FO.Respuesta = True Then

                    If Kardex_BL.EliminaDocumento(GridView1.GetFocusedRowCellValue("idkardex")) Then
                        AlertControl1.Show(Me, "Éxito", "Se elimino el documento Nro " & GridView1.GetFocusedRowCellValue("documento"), "", My.Resources.ok)
                        Actualizar()
                    End If

                End If

            Else
                AlertControl1.Show(Me, "Denegado", "Debe anular el documento previamente.", "", My.Resources.problema)
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If

    End Sub

    Sub Auditoria()

        ' verificamos si hay un registro seleccionado
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

            Dim frm As New Ver_Auditoria
            ' The audit viewer is keyed by the row's idauditoria, not by idkardex.
            frm.Id_Registro = Me.GridView1.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()

        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

        End If


    End Sub

#End Region


    ''' <summary>
    ''' Opens the quick edit dialog for the focused kardex and refreshes only when the dialog leaves
    ''' Tag 1. Any exception, such as a missing row value, is reported as "no record selected" with
    ''' its message.
    ''' </summary>
    Private Sub btnEdicionRapida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick

        Try

            ' verificamos si hay un registro seleccionado
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                Dim linea As New EdicionRapidaDocumentosAlmacen
                linea.Idkardex = GridView1.GetFocusedRowCellValue("idkardex")
                linea.Codigo_documento = GridView1.GetFocusedRowCellValue("codigo_documento")
                linea.ShowDialog()
                If linea.Tag = 1 Then
                    Actualizar()
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub validaUsuario()
        Try

            ' Only the consignment module sets visibility here. In other modules the buttons keep
            ' their designer settings. Quick edit is checked against its own program, while every
            ' other button is checked against the consignment outgoing-guide program.
            Select Case Me.Idmodulo
                Case General.ePrograma.ModuloConsignacion
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ConsignacionParteSalida, Definiciones.eTipoAcceso.Nuevo), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ConsignacionParteSalida, Definiciones.eTipoAcceso.Editar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ConsignacionParteSalida, Definiciones.eTipoAcceso.Anular), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ConsignacionParteSalida, Definiciones.eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ConsignacionParteSalida, Definiciones.eTipoAcceso.VerAuditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.ConsignacionParteSalida, Definiciones.eTipoAcceso.Eliminar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEdicionRapida.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.EdicionRapidaDocumentosAlmacen, Definiciones.eTipoAcceso.Acceso), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' Deleting follows the same period lock as annulling.
        If Util.validaPeriodo(CDate(GridView1.GetFocusedRowCellValue("fecha"))) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.Resources.warning)
        Else
            eliminar()
        End If
    End Sub

    ' generamos la transferencia del CD
    Private Sub btnGenerarTransf_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGenerarTransf.ItemClick
        GenerarTransferenciasCD()
    End Sub

    ''' <summary>
    ''' Creates a transfer from the focused guide. It loads the guide's replenishment header,
    ''' reverses its origin and destination warehouses, marks it state "01" with type 3 and links
    ''' the guide through IdKardex_Origen, then copies each guide detail line into the new transfer.
    ''' Success refreshes the list, where the link now hides the guide.
    ''' </summary>
    Sub GenerarTransferenciasCD()

        Try

            Dim E_C As New ReposicionesCabecera_BE
            Dim E_D As New ReposicionesDetalle_BE
            Dim Lista_Detalle As New List(Of ReposicionesDetalle_BE)
            Dim contador As Integer

            ' obtenemos la cabecera
            E_D = New ReposicionesDetalle_BE
            contador = 0
            E_C = Reposiciones_BL.traerReposicionesCabeceraPorID(GridView1.GetFocusedRowCellValue("idreposicion"))

            ' obtenemos el detalle
            TB = Kardex_BL.Listar_Todos_Detalles(GridView1.GetFocusedRowCellValue("idkardex"), E_C.IdLocal)

            Dim local As String = E_C.IdAlmacen_Origen
            Dim loja As String = E_C.IdAlmacen_Destino
            Dim local_sucursal As String = E_C.IdLocal

            ' Origin and destination are exchanged through the two temporary variables, so goods
            ' flow back from the former destination to the former origin.
            E_C.IdAlmacen_Origen = loja
            E_C.IdAlmacen_Destino = local

            E_C.Codigo_Estado = "01"
            E_C.Glosa = E_C.Local
            E_C.IdTipo = 3 ' Transferencia
            E_C.IdKardex_Origen = GridView1.GetFocusedRowCellValue("idkardex")
            ' generamos el detalle de la transferencia
            For Each Row As Object In TB.Rows

                ' pasamos los items a la transferencia
                E_D = New ReposicionesDetalle_BE
                ' Items are numbered from 1 in row order, so three detail rows become items 1, 2
                ' and 3. The quantity is copied as already attended, while the assigned, delivered
                ' and dispatched quantities start at zero.
                contador += 1
                E_D.IdReposicion = 0
                E_D.IdItem = contador
                E_D.Codigo_Producto = Row("codigo_producto")
                E_D.Cantidad = Row("cantidad")
                E_D.Cantidad_Atendida = Row("cantidad")
                E_D.Cantidad_Asignada = 0
                E_D.Cantidad_Entregada = 0
                E_D.Cantidad_Despachada = 0
                Lista_Detalle.Add(E_D)

            Next

            ' ahora grabamos la transferencia
            Dim rpta As Boolean = Kardex_BL.GenerarTransferencia(E_C, Lista_Detalle)
            If rpta Then
                Actualizar()
                AlertControl1.Show(Me, "Éxito", "Se genero la transferencia con exito.", My.Resources.ok)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


End Class
