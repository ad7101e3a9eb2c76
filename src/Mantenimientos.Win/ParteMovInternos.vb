' Lists warehouse movement documents with codes 005, 007 and 008 for one warehouse and date range,
' and lets the user create, open, annul, delete, quick-edit, audit and export them. Load runs
' Inicio, which fills the warehouse combo, sets the default dates and warehouse, applies button
' permissions for Idmodulo and starts the first query. Actualizar copies the filter values into
' fields on the UI thread, locks the toolbar and starts BackgroundWorker1; Actualizar_Inicio fills
' TB or Msje_Error off the UI thread, and Actualizar_Fin then binds or reports the result and
' unlocks the toolbar. Annulment and deletion are gated in turn by the locked-period check,
' warehouse privileges and the row's codigo_estado, where '05' marks an annulled document.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class ParteMovInternos

    ''' <summary>
    ''' Result of the last query: written by Actualizar_Inicio on the worker thread and bound to
    ''' GridControl2 by Actualizar_Fin once the worker has finished.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Filter values copied from the date editors by Actualizar before the worker starts, so the
    ''' background query never reads controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Empty after a successful query; otherwise it holds the exception text caught in
    ''' Actualizar_Inicio, which Actualizar_Fin shows instead of binding TB.
    ''' </summary>
    Dim Msje_Error As String

#Region "Propiedades del Formulario"

    ''' <summary>
    ''' Filled by almacenPorDefecto with the branch named by the "idsucursal" setting, to take its
    ''' default warehouse.
    ''' </summary>
    Dim BESucursal As New Sucursal_BE
    ''' <summary>
    ''' Warehouse id sent to the query, with 0 when the combo has no value.
    ''' </summary>
    Dim IdAlmacen As Integer

    Private _botonOC As Boolean
    Property BotonOC() As Boolean
        Get
            Return _botonOC
        End Get
        Set(ByVal value As Boolean)
            _botonOC = value
        End Set
    End Property

    Private _idmodulo As Integer
    ''' <summary>
    ''' Chooses the permission set in validaUsuario (28, 30 or 5008) and the export folder rule in
    ''' Exportar (30), and is passed on to the edit forms. It must be set before the form is shown,
    ''' because Load reads it through Inicio.
    ''' </summary>
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
#End Region


    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' DoWork never checks CancellationPending, so choosing Yes lets the form close while the
        ' query still runs to its end; RunWorkerCompleted then skips the disposed form. Any answer
        ' but Yes keeps the form open.
        If Me.BackgroundWorker1.IsBusy = True Then

            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If

        End If

    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub


    ''' <summary>
    ''' Double-click goes through Editar, which returns at once when the Editar button is hidden, so
    ''' it obeys the same permission.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' validaPeriodo returns True when the period of the focused row's fecha is blocked; only
        ' otherwise does Anular run.
        If (Util.validaPeriodo(CDate(GridView1.GetFocusedRowCellValue("fecha")))) Then
            AlertControl1.Show(Me, "Denegado",
                               "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.",
                               "", My.Resources.warning)
        Else
            Anular()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the user has closed the form, and touching the toolbar or
        ' grid of a disposed form would fail.
        If Me.IsDisposed OrElse Me.Disposing Then Return
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

#Region "METODOS"


    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Public Sub Inicio()
        Try
            Dim filtro As String = ""

            ' InStr equal to 1 means usuario_id begins with "VENTAS": "VENTAS01" matches,
            ' "XVENTAS" gives 2 and does not. Only such users get a filter, which keeps the
            ' warehouses whose id is the branch's IDALMACEN or IDALMACEN_CONSIGNACION.
            If InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id").Trim(), "VENTAS") = 1 Then
                ' Val and CLng turn the setting into a whole number before it is joined into the
                ' SQL text, so a non-numeric value becomes 0 rather than raw text.
                filtro = " ( A.IDALMACEN IN ( SELECT IDALMACEN FROM ALMACENES WITH (NOLOCK) WHERE IDALMACEN IN ( SELECT IDALMACEN FROM M_SUCURSALES WITH (NOLOCK) WHERE IDSUCURSAL = " & CLng(Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))) & " ) ) "
                filtro &= " OR A.IDALMACEN IN ( SELECT IDALMACEN FROM ALMACENES WITH (NOLOCK) WHERE IDALMACEN IN ( SELECT IDALMACEN_CONSIGNACION FROM M_SUCURSALES WITH (NOLOCK) WHERE IDSUCURSAL = " & CLng(Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))) & " ) ) )"

            End If
            Me.cbAlmacen.Properties.DataSource = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, filtro, 0)

            ' Selects the first list entry, which almacenPorDefecto may then override with the
            ' branch's own warehouse.
            cbAlmacen.ItemIndex = 0

            ' The default range runs from the first day of the current month up to the present
            ' moment.
            Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            Me.deFechaFin.EditValue = Now


            ' Permissions are applied before the first query, and the default warehouse is set
            ' before Actualizar reads the combo; swapping these steps would run the first query
            ' with the first list entry.
            validaUsuario()
            almacenPorDefecto()

            Actualizar()
            personaliza()
            visor()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub visor()
        ' AppSettings keys are case-insensitive, so verdetalle's "flag_verdetallepe" reads this
        ' same setting. With "S" the detail grid gets half the height; any other value hides
        ' Panel2 and lets the master grid fill the form.
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetallePE") = "S" Then
            Me.SplitContainerControl1.Panel1.Height = Me.SplitContainerControl1.Height / 2
            Me.SplitContainerControl1.Panel2.Height = Me.SplitContainerControl1.Height / 2
        Else
            Me.SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            Me.SplitContainerControl1.Panel2.Height = 0
            Me.SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub

    Sub personaliza()

        Dim credencial As General.eCredencial = TelviZo.BusinessEntities.General.CredencialSistema

        ' For the Zenvorio credential the quantity column stays hidden.
        If credencial = TelviZo.BusinessEntities.General.eCredencial.Zenvorio Then
            Me.colCantidad.Visible = False
        End If

    End Sub

    Sub almacenPorDefecto()

        ' Runs only when "idsucursal" is a positive number, and keeps the combo's current choice
        ' when the branch has no warehouse (idalmacen 0).
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))
            If BESucursal.idalmacen <> 0 Then
                cbAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If

    End Sub
    Sub Actualizar()

        ' Only one query may run at a time; a second RunWorkerAsync on a busy worker would throw,
        ' so the user is told to cancel first.
        If Me.BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        If Me.cbAlmacen.EditValue = Nothing Then
            IdAlmacen = 0
        Else
            IdAlmacen = Me.cbAlmacen.EditValue
        End If

        fechaIni = Me.deFechaInicio.EditValue
        fechaFin = Me.deFechaFin.EditValue

        ' Shows the progress item and disables every toolbar action that reads the grid until
        ' Actualizar_Fin re-enables them.
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False

        ' The detail grid is emptied because its rows belong to a master row that is about to be
        ' replaced.
        GridControl3.DataSource = Nothing
        GridView3.RefreshData()

        Me.BackgroundWorker1.RunWorkerAsync()

    End Sub

    Sub Actualizar_Inicio()
        Msje_Error = ""

        Try
            ' The fixed filter limits the list to document codes 005, 007 and 008. Any exception
            ' is kept as text instead of being shown here, because this runs on the worker thread.
            TB = TelviZo.BusinessLogic.Kardex_BL.Listar_Todos_Cabecera_Externo(IdAlmacen, fechaIni, fechaFin, "a.codigo_documento in ( '005', '007', '008' ) ")
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Sub Actualizar_Fin()

        ' Runs on the UI thread after DoWork, so it may touch controls; the toolbar is re-enabled
        ' whether the query succeeded or failed.
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               Msje_Error, My.Resources.problema)
        Else

            ' Code 007 rows are painted light green and codes 005 and 008 light blue, by
            ' expressions on the codigo_documento column.
            Dim s6 As New StyleFormatCondition()
            s6.Appearance.BackColor = System.Drawing.Color.LightGreen
            s6.Appearance.Options.UseBackColor = True
            s6.Condition = FormatConditionEnum.Expression
            s6.Expression = "[codigo_documento] ='007'"

            Me.GridView1.FormatConditions.Add(s6)


            Dim s7 As New StyleFormatCondition()
            s7.Appearance.BackColor = System.Drawing.Color.LightBlue
            s7.Appearance.Options.UseBackColor = True
            s7.Condition = FormatConditionEnum.Expression
            s7.Expression = "[codigo_documento] in ( '005', '008')"

            Me.GridView1.FormatConditions.Add(s7)


            Dim fila() As DataRow
            ' Takes the colour stored in id_color for state '05' from the shared state table and
            ' gives it to the third format condition in the grid's list.
            fila = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='05'")

            Me.GridView1.FormatConditions.Item(2).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(fila(0)("id_color")))
            Me.GridControl2.DataSource = TB
            Me.GridView1.BestFitColumns()

        End If

    End Sub

    Sub Exportar()

        Dim FileName As String
        ' Module 30 with a "ruta_xls" setting writes a time-stamped file (pattern yyyyMMddHHmmss)
        ' into that folder. The setting is joined by plain concatenation, so the file lands inside
        ' the folder only when the value ends with a path separator.
        If Idmodulo = 30 And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            FileName = "Partes_Entrada_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
            Me.GridView1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & FileName)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", FileName), "OK", My.Resources.ok)
        Else
            ' Any other case writes next to a new temporary file name and opens the result with
            ' the program registered for .xls.
            FileName = My.Computer.FileSystem.GetTempFileName() & "_Partes_Entrada.xls"
            Me.GridView1.ExportToXls(FileName)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(FileName)
        End If
    End Sub

    Sub Nuevo()
        ' A new document opens with IdRegistro 0, document code "008", origenForm 1 and the
        ' warehouse currently chosen in the combo.
        Dim parte As New ParteEditMovInternos
        parte.IdRegistro = 0
        parte.Codigo_Documento = "008"
        parte.BotonOC = False
        parte.MdiParent = Me.MdiParent
        parte.idalmacen = cbAlmacen.EditValue
        parte.origenForm = 1
        parte.Idmodulo = Idmodulo
        parte.Show()
    End Sub

    Sub Editar()

        ' Also guards the double-click path: a user whose Editar button is hidden cannot open
        ' documents by double-clicking.
        If btnEditar.Visibility <> BarItemVisibility.Always Then
            Return
        End If

        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

            ' Requires the "R" privilege for the row's warehouse and movement, unless usuario_id
            ' is exactly "Q".
            If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "R") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                Dim nform As Form
                ' Each edit form is tagged "PARTE-ENTRADA-" plus its idkardex, so a document
                ' already open as an MDI child gets the focus again instead of a second copy; id
                ' 15 looks for the tag "PARTE-ENTRADA-15".
                For Each nform In MdiParent.MdiChildren
                    If nform.Tag = "PARTE-ENTRADA-" & GridView1.GetFocusedRowCellValue("idkardex") Then
                        nform.Focus()
                        Exit Sub
                    End If
                Next

                Dim parte As New ParteEditMovInternos
                parte.IdRegistro = GridView1.GetFocusedRowCellValue("idkardex")
                ' Existing documents open with code "007" and origenForm 2, the values the edit
                ' form receives for this path.
                parte.Codigo_Documento = "007"
                parte.Tag = "PARTE-ENTRADA-" & GridView1.GetFocusedRowCellValue("idkardex")
                parte.MdiParent = MdiParent
                parte.Idmodulo = Idmodulo
                parte.origenForm = 2
                parte.Show()
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Sub Anular()

        Try

            ' Steps run in order: a selected row, the "D" privilege (or usuario_id "Q"), a state
            ' other than '05', no linked document, then user confirmation.
            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

                If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "D") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then

                    If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                        ' A non-zero idkardex_origen already names the document this one is linked
                        ' to.
                        Dim _IdDocumentoRef As Integer = GridView1.GetFocusedRowCellValue("idkardex_origen")
                        ' A transfer's entry is linked to its exit too, while the exit stands: the document it refers to, which names it as its destination.
                        Dim _Salida As Kardex_BE = Kardex_BL.Obtener_Cabecera(GridView1.GetFocusedRowCellValue("idkardex_referencia"))
                        If _IdDocumentoRef = 0 AndAlso _Salida.Idkardex_destino = GridView1.GetFocusedRowCellValue("idkardex") AndAlso _Salida.Codigo_Estado <> "05" Then _IdDocumentoRef = _Salida.IdKardex

                        ' A linked document blocks annulment. The message names it by its document
                        ' abbreviation and its number padded to six digits, so number 42 shows as
                        ' "000042".
                        If _IdDocumentoRef > 0 Then

                            Dim kardex_BE As New Kardex_BE
                            Dim documento_BE As New Documento_BE

                            kardex_BE = Kardex_BL.Obtener_Cabecera(_IdDocumentoRef)
                            documento_BE = Documento_BL.Obtener(kardex_BE.Codigo_Documento)

                            AlertControl1.Show(Me, "Denegado",
                                               "El Documento esta vinculado al " & vbCrLf & documento_BE.Abreviado &
                                               " " & Format(kardex_BE.Numero_Documento, "000000") & ", no puede ser anulado.", "", My.Resources.problema)
                            Return
                        End If


                        Dim b As New Mensaje_Confirmacion
                        b.Titulo = "Anular"
                        b.Mensaje = "¿Desea anular el Parte de Entrada N°: " & GridView1.GetFocusedRowCellValue("documento")
                        b.ShowDialog()

                        ' The dialog's Tag must be "1" and Respuesta True; closing it any other
                        ' way does nothing.
                        If b.Tag = "1" Then
                            If b.Respuesta Then

                                Dim _Documento As String = GridView1.GetFocusedRowCellValue("documento")
                                Dim _IdKardex As Integer = GridView1.GetFocusedRowCellValue("idkardex")
                                Dim _Auditoria As Integer = GridView1.GetFocusedRowCellValue("idauditoria")

                                ' A null numero_serie becomes series 0. Series 1 with document
                                ' number 245 gives RSerie "001-0000245".
                                Dim Serie As Integer = IIf(IsDBNull(GridView1.GetFocusedRowCellValue("numero_serie")), 0, GridView1.GetFocusedRowCellValue("numero_serie"))

                                Dim RSerie As String
                                Dim _Numero_Documento As Integer

                                _Numero_Documento = GridView1.GetFocusedRowCellValue("numero_documento")
                                RSerie = Serie.ToString("000") & "-" & _Numero_Documento.ToString("0000000")

                                ' Passes the row's idalmacen, the warehouse of the document.
                                If TelviZo.BusinessLogic.Kardex_BL.Anula(_IdKardex, _Auditoria, RSerie, GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idvoucher")) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada N°: " & _Documento,
                                                       "", My.Resources.ok)
                                    ' A transfer's exit takes its opposite entry (idkardex_destino) with it, as Partes de Salida does.
                                    Dim _Destino As Kardex_BE = Kardex_BL.Obtener_Cabecera(GridView1.GetFocusedRowCellValue("idkardex_destino"))
                                    ' The linked destination is annulled only after the main
                                    ' document succeeded, and only when it was found (IdKardex
                                    ' above 0); either way the list is refreshed afterwards.
                                    If _Destino.IdKardex > 0 AndAlso Kardex_BL.Anula(_Destino.IdKardex, _Destino.IdAuditoria, _Destino.Codigo_Documento, _Destino.IdAlmacen, 0) Then
                                        AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Entrada por transferencia N°: " & Format(_Destino.Numero_Documento, "000000"), "", My.Resources.ok)
                                    End If
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Parte de Entrada N°: " & _Documento,
                                                       "", My.Resources.problema)
                                End If

                            End If
                        End If

                    Else
                        AlertControl1.Show(Me, "Denegado", "El documento ya fue anulado.", "", My.Resources.problema)
                    End If

                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
                End If

            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub eliminar()
        ' Deletion is the step after annulment: it needs the "D" privilege (or usuario_id "Q") and
        ' accepts only rows whose codigo_estado is '05'.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then

            If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "D") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
                If GridView1.GetFocusedRowCellValue("codigo_estado") = "05" Then
                    Dim b As New Mensaje_Confirmacion
                    b.Titulo = "Eliminación de documentos"
                    b.Mensaje = "¿Esta seguro de ELIMINAR el documento Nro " & GridView1.GetFocusedRowCellValue("documento") & "?"
                    b.ShowDialog()
                    ' Unlike Anular, this checks only Respuesta and not the dialog's Tag. When
                    ' EliminaDocumento returns False no message is shown.
                    If b.Respuesta = True Then
                        If (Kardex_BL.EliminaDocumento(GridView1.GetFocusedRowCellValue("idkardex"))) Then
                            'eliminado correctamente
                            AlertControl1.Show(Me, "Éxito", "Se elimino el documento Nro " & GridView1.GetFocusedRowCellValue("documento"), "", My.Resources.ok)
                            Actualizar()
                        End If
                    End If
                Else
                    'denegado, debe estar anulado
                    AlertControl1.Show(Me, "Denegado", "El documento debe estar anulado antes ser eliminado.", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Public Sub Auditoria()

        Dim Reporte As Ver_Auditoria

        ' Opens the audit viewer as a modal dialog for the focused row, passing its idauditoria
        ' and idkardex.
        If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
            Reporte = New Ver_Auditoria

            Reporte.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            Reporte.idkardex = GridView1.GetFocusedRowCellValue("idkardex")

            Reporte.ShowDialog()

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

#End Region

#Region " Botones "

    Private Sub btnIngresoOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Opens the general entry editor for a new code "007" document with BotonOC set to True.
        Dim nu As New ParteEdit
        nu.IdRegistro = 0
        nu.Codigo_Documento = "007"
        nu.BotonOC = True

        nu.MdiParent = Me.MdiParent
        nu.Show()
    End Sub

#Region " Botones CRUD "

    Private Sub btnEdicionRapida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapida.ItemClick
        Try

            If GridView1.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Quick edit needs the "W" privilege for the row's warehouse and movement, unless
                ' usuario_id is "Q".
                If Almacen_Privilegio_BL.ValidarPrivilegios(GridView1.GetFocusedRowCellValue("idalmacen"), GridView1.GetFocusedRowCellValue("idmovimiento"), "W") Or System.Configuration.ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then


                    Dim ed As New EdicionRapidaDocumentosAlmacen
                    ed.Idkardex = GridView1.GetFocusedRowCellValue("idkardex")
                    ed.Codigo_documento = GridView1.GetFocusedRowCellValue("codigo_documento")
                    ed.ShowDialog()

                    ' The dialog sets Tag to 1 when it saved something, and only then is the list
                    ' reloaded.
                    If ed.Tag = 1 Then
                        Actualizar()
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "",
                                       My.Resources.problema)
                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro.", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region


#End Region

    Private Sub GridControl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.Click
        verdetalle()
    End Sub

    Sub verdetalle()
        Try

            ' Detail lines load on each grid click only when the detail panel is enabled, for the
            ' focused document and the warehouse currently chosen in the combo.
            If System.Configuration.ConfigurationManager.AppSettings("flag_verdetallepe") = "S" Then
                Dim TB_detalle As DataTable

                TB_detalle = TelviZo.BusinessLogic.Kardex_BL.Listar_Todos_Detalles(GridView1.GetFocusedRowCellValue("idkardex"), cbAlmacen.EditValue)
                Me.GridControl3.DataSource = TB_detalle
                Me.GridView3.BestFitColumns()
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)

        End Try
    End Sub

    Sub validaUsuario()
        Try

            ' Module 28 reads the permissions of program ParteMovInterno and module 30 those of
            ' ParteEntradaTienda; 5008 uses a fixed set with only Nuevo, Editar and Exportar
            ' shown. Any other module keeps the visibility set in the designer.
            Select Case Idmodulo
                Case 28 'Mov Almacen
                    ' Each button is shown when UsuarioBL.EsAccesible grants the matching access
                    ' type and hidden otherwise.
                    btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteMovInterno, Definiciones.eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteMovInterno, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteMovInterno, Definiciones.eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteMovInterno, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteMovInterno, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteMovInterno, Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)

                Case 30 'Mov Almacen
                    btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteEntradaTienda, Definiciones.eTipoAcceso.Agregar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteEntradaTienda, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAnular.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteEntradaTienda, Definiciones.eTipoAcceso.Anular), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteEntradaTienda, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteEntradaTienda, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEliminar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.ParteEntradaTienda, Definiciones.eTipoAcceso.Eliminar), BarItemVisibility.Always, BarItemVisibility.Never)

                Case 5008
                    btnNuevo.Visibility = BarItemVisibility.Always
                    btnEditar.Visibility = BarItemVisibility.Always
                    btnAnular.Visibility = BarItemVisibility.Never
                    btnExportar.Visibility = BarItemVisibility.Always
                    btnAuditoria.Visibility = BarItemVisibility.Never
                    btnEliminar.Visibility = BarItemVisibility.Never
                    btnEdicionRapida.Visibility = BarItemVisibility.Never

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                               ex.Message, My.Resources.problema)

        End Try
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' The same blocked-period check as for annulment applies before deletion.
        If (Util.validaPeriodo(CDate(GridView1.GetFocusedRowCellValue("fecha")))) Then
            AlertControl1.Show(Me, "Denegado",
                               "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.",
                               "", My.Resources.warning)
        Else
            eliminar()
        End If
    End Sub
End Class
