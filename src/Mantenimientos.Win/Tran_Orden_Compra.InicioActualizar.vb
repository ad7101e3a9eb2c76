' Runs the purchase-order list form's startup, refresh, export and new-order actions. Inicio
' applies permissions, status colours and layout, then calls Actualizar. Actualizar copies the
' date editors into fechaIni and fechaFin, disables the main buttons and starts BackgroundWorker1.
' Actualizar_Inicio reads those fields rather than the editors, builds a filter, loads the rows
' into TB, and stores any failure text in Msje_Error instead of showing it. Actualizar_Fin
' re-enables the same buttons, then either binds TB to the grid or shows Msje_Error.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Configuration
Imports DevExpress.XtraBars
Imports SPM.Win

Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False only when three things hold: the focused order has idorden above 0,
    ''' flag_requiere_ccproveedor is "S", and ObtenerProveedor returns no rows for the order's
    ''' idpersona and codigo_moneda. In every other case it returns True, so an order with no id
    ''' skips the check.
    ''' </summary>
    Private Function validarProveedorTieneCuentaBanco() As Boolean
        Dim ProveedorTieneCartera As Boolean = True
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then

            If System.Configuration.ConfigurationManager.AppSettings("flag_requiere_ccproveedor") = "S" Then
                Dim dtdatos As DataTable
                dtdatos = New DataTable
                ' The lookup passes both the supplier and the order's currency code, and any
                ' returned row is enough to pass.
                dtdatos = Compra_Orden_BL.ObtenerProveedor(BandedGridView1.GetFocusedRowCellValue("idpersona"), BandedGridView1.GetFocusedRowCellValue("codigo_moneda"))
                If dtdatos.Rows.Count = 0 Then
                    AlertControl1.Show(Me, "Denegado", "Debe registrar la cuenta bancaria del proveedor", "", My.Resources.problema)
                    Return False
                End If
            End If
        End If
        Return ProveedorTieneCartera
    End Function


    ''' <summary>
    ''' For order 57 this closes every MDI child tagged "OC_57", so no window on that order stays
    ''' open while aprobar runs. A failed bank-account check stops both the closing and the
    ''' approval.
    ''' </summary>
    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick

        If (validarProveedorTieneCuentaBanco()) Then
            Dim barChild As Form
            ' This needs the form to have an MdiParent; if it has none, reading MdiChildren throws
            ' a NullReferenceException.
            For Each barChild In Me.MdiParent.MdiChildren
                If (barChild.Tag = "OC_" & BandedGridView1.GetFocusedRowCellValue("idorden")) Then
                    barChild.Close()
                End If
            Next
            aprobar()
        End If


    End Sub

    ''' <summary>
    ''' Each button is shown or hidden by one UsuarioBL.EsAccesible check against CpOrdenCompra. IIf
    ''' gives 0 or 1, which are BarItemVisibility.Always and BarItemVisibility.Never. If any check
    ''' throws, the buttons after it keep their current visibility.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Ejecutar), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Actualizar), 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Eliminar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Auditoria), 0, 1)
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Aprobar), 0, 1)
            btnRecuperar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.AnularFinalizados), 0, 1)
            btnCerrarOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.CerrarOrdenesCompra), 0, 1)
            btnRutaAprobacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.RutasAprobacion), 0, 1)
            btnEditorMaster.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Especificaciones), 0, 1)
            btnRetornaAtendido.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.retornaratendido), 0, 1)
            btnEnvioAprobacionMultiple.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.EnvioAprobacionMultiple), 0, 1)
            btnAtenderOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.BandejaPrimeraMirada), 0, 1)
            btnRetornarPendienteEntrega.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.RetornarPendienteEntrega), 0, 1)
            btnClonar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Clonar), 0, 1)
            ' This uses the same Clonar access as btnClonar; Inicio later sets its Enabled state
            ' from configuration.
            btnClonarComplementaria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.Clonar), 0, 1)
            btnPorcentajeAvance.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.PorcertanjeAvance), 0, 1)
            btnEdicionRapidaOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CpOrdenCompra, eTipoAcceso.EdicionRapidaOC), 0, 1)
            If Mini Then

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The order matters: permissions, unit combo, date range and status colours come first, and
    ''' Actualizar starts the load last. An exception at any step skips everything after it,
    ''' including the load.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            cbUM.DataSource = Unidad_Medida_BL.ListaCB
            ' The default range runs from the first day of the current month to the present
            ' moment.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now
            ' FormatConditions indexes 0 to 9 are tied in sequence to status codes 03, 05, 10, 15,
            ' 25, 26, 29, 31, 32 and 33. id_color is read as a packed ARGB integer. If a code is
            ' missing from TB_Estados, FilaColores(0) throws and the catch skips the rest of
            ' Inicio.
            Dim FilaColores() As DataRow = General.TB_Estados.Select("codigo_estado='03'")
            Me.BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))
            FilaColores = General.TB_Estados.Select("codigo_estado='05'")
            Me.BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))

            Select Case General.CredencialSistema


                Case General.eCredencial.Garteren
                   
                Case Else
                    ' Only Garteren keeps state 05 rows without strikeout.
                    Me.BandedGridView1.FormatConditions(1).Appearance.Font = New Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))
            End Select


            FilaColores = General.TB_Estados.Select("codigo_estado='10'")
            Me.BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))

            FilaColores = General.TB_Estados.Select("codigo_estado='15'")
            Me.BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))

            FilaColores = General.TB_Estados.Select("codigo_estado='25'")
            Me.BandedGridView1.FormatConditions(4).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))

            FilaColores = General.TB_Estados.Select("codigo_estado='26'")
            Me.BandedGridView1.FormatConditions(5).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))

            FilaColores = General.TB_Estados.Select("codigo_estado='29'")
            Me.BandedGridView1.FormatConditions(6).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))
            FilaColores = General.TB_Estados.Select("codigo_estado='31'")
            Me.BandedGridView1.FormatConditions(7).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))
            FilaColores = General.TB_Estados.Select("codigo_estado='32'")
            Me.BandedGridView1.FormatConditions(8).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))
            FilaColores = General.TB_Estados.Select("codigo_estado='33'")
            Me.BandedGridView1.FormatConditions(9).Appearance.BackColor = Color.FromArgb(CInt(FilaColores(0)("id_color")))

            ' The same flag also limits rows to the user's projects in Actualizar_Inicio.
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                Me.colProyecto.Visible = True
            End If
            visor()
            personaliza()
            Actualizar()
            ' Any value other than exactly "1" enables the button. A missing key reads as Nothing,
            ' which VB compares as an empty string, so the button is enabled then too.
            If System.Configuration.ConfigurationManager.AppSettings("idTipo_Costeo_importacion") <> "1" Then
                btnClonarComplementaria.Enabled = True
            Else
                btnClonarComplementaria.Enabled = False
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' With flag_verDetalleOC set to "S", a 600-pixel container gives each panel 300. Otherwise the
    ''' top panel fills the form and the bottom panel is hidden with height 0.
    ''' </summary>
    Public Sub visor()
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetalleOC") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Credentials other than Pelnetor and Garteren leave the column layout unchanged.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.Pelnetor
                Me.colTitulo.Visible = False
                Me.colAreaTrabajo.Visible = False
            Case General.eCredencial.Garteren
                Me.colMesGasto.Visible = True
                colMesGasto.ColVIndex = 5


        End Select
    End Sub


    ''' <summary>
    ''' Actualizar disables the same seven buttons that Actualizar_Fin re-enables, and it shows
    ''' BarEditItem1 until the load finishes.
    ''' </summary>
    Public Sub Actualizar()
        ' Calling RunWorkerAsync on a busy BackgroundWorker throws InvalidOperationException, so a
        ' second request is refused with a message instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        BarEditItem1.Visibility = BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnAprobar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Msje_Error is cleared first so an earlier failure is not shown again. Clauses are joined
    ''' with " and ". With both checkboxes ticked the condition is "a.codigo_estado&lt;&gt;'10' and
    ''' a.codigo_estado&lt;&gt;'05'". An empty condition is passed on as it is.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Dim strCondicion As String
        Try

            If chkFiltarAtendidos.EditValue Then
                strCondicion = "a.codigo_estado<>'10'"
            Else
                strCondicion = ""
            End If

            If chkFiltrarAnulados.EditValue Then
                strCondicion = strCondicion & IIf(strCondicion = "", "", " and ") & "a.codigo_estado<>'05'"
            End If

            If Filtrar_usuario Then
                ' Single quotes in the user id are doubled so it stays one literal: a'b becomes
                ' 'a''b'.
                strCondicion = strCondicion & IIf(strCondicion = "", "", " and ") & " am.usuario = '" & Replace(ConfigurationManager.AppSettings("usuario_id"), "'", "''") & "'"
            End If
            If (ConfigurationManager.AppSettings("flag_proyectoOC") = "S") Then
                ' The user id "Q" skips the project restriction.
                If (ConfigurationManager.AppSettings("usuario_id") <> "Q") Then
                    Dim dtdatos As DataTable
                    dtdatos = New DataTable
                    dtdatos = Proyecto_BL.proyectosPorUSuario(ConfigurationManager.AppSettings("usuario_id"))
                    Dim cadena As String = ""
                    ' Project ids 4 and 9 build "4,9,", which becomes "(4,9)" once the last comma
                    ' is dropped. An empty list becomes "(0)", so the IN clause stays valid and
                    ' matches only project id 0.
                    For Each dr As DataRow In dtdatos.Rows
                        cadena += dr("idproyecto") & ","
                    Next
                    If cadena = "" Then
                        cadena = "(0)"
                    Else
                        cadena = "(" + cadena.Substring(0, cadena.Length - 1) + ")"
                    End If
                    If strCondicion = "" Then
                        strCondicion = strCondicion & "a.idproyecto in " & cadena
                    Else
                        strCondicion = strCondicion & " and a.idproyecto in " & cadena
                    End If
                End If

            End If


            ' TB is replaced on each run. Errors are caught below and not shown here, and
            ' Actualizar_Fin reports them.
            TB = Compra_Orden_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, strCondicion)
            If General.CredencialSistema = General.eCredencial.Garteren Then
                For Each row As DataRow In TB.Rows
                    ' Garteren shows amounts without tax, so 118 less 18 gives 100. A null
                    ' impuesto_dolares counts as 0.
                    row("importe_soles") = row("importe_soles") - row("impuesto_soles")
                    row("importe_dolares") = row("importe_dolares") - IIf(IsDBNull(row("impuesto_dolares")), 0, row("impuesto_dolares"))
                Next
                ' AcceptChanges marks the adjusted amounts as unchanged, so the rows do not carry
                ' them as pending modifications.
                TB.AcceptChanges()
            End If
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' On error the grid keeps its previous DataSource. Only a successful load rebinds TB and
    ''' refits the columns.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnAprobar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            BandedGridView1.BestFitColumns()
        End If
    End Sub

    Public Sub Exportar()
        Dim fileName As String

        ' GetTempFileName creates an empty temp file and returns its path. Appending
        ' "_Ordenes_Compra.xls" gives a separate new name beside it, and ExportToXls writes to
        ' that name.
        fileName = My.Computer.FileSystem.GetTempFileName & "_Ordenes_Compra.xls"
        BandedGridView1.ExportToXls(fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start opens the file with whatever application is associated with .xls.
        Process.Start(fileName)

    End Sub
    Public Sub Nuevo()
        Dim obj
        Select Case General.CredencialSistema
            ' ayuda2 and Pelnetor open the Mini edit form, and every other credential opens the
            ' full one. obj is late bound, so the members set below are resolved at run time.
            Case General.eCredencial.ayuda2
                obj = New Tran_Orden_Compra_Mini_Edit
            Case General.eCredencial.Pelnetor
                obj = New Tran_Orden_Compra_Mini_Edit
            Case Else
                obj = New Tran_Orden_Compra_Edit
        End Select

        ' The new form gets this list as padre, Id_Registro 0 and the same MDI parent before Show
        ' is called.
        obj.padre = Me
        obj.Id_Registro = 0
        obj.MdiParent = Me.MdiParent
        obj.Show()
    End Sub
End Class
