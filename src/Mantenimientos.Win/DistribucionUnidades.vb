' Edits how the units of one purchase order product are split among companies, brands, categories
' and lines, kept as rows of TB_DistTRF and shown in the grid. The caller sets the public
' properties, then Load runs inicio, which loads the lookup lists and the stored split and hands
' off to MostrarPreDist to merge imported rows and rebind the grid. Rows come in from the entry
' fields, from grid edits or from the import dialog, and each path checks the running total
' against CantiOC or 100 percent. guardar runs Procesar, which deletes the stored split and
' inserts every row again. Tag is 0 at start and becomes 1 after a save or an accepted import.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class DistribucionUnidades

    ''' <summary>
    ''' Rows returned by the import dialog. It stays empty until an import is accepted, so the first
    ''' MostrarPreDist call at load adds no rows.
    ''' </summary>
    Dim TB_PreDistTRF As New DataTable
    Dim TB_Repos As New DataTable
    ''' <summary>
    ''' Running sums filled by sumCantyPorc. It adds onto the current values, so a caller must zero
    ''' both fields first, as btnAgregarMarca_Click does.
    ''' </summary>
    Dim cantDecimal As Decimal
    Dim porcDecimal As Decimal
    ''' <summary>
    ''' Company list, bound to cboEmpresas and passed on to the import dialog.
    ''' </summary>
    Dim TBTemp As New DataTable
    Dim TBMarca As DataTable
    Dim TBCategoria As DataTable
    Dim TBLineas As DataTable
    ''' <summary>
    ''' Last value returned by Get_Stock_Fecha. It starts at 0, so rows shown at load carry 0 until
    ''' a row has been added by hand.
    ''' </summary>
    Dim stockFechas As Integer = 0


    ''' <summary>
    ''' Working table bound to the grid and written back by Procesar. inicio fills it with the
    ''' stored rows for IdOrden and codigo_Producto.
    ''' </summary>
    Public Property TB_DistTRF As DataTable
    Public Property IdOrden As Integer
    Public Property IdAlmacen As Integer
    Public Property NroOrden As Integer
    ''' <summary>
    ''' Sum of the cantidad column, recomputed only in MostrarPreDist, so rows added or removed
    ''' later are not reflected until the next call.
    ''' </summary>
    Public Property CantidadProducos As Decimal
    ''' <summary>
    ''' Purchase quantity that the summed cantidad may not exceed. CalcularCantidad and
    ''' CalcularPorcentaje turn a 0 into 1 on the property itself, so later limit checks then use 1.
    ''' </summary>
    Public Property CantiOC As Decimal
    Public Property codigo_Producto As String
    ''' <summary>
    ''' Written to cantatendida on stored and hand-added rows. Imported rows use their own cantidad
    ''' there instead.
    ''' </summary>
    Public Property cantidad_atendida As Decimal
    Public Property TBOD As DataTable
    ''' <summary>
    ''' Combo data sources are set before MostrarPreDist because it resolves imported company and
    ''' brand ids to names through cboEmpresas and cbMarca.
    ''' </summary>
    Public Sub inicio()
        Try
            Me.Tag = 0


            TBMarca = Marca_BL.Listar_Todos("")
            cbMarca.Properties.DataSource = TBMarca



            TB_DistTRF = Compra_Orden_BL.Listar_compras_orden_detalle_dist_unidades(IdOrden, codigo_Producto)


            TBCategoria = FamiliaCategoria_BL.Lista_Todas_CB("")
            cbCategoria.Properties.DataSource = TBCategoria


            TBTemp = Empresa_BL.Lista_CB("")
            cboEmpresas.Properties.DataSource = TBTemp
            ' Default company comes from the idempresa application setting.
            cboEmpresas.EditValue = System.Configuration.ConfigurationManager.AppSettings("idempresa")

            MostrarPreDist()

            cboProducto.Codigo = codigo_Producto
            rbPorcentaje.Enabled = True
            txtPorcentaje.Enabled = False


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub sumCantyPorc()
        For Each _Producto As DataRow In TB_DistTRF.Rows
            cantDecimal = cantDecimal + _Producto("cantidad")
            porcDecimal = porcDecimal + _Producto("porcentaje")
        Next

    End Sub


    Private Sub MostrarPreDist()

        Dim IdCategoria As String

        ' Runs on load and again after each import, so stored rows and earlier rows are stamped
        ' with the current cantidad_atendida and stockFechas each time.
        For Each _Producto As DataRow In TB_DistTRF.Rows
            _Producto("cantatendida") = cantidad_atendida
            _Producto("stockfecha") = stockFechas
        Next
        If (TB_PreDistTRF.Rows.Count > 0) Then
            ' Imported rows are appended to the rows already in the table. They do not replace
            ' them.
            For Each _ProductoAux As DataRow In TB_PreDistTRF.Rows
                Dim _Producto As DataRow
                _Producto = TB_DistTRF.NewRow


                _Producto("idorden") = IdOrden
                _Producto("codigo_producto") = codigo_Producto
                ' Secuencia is one above the highest secuencia at the moment of adding.
                Dim maxSec As Object = TB_DistTRF.Compute("MAX(secuencia)", "")
                _Producto("secuencia") = If(IsDBNull(maxSec), 0, CInt(maxSec)) + 1
                _Producto("idempresa") = _ProductoAux("idempresa")
                ' Setting EditValue and reading Text turns the imported id into its display name.
                ' As a side effect, both combos are left showing the last imported row's company
                ' and brand.
                cboEmpresas.EditValue = _Producto("idempresa")
                _Producto("empresa") = cboEmpresas.Text
                _Producto("codigo_marca") = _ProductoAux("codigo_marca")
                cbMarca.EditValue = _Producto("codigo_marca")
                _Producto("marca") = cbMarca.Text
                _Producto("cantidad") = _ProductoAux("cantidad")
                _Producto("porcentaje") = _ProductoAux("porcentaje")
                _Producto("responsable") = _ProductoAux("responsable")
                _Producto("cantatendida") = _ProductoAux("cantidad")
                _Producto("stockfecha") = stockFechas
                _Producto("categoria") = _ProductoAux("categoria")
                _Producto("linea") = _ProductoAux("linea")
                Dim tb As DataTable
                ' Quotes are doubled to keep the name inside the filter literal. If several
                ' categories match, the last one wins. If none match, idcategoria stays unset and
                ' no line is looked up.
                IdCategoria = ""
                tb = FamiliaCategoria_BL.Lista_Todas_CB("CATEGORIA= UPPER('" & _ProductoAux("categoria").ToString.Replace("'", "''") & "')")
                For Each _dr As DataRow In tb.Rows
                    _Producto("idcategoria") = _dr("idcategoria")
                    IdCategoria = _dr("idcategoria")

                Next
                Dim tblin As DataTable
                If IdCategoria <> "" Then
                    ' IdCategoria goes into the filter unquoted, as a numeric value.
                    tblin = FamiliaLinea_BL.Lista_Todas_Lineas("and LINEA= UPPER('" & _ProductoAux("linea").ToString.Replace("'", "''") & "') and IDCATEGORIA=" & IdCategoria, False)
                    For Each _dr2 As DataRow In tblin.Rows
                        _Producto("idlinea") = _dr2("idlinea")
                    Next
                End If
                TB_DistTRF.Rows.Add(_Producto)
            Next
        End If


        ' The summed total is passed to the import screen as CantProductos.
        CantidadProducos = 0
        ' For example, rows of 40 and 60 give CantidadProducos 100.
        For Each _Producto As DataRow In TB_DistTRF.Rows
            CantidadProducos = CantidadProducos + _Producto("cantidad")
        Next

        gcPrincipal.DataSource = TB_DistTRF
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' If Procesar throws, the alert is shown and the form stays open with Tag unchanged.
    ''' </summary>
    Public Sub guardar()
        Try
            Procesar()
            Me.Tag = 1
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    Public Sub Procesar()

        Dim Distribucion_Unidades As New Compras_Orden_Detalle_Dist_Unidades_BE
        Dim sRPT As Boolean
        For Each _Producto As DataRow In TB_DistTRF.Rows
            _Producto("cantidad") = _Producto("cantidad")
            Dim chkCategoria As Integer = CInt(_Producto("IDCATEGORIA"))
            Dim chkLinea As Integer = CInt(_Producto("idlinea"))
        Next
        ' The stored rows for this order and product are removed first, so the inserts below
        ' replace the whole split.
        sRPT = Compra_Orden_BL.Eliminar_Compras_Orden_Detalle_Dist_Unidades(IdOrden, codigo_Producto)
        ' Sequences are renumbered 1..n in table order, which closes gaps left by deletions. For
        ' example, rows numbered 1, 3 and 4 are saved as 1, 2 and 3.
        Dim Sec As Int32 = 1

        Dim NISEG As Boolean
        ' One entity instance is reused for every row, and each field is overwritten before its
        ' insert.
        For Each _Producto As DataRow In TB_DistTRF.Rows
            Distribucion_Unidades.idorden = IdOrden
            Distribucion_Unidades.codigo_producto = CStr(_Producto("codigo_producto"))
            Distribucion_Unidades.secuencia = Sec
            Distribucion_Unidades.idempresa = CInt(_Producto("idempresa"))
            Distribucion_Unidades.codigo_marca = CInt(_Producto("codigo_marca"))
            Distribucion_Unidades.cantidad = CDec(_Producto("cantidad"))
            Distribucion_Unidades.porcentaje = CDec(_Producto("porcentaje"))
            Distribucion_Unidades.responsable = CStr(_Producto("responsable"))
            ' CInt needs IDCATEGORIA and idlinea on every row. An imported row whose category or
            ' line name found no match would make the first loop throw before anything is deleted,
            ' and guardar would report the error.
            Distribucion_Unidades.IDCATEGORIA = CInt(_Producto("IDCATEGORIA"))
            Distribucion_Unidades.idlinea = CInt(_Producto("idlinea"))
            Sec = Sec + 1
            NISEG = Compra_Orden_BL.Nuevo_Compras_Orden_Detalle_Dist_Unidades(Distribucion_Unidades)
        Next

    End Sub
    Private Sub plantilla_editar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        ' The dialog receives the order, the lookup tables and the current total so it can work
        ' out what remains to distribute.
        Dim importar_dist As New ImportarDistribucionUnidades
        importar_dist.idOrden = IdOrden
        importar_dist.NroOrden = NroOrden
        importar_dist.TB_OC = TBOD
        importar_dist.TBEmpresa = TBTemp
        importar_dist.TBMarca = TBMarca
        importar_dist.ProdImportar = codigo_Producto
        importar_dist.CantProd = CantiOC
        importar_dist.CantProductos = CantidadProducos
        importar_dist.ShowDialog()

        ' Tag is compared with the string "1". Only an accepted import replaces TB_PreDistTRF and
        ' merges it.
        If importar_dist.Tag = "1" Then
            TB_PreDistTRF = Nothing
            TB_PreDistTRF = importar_dist.Tabla

            Me.Tag = 1
            MostrarPreDist()

        End If
        importar_dist.Dispose()

    End Sub
    ''' <summary>
    ''' Derives the quantity from the percentage. For example, 25 percent of CantiOC 200 gives
    ''' 50.00. Both fields are then reformatted to two decimals.
    ''' </summary>
    Private Sub CalcularCantidad()
        If CantiOC = 0 Then
            CantiOC = 1
        End If
        If Len(txtPorcentaje.EditValue) = 0 Then
            txtPorcentaje.EditValue = "0"
        End If
        txtCantidad.EditValue = FormatNumber(txtPorcentaje.EditValue * CantiOC / 100, 2).ToString
        txtPorcentaje.EditValue = FormatNumber(txtPorcentaje.EditValue, 2).ToString
    End Sub
    ''' <summary>
    ''' Derives the percentage from the quantity. For example, 30 of CantiOC 120 gives 25.00.
    ''' </summary>
    Private Sub CalcularPorcentaje()
        If CantiOC = 0 Then
            CantiOC = 1
        End If
        If Len(txtCantidad.EditValue) = 0 Then
            txtCantidad.EditValue = "0"
        End If

        txtPorcentaje.EditValue = FormatNumber(txtCantidad.EditValue / CantiOC * 100, 2).ToString
        txtCantidad.EditValue = FormatNumber(txtCantidad.EditValue, 2).ToString

    End Sub

    Private Sub btnAgregarMarca_Click(sender As Object, e As EventArgs) Handles btnAgregarMarca.Click
        Dim _Producto As DataRow
        Dim secuencia As Integer

        ' Stock is fetched for whatever company is selected. It is fetched again after all checks
        ' pass, just before the row is built.
        stockFechas = Compra_Orden_BL.Get_Stock_Fecha(codigo_Producto, IdAlmacen, cboEmpresas.EditValue)

        If Val(cboEmpresas.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Seleccione Empresa.", "", My.Resources.warning)
            cboEmpresas.Focus()
            Exit Sub
        End If

        If Val(cbMarca.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Seleccione Marca.", "", My.Resources.warning)
            cbMarca.Focus()
            Exit Sub
        End If

        ' Whichever mode is checked fills the other field first, so the limit check below can
        ' always use txtCantidad.
        If rbCantidad.Checked = True Then
            CalcularPorcentaje()
            If Val(txtCantidad.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Cantidad.", "", My.Resources.warning)
                txtCantidad.Focus()
                Exit Sub
            End If
        End If
        If rbPorcentaje.Checked = True Then
            CalcularCantidad()
            If Val(txtPorcentaje.EditValue) = 0 Then
                AlertControl1.Show(Me, "Denegado", "Ingrese POrcentaje.", "", My.Resources.warning)
                txtPorcentaje.Focus()
                Exit Sub
            End If
        End If
        If Val(cboEmpresas.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Seleccione Empresa.", "", My.Resources.warning)
            cboEmpresas.Focus()
            Exit Sub
        End If

        If Val(cbCategoria.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Seleccione Categoria.", "", My.Resources.warning)
            cbCategoria.Focus()
            Exit Sub
        End If
        If Val(cboLinea.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Seleccione Linea.", "", My.Resources.warning)
            cboLinea.Focus()
            Exit Sub
        End If

        ' The running sums must be zeroed before sumCantyPorc, which adds onto them.
        cantDecimal = 0
        porcDecimal = 0
        sumCantyPorc()

        ' For example, with CantiOC 100 and existing rows totalling 70, entering 40 gives 110 and
        ' is refused. The message and focus follow the selected mode.
        If CDec(txtCantidad.EditValue) + cantDecimal > CantiOC Then
            If rbCantidad.Checked = True Then
                AlertControl1.Show(Me, "Denegado", "Ingrese una cantidad menor, para que la cantidad total no exceda a la cantidad de Compra.", "", My.Resources.warning)
                txtCantidad.Focus()
                Exit Sub
            Else
                AlertControl1.Show(Me, "Denegado", "Ingrese un porcentaje menor, para que la cantidad total no exceda a la cantidad de Compra.", "", My.Resources.warning)
                txtPorcentaje.Focus()
                Exit Sub
            End If
        End If

        If txtResponsable.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Ingrese Responsable.", "", My.Resources.warning)
            txtResponsable.Focus()
            Exit Sub
        End If

        _Producto = TB_DistTRF.NewRow
        ' The new sequence is one above the current maximum. An empty table gives 1.
        Dim maxSec As Object = TB_DistTRF.Compute("MAX(secuencia)", "")
        secuencia = If(IsDBNull(maxSec), 0, CInt(maxSec))

        stockFechas = Compra_Orden_BL.Get_Stock_Fecha(codigo_Producto, IdAlmacen, cboEmpresas.EditValue)

        _Producto("idorden") = IdOrden
        _Producto("codigo_producto") = codigo_Producto
        _Producto("secuencia") = secuencia + 1
        _Producto("idempresa") = cboEmpresas.EditValue
        _Producto("empresa") = cboEmpresas.Text
        _Producto("codigo_marca") = cbMarca.EditValue
        _Producto("marca") = cbMarca.Text
        _Producto("cantidad") = txtCantidad.EditValue
        _Producto("porcentaje") = txtPorcentaje.EditValue
        _Producto("responsable") = txtResponsable.EditValue
        _Producto("cantatendida") = cantidad_atendida
        _Producto("stockfecha") = stockFechas

        _Producto("IDCATEGORIA") = cbCategoria.EditValue
        _Producto("CATEGORIA") = cbCategoria.Text
        _Producto("idlinea") = cboLinea.EditValue
        _Producto("linea") = cboLinea.Text

        TB_DistTRF.Rows.Add(_Producto)

        gcPrincipal.DataSource = TB_DistTRF
        gvPrincipal.RefreshData()
        gvPrincipal.BestFitColumns()
        ' Clears the entry fields so the next row starts from zero.
        txtCantidad.EditValue = "0"
        txtPorcentaje.EditValue = "0"
    End Sub

    Private Sub btnEliminarMarca_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarMarca.Click
        ' A blank codigo_producto on the focused row means no row is selected.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim row As DataRow = TB_DistTRF.Select("secuencia = " & gvPrincipal.GetFocusedRowCellValue("secuencia")).FirstOrDefault
            row.Delete()
            ' Accepting the changes drops the deleted row from the table. Without this, Procesar's
            ' loops would reach a deleted row and reading its fields would throw.
            TB_DistTRF.AcceptChanges()

            gcPrincipal.DataSource = TB_DistTRF
            gvPrincipal.RefreshData()
            gvPrincipal.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' The two radio handlers set each other. Only the field of the chosen mode stays editable, and
    ''' the other is cleared for its Calcular method to fill.
    ''' </summary>
    Private Sub rbCantidad_CheckedChanged(sender As Object, e As EventArgs) Handles rbCantidad.CheckedChanged
        If rbCantidad.Checked = True Then
            txtPorcentaje.Enabled = False
            txtPorcentaje.EditValue = ""
            rbPorcentaje.Checked = False
        Else
            rbPorcentaje.Checked = True
            txtPorcentaje.Enabled = True
        End If
    End Sub

    Private Sub rbPorcentaje_CheckedChanged(sender As Object, e As EventArgs) Handles rbPorcentaje.CheckedChanged
        If rbPorcentaje.Checked = True Then
            txtCantidad.Enabled = False
            txtCantidad.EditValue = ""
            rbCantidad.Checked = False
        Else
            txtCantidad.Enabled = True
            rbCantidad.Checked = True
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' A temporary file name with a suffix added is written and then opened with the program
        ' registered for .xls.
        Dim strExcel As String = My.Computer.FileSystem.GetTempFileName() & "_Distribucion_Unidades.xls"
        gvPrincipal.ExportToXls(strExcel)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(strExcel)
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        ' The line list is reloaded for the chosen category, so cboLinea only offers lines of that
        ' category.
        TBLineas = FamiliaLinea_BL.Lista_Todas_Lineas("and IDCATEGORIA=" & cbCategoria.EditValue, False)
        cboLinea.Properties.DataSource = TBLineas
    End Sub

    Private Sub gvPrincipal_InvalidRowException(sender As Object, e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvPrincipal.InvalidRowException
        ' NoAction suppresses the grid's default error dialog after an invalid edit.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub
    ''' <summary>
    ''' Value of the focused row before the edit, subtracted from the totals so the new value can
    ''' take its place.
    ''' </summary>
    Dim nCant2 As Double
    Dim nProc2 As Double
    Dim nCant3 As Double
    Dim nProc3 As Double

    ''' <summary>
    ''' Recomputes both totals over every grid row, swaps the old value of the edited cell for the
    ''' new one and checks the limit. A valid edit also rewrites the paired column.
    ''' </summary>
    Private Sub gvPrincipal_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles gvPrincipal.ValidatingEditor
        nCant2 = gvPrincipal.GetRowCellValue(gvPrincipal.FocusedRowHandle, gvPrincipal.Columns("cantidad"))
        nProc2 = gvPrincipal.GetRowCellValue(gvPrincipal.FocusedRowHandle, gvPrincipal.Columns("porcentaje"))
        Dim totalCant As Decimal
        Dim totalProc As Decimal
        Dim nCant3 As Double
        Dim nProc3 As Double
        ' These totals include the edited row's old value, which the swap below takes out.
        For i As Integer = 0 To gvPrincipal.DataRowCount - 1
            totalCant = totalCant + CDbl((gvPrincipal.GetRowCellValue(i, "cantidad")).ToString)
            totalProc = totalProc + CDbl((gvPrincipal.GetRowCellValue(i, "porcentaje")).ToString)
        Next
        If gvPrincipal.FocusedColumn.FieldName = "cantidad" Then
            If IsNumeric(e.Value) Then
                nCant3 = Convert.ToDouble(e.Value)
                If nCant3 <= 0 Then
                    e.Valid = False
                    e.ErrorText = "Ingrese una cantidad positiva o Mayor a 0"
                    ' An invalid value disables save, import and export until a later valid edit
                    ' turns them back on.
                    btnGuardar.Enabled = False
                    btnImportar.Enabled = False
                    btnExportar.Enabled = False
                    Exit Sub
                Else
                    ' For example, with CantiOC 100 and rows of 30 and 50, changing 30 to 45 gives
                    ' 80 - 30 + 45 = 95, which is accepted, and porcentaje becomes 45.00.
                    totalCant = totalCant - nCant2 + nCant3
                    If totalCant > CantiOC Then
                        btnGuardar.Enabled = False
                        btnImportar.Enabled = False
                        btnExportar.Enabled = False
                        e.Valid = False
                        e.ErrorText = "Ingrese una cantidad menor, para que no exceda la cantidad de Compra"
                        Exit Sub
                    Else
                        gvPrincipal.SetRowCellValue(gvPrincipal.FocusedRowHandle, "cantidad", nCant3)

                        gvPrincipal.SetRowCellValue(gvPrincipal.FocusedRowHandle, "porcentaje", FormatNumber(nCant3 / CantiOC * 100, 2).ToString)
                        btnGuardar.Enabled = True

                        btnImportar.Enabled = True
                        btnExportar.Enabled = True

                    End If
                End If
            Else
                e.Valid = False
                e.ErrorText = "Ingrese solamente valores numéricos"
                btnGuardar.Enabled = False
                btnImportar.Enabled = False
                btnExportar.Enabled = False

            End If
        End If
        If gvPrincipal.FocusedColumn.FieldName = "porcentaje" Then
            If IsNumeric(e.Value) Then
                nProc3 = Convert.ToDouble(e.Value)
                If nProc3 <= 0 Then
                    e.Valid = False
                    e.ErrorText = "Ingrese un porcentaje positivo o Mayor a 0"
                    btnGuardar.Enabled = False
                    btnImportar.Enabled = False
                    btnExportar.Enabled = False
                    Exit Sub
                Else
                    totalProc = totalProc - nProc2 + nProc3
                    ' The percentage limit allows a margin of 0.01 above 100.
                    If totalProc > 100.01 Then
                        btnGuardar.Enabled = False

                        btnImportar.Enabled = False
                        btnExportar.Enabled = False

                        e.Valid = False
                        e.ErrorText = "Ingrese un porcentaje menor, para que no exceda  el 100 %"
                        Exit Sub
                    Else
                        ' For example, 25 percent with CantiOC 200 sets cantidad to 50.00.
                        gvPrincipal.SetRowCellValue(gvPrincipal.FocusedRowHandle, "cantidad", FormatNumber(CantiOC * (nProc3 / 100), 2).ToString)
                        gvPrincipal.SetRowCellValue(gvPrincipal.FocusedRowHandle, "porcentaje", nProc3)

                        btnGuardar.Enabled = True

                        btnImportar.Enabled = True
                        btnExportar.Enabled = True

                    End If
                End If
            Else
                e.Valid = False
                e.ErrorText = "Ingrese solamente valores numéricos"

                btnGuardar.Enabled = False
                btnImportar.Enabled = False
                btnExportar.Enabled = False

            End If
        End If
    End Sub
End Class
