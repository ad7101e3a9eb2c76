' Implements the product selection behind this form. Actualizar and Nuevo copy the search criteria
' into form fields, show a progress item and start BackgroundWorker1. Actualizar_Inicio reads
' those fields to fill TB, and Actualizar_Fin binds TB and merges any rows loaded into TBExcel.
' Grabar validates the checked rows, the currency, the cost-center split and the accounting
' accounts, then copies the results into form fields, sets Tag to "1" and closes. agregarCentro
' builds the percentage distribution held in TBCentroCosto.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports System.Speech.Synthesis
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.IO
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraCharts

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Administrativo
Imports TelviZo.BusinessEntities.Logistica
Imports Notificaciones

Partial Public Class Tran_Productos_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region " VARIABLES A NIVEL DEL FORM PARA GUARDAR "

#End Region

#Region " CONTROLES "

#End Region

#Region "PROPIEDADES DEL FORM PARA"


#End Region

#Region " METODOS "

    ''' <summary>
    ''' The busy check comes first because calling RunWorkerAsync on a busy BackgroundWorker throws.
    ''' An empty combo turns into an empty code, so the query receives "" rather than Nothing.
    ''' </summary>
    Sub Actualizar()
        If Me.BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        If Me.cbCategoria.EditValue = Nothing Then
            Me.Codigo_Categoria = ""
        Else
            Me.Codigo_Categoria = Me.cbCategoria.EditValue
        End If

        If Me.cbLinea.EditValue = Nothing Then
            Me.Codigo_Linea = ""
        Else
            Me.Codigo_Linea = Me.cbLinea.EditValue
        End If

        ' TipoBusqueda is set only when filter text exists. With an empty filter it keeps its
        ' previous value. Index 0 searches code or name, 1 name, 2 barcode and 3 exact code.
        If Me.txtFlitro.EditValue = Nothing Then
            Me.Filtro = ""
        Else
            Me.Filtro = Me.txtFlitro.EditValue
            If Me.rgFiltro.SelectedIndex = 0 Then
                Me.TipoBusqueda = eTipoBusqueda.LikeCodigoNombre
            ElseIf Me.rgFiltro.SelectedIndex = 1 Then
                Me.TipoBusqueda = eTipoBusqueda.LikeNombre
            ElseIf Me.rgFiltro.SelectedIndex = 2 Then
                Me.TipoBusqueda = eTipoBusqueda.LikeCodigoBarra
            ElseIf Me.rgFiltro.SelectedIndex = 3 Then
                Me.TipoBusqueda = eTipoBusqueda.igualcodigo
            End If
        End If

        'filtro para personalizar
        If ckAcuerdos.EditValue Then
            ' When the box is checked, only rows with flag_acuerdo 'S' are shown. Otherwise 'S'
            ' and 'N' rows are shown, so rows with any other value or a null flag stay hidden
            ' either way.
            Me.gvProductos.Columns("flag_acuerdo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "flag_acuerdo='S'")
        Else
            Me.gvProductos.Columns("flag_acuerdo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "flag_acuerdo  in ('S','N')")
        End If

        ' The progress item stays visible and search stays disabled until Actualizar_Fin reverses
        ' both.
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.btnBuscar.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Msje_Error is cleared first so that an error from an earlier run is not shown again.
    ''' Exceptions are stored rather than rethrown, and Actualizar_Fin reports them.
    ''' </summary>
    Sub Actualizar_Inicio()
        Msje_Error = ""

        Try
            ' Always adds active state '01' and a non-parent condition. For example, an empty
            ' filtro_general becomes just that condition, while "x=1" becomes "x=1 and
            ' a.codigo_estado='01' and ...".
            If Me.filtro_general = "" Then filtro_general = " a.codigo_estado='01' and isnull(a.flag_padre,'N')='N' " Else filtro_general = filtro_general & " and a.codigo_estado='01' and isnull(a.flag_padre,'N')='N' "
            ' Val turns the warehouse code into a number, so an empty or non-numeric code is sent
            ' as 0.
            Me.TB = Producto_BL.Listar_Todos2(Me.Filtro, Me.TipoBusqueda, Me.Codigo_Categoria, Me.Codigo_Linea, Me.filtro_general, Me.IdProveedor, Val(cboAlmacen.Codigo), "N")
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Both UI steps are undone before the error check so that the form is usable again even when
    ''' loading failed.
    ''' </summary>
    Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnBuscar.Enabled = True

        ' On error the grid keeps its previous data, and the exception text appears as the alert
        ' detail.
        If Me.Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        Else
            Me.gcProductos.DataSource = Me.TB
            'excel
            If Not IsNothing(Me.TBExcel) Then
                If TBExcel.Rows.Count > 0 Then
                    Dim drr As DataRow(), dr As DataRow
                    For Each fila As DataRow In Me.TB.Rows
                        drr = TBExcel.Select("codigo_producto='" & fila.Item("codigo_producto") & "'")

                        For posicion As Integer = 0 To drr.Length - 1
                            dr = drr(posicion)

                            fila.Item("cantidad") = dr.Item("cantidad")
                            fila.Item("importe") = dr.Item("precio_unitario")
                            fila.Item("porc_descuento") = dr.Item("porc_descuento")
                            fila.Item("ok") = True
                        Next
                    Next
                    ' AcceptChanges makes the merged values the row baseline. filtro_general is
                    ' reset and TBExcel is emptied so that the merge happens only once.
                    Me.TB.AcceptChanges()
                    Me.filtro_general = ""
                    Me.TBExcel.Clear()
                End If

            End If

            Me.gvProductos.BestFitColumns()

        End If

    End Sub

    ''' <summary>
    ''' Each check shows an alert and exits, which leaves the form open. Only a run that passes
    ''' every check reaches Close.
    ''' </summary>
    Sub Grabar()

        Try
            ' Moving focus off the grid and calling UpdateCurrentRow commits an edit still in
            ' progress into TB, so the Select below sees the typed quantity.
            Me.txtFlitro.Focus()
            Me.gvProductos.UpdateCurrentRow()
            Me.txtFlitro.Focus()

            ' A partida is required only while its combo is visible.
            If Me.cboPartida.Visible And Me.cboPartida.Codigo = Nothing Then
                AlertControl1.Show(Me, "Proceso denegado", "No ha elegido ninguna partida", "", My.Resources.problema)
                Me.cboPartida.Focus()
                Exit Sub
            ElseIf Me.gvProductos.RowCount = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "No ha elegido ningun producto", "", My.Resources.problema)
                Exit Sub
            End If

            ' Picks checked rows whose quantity is non-zero, so negative quantities pass this
            ' filter. The True is concatenated as the text "True".
            Me._Filas = Me.TB.Select("ok='" & True & "' and cantidad<>0")


            If Me._Filas.Length = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debes elegido al menos un producto", "", My.Resources.problema)
                Exit Sub
            End If

            If Me.cboAlmacen.Codigo = "" Then
                AlertControl1.Show(Me, "Proceso denegado", "Debes seleccionar un almacén", "", My.Resources.problema)
                Exit Sub
            End If

            ' Every credential except this one needs a valid delivery date. This one uses the
            ' current time instead.
            If General.CredencialSistema <> General.eCredencial.Credencial_PELLATRA_VersionWEB Then
                If IsDate(Me.deFechaEntrega.EditValue) = False Then
                    AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una fecha de entrega", "", My.Resources.problema)
                    Exit Sub
                End If
            Else
                Fecha_entrega = Now
            End If

            If Me.cboPartida.Visible Then
                Me._Partida = Me.cboPartida.Codigo
                Me._nombrePartida = Me.cboPartida.Descripcion
            Else
                Me._Partida = ""
                Me._nombrePartida = ""
            End If

            Dim moneda As String
            ' Rows with no currency are skipped. Any other currency that differs from
            ' Codigo_moneda stops the save and names the product.
            For Each fila As DataRow In Me._Filas
                moneda = IIf(IsDBNull(fila.Item("codigo_moneda")), "", fila.Item("codigo_moneda"))
                If moneda <> "" Then
                    If moneda <> Codigo_moneda Then
                        AlertControl1.Show(Me, "Denegado", "El codigo " & fila.Item("codigo_producto") & " tiene una moneda diferente al de la OC.", "", My.Resources.problema)
                        Exit Sub
                    End If
                End If

            Next

            Select Case General.CredencialSistema

                Case General.eCredencial.Credencial_DORROLIA
                    If Me.cboPlanCuentas.Codigo = "" Then
                        AlertControl1.Show(Me, "Denegado", "Debe ingresar una cuenta contable.", "", My.Resources.problema)
                        Me.cboPlanCuentas.Focus()
                        Exit Sub
                    End If

                    'validar distribucion de centro de costo
                    Dim suma_porcentaje As Decimal = 0
                    ' Only rows whose peso is not above zero add their porcentaje. The total must
                    ' then be 0 (no distribution) or exactly 100. For example, 60+40 passes, but
                    ' 60 alone is rejected.
                    For Each rfila As DataRow In Me.TBCentroCosto.Rows
                        If Not rfila.Item("peso") > 0 Then
                            suma_porcentaje += IIf(IsDBNull(rfila.Item("porcentaje")), 0, rfila.Item("porcentaje"))
                        End If
                    Next

                    If suma_porcentaje <> 0 Then
                        If suma_porcentaje <> 100 Then
                            AlertControl1.Show(Me, "Denegado", "El porcentaje debe ser 100%", "", My.Resources.warning)
                            Exit Sub
                        End If
                    End If

                    'validar si la cuenta contable necesita CC
                    'traer id del plan contable del año en curso
                    Me.idplancontable = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()

                    ' An id of 0 means no chart of accounts was found for the company and year.
                    If Me.idplancontable = 0 Then
                        AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", "", My.Resources.problema)
                        Exit Sub
                    End If

                    Me.BECuenta = Plan_Contable_BL.Obtener(cboPlanCuentas.Codigo, Me.idplancontable)

                    ' An account flagged CC_Obligatorio "S" needs at least one row in the
                    ' cost-center grid.
                    If Me.BECuenta.CC_Obligatorio = "S" Then
                        If Me.GridView2.RowCount = 0 Then
                            AlertControl1.Show(Me, "Denegado", "La cuenta seleccionada requiere distribución por centro de costo.", "", My.Resources.problema)
                            Exit Sub
                        End If

                    End If

                ' The percentage rule is the same as above, but a null peso or porcentaje is
                ' treated as 0.
                Case Else
                    'validar distribucion de centro de costo
                    Dim suma_porcentaje As Decimal = 0
                    Dim peso As Decimal
                    For Each rfila As DataRow In Me.TBCentroCosto.Rows
                        peso = IIf(IsDBNull(rfila.Item("peso")), 0.00, rfila.Item("peso"))
                        If peso <= 0 Then
                            suma_porcentaje += IIf(IsDBNull(rfila.Item("porcentaje")), 0.00, rfila.Item("porcentaje"))
                        End If
                    Next

                    If suma_porcentaje <> 0 Then
                        If suma_porcentaje <> 100 Then
                            AlertControl1.Show(Me, "Denegado", "El porcentaje debe ser 100%", "", My.Resources.warning)
                            Exit Sub
                        End If
                    End If

                    'si se requiere que las OC se generen para cuentas contables
                    If System.Configuration.ConfigurationManager.AppSettings("flag_cuentacontableoc") = "S" Then

                        ' A value of 0 means no purchase type was chosen.
                        If Me.cbTipoCompra.EditValue = 0 Then
                            AlertControl1.Show(Me, "Denegado", "Debe indicar el tipo de compra.", "", My.Resources.problema)
                            Me.cbTipoCompra.Focus()
                            Exit Sub
                        End If

                        'traer cuenta contable
                        'validar si la cuenta contable necesita CC
                        'traer id del plan contable del año en curso
                        Me.idplancontable = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()

                        If Me.idplancontable = 0 Then
                            AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", "", My.Resources.problema)
                            Exit Sub
                        End If

                        ' Every checked row is examined, including rows with zero quantity. The
                        ' purchase type chooses the account column: for sale uses cuenta_activo,
                        ' consumption or service uses cuenta_gasto, and inputs or materials use
                        ' cuenta_costo. The first row without an account, or whose account needs
                        ' cost centers while the grid is empty, stops the save. BECuenta ends up
                        ' holding the last row's account.
                        Dim cta_cont As String = ""
                        Dim drr As DataRow() = Me.TB.Select("ok='" & True & "'")
                        For pos As Integer = 0 To drr.Length - 1
                            Dim fila As DataRow = drr(pos)
                            Select Case Me.cbTipoCompra.EditValue
                                Case eTipoCompra.ProductoParaVenta
                                    cta_cont = IIf(IsDBNull(fila.Item("cuenta_activo")), "", fila.Item("cuenta_activo"))
                                Case eTipoCompra.ConsumoServicio
                                    cta_cont = IIf(IsDBNull(fila.Item("cuenta_gasto")), "", fila.Item("cuenta_gasto"))
                                Case eTipoCompra.CompraDeInsumoMaterial
                                    cta_cont = IIf(IsDBNull(fila.Item("cuenta_costo")), "", fila.Item("cuenta_costo"))
                            End Select

                            If cta_cont = "" Then
                                AlertControl1.Show(Me, "Denegado", "No se encontro la cuenta contable para el tipo de compra, favor de coordinar con el área Contable.", "", My.Resources.problema)
                                Exit Sub
                            End If

                            Me.BECuenta = Plan_Contable_BL.Obtener(cta_cont, Me.idplancontable)

                            If Me.BECuenta.CC_Obligatorio = "S" Then
                                If Me.GridView2.RowCount = 0 Then
                                    AlertControl1.Show(Me, "Denegado", "La cuenta seleccionada requiere distribución por centro de costo.", "", My.Resources.problema)
                                    Exit Sub
                                End If

                            End If

                        Next
                    End If


            End Select

            ' Tag "1" marks a completed selection. The values below remain in fields after Close.
            Me.gvProductos.UpdateCurrentRow()
            Me.Tag = "1"

            Me.Centro_costo = ""
            Me.Codigo_almacen = cboAlmacen.Codigo
            If IsDate(Me.deFechaEntrega.EditValue) Then Me.Fecha_entrega = Me.deFechaEntrega.EditValue
            Me.Filtro_busqueda = Me.txtFlitro.EditValue
            ' The "1=1" filter returns every cost-center row as an array.
            Me.FilasCC = Me.TBCentroCosto.Select("1=1")
            Me.Cuenta_contable = Me.cboPlanCuentas.Codigo
            Me.CentroCosto = Me.TBCentroCosto
            Me.Tipo_compra = Me.cbTipoCompra.EditValue

            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    Sub Exportar()
        ' GetTempFileName creates an empty temporary file. Appending the suffix produces a
        ' different path, and the grid is written to that path.
        Dim path As String = My.Computer.FileSystem.GetTempFileName() + "_Productos.xls"
        Me.gvProductos.ExportToXls(path)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the file with whatever program the system associates with .xls.
        System.Diagnostics.Process.Start(path)
    End Sub

    Sub Auditoria()
        Dim frm As Ver_Auditoria
        ' Requires a focused row with a product code. The audit dialog receives that row's
        ' idauditoria, and the list is reloaded after the dialog closes.
        If Me.gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            frm = New Ver_Auditoria
            frm.Id_Registro = Me.gvProductos.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Me.Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Like Actualizar, this refuses to run while a search is in progress.
    ''' </summary>
    Sub Nuevo()
        Try

            If Me.BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            Dim frm As New Man_Producto_Edit
            frm.ShowDialog()

            ' Category and line are cleared, and the new record's Id_Registro is searched as an
            ' exact code, so the list shows the product just created. The filter controls are not
            ' read here.
            Me.Codigo_Categoria = ""
            Me.Codigo_Linea = ""
            Me.Filtro = frm.Id_Registro
            Me.TipoBusqueda = eTipoBusqueda.igualcodigo
            Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnBuscar.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

    Private Sub cboAlmacen_Actualizado(ByVal Valor As String) Handles cboAlmacen.Actualizado
        If cboAlmacen.Codigo <> "" Then
            ' Fills the delivery address from the "Dirección" column of the first row of the
            ' warehouse lookup table.
            Me.txtEntrega.EditValue = cboAlmacen.Tabla.Rows(0).Item("Dirección")
        End If
    End Sub

    Private Sub cboCentroCosto_Actualizado(ByVal Valor As String) Handles cboCentroCosto.Actualizado
        If cboCentroCosto.Codigo <> "" Then

        End If
    End Sub

    Private Sub btnAgregaCC_Click(sender As Object, e As EventArgs) Handles btnAgregaCC.Click
        agregarCentro()
    End Sub

    Sub agregarCentro()

        ' Val treats empty or non-numeric input as 0, and 0 is rejected.
        If Val(Me.txtPorcentajeCC.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un porcentaje.", "", My.Resources.problema)
            Me.txtPorcentajeCC.Focus()
            Exit Sub
        End If

        Dim porc As Decimal
        ' The duplicate check compares each existing centro_costo with the first row of the
        ' combo's table. The loop also sums the existing percentages, and a duplicate exits before
        ' the sum is used.
        For Each fila As DataRow In Me.TBCentroCosto.Rows
            If fila.Item("centro_costo") = Me.cboCentroCosto.Tabla.Rows(0).Item("centro_costo") Then
                AlertControl1.Show(Me, "Proceso denegado", "No puede duplicar un centro de costo.", "", My.Resources.problema)
                Exit Sub
            End If
            porc += fila.Item("porcentaje")
        Next

        ' The existing share plus the new entry must not exceed 100. For example, 70 already
        ' assigned plus 40 gives 110, which is rejected.
        porc += Me.txtPorcentajeCC.EditValue

        If porc > 100 Then
            AlertControl1.Show(Me, "Proceso denegado", "No puede superar el 100% asignado previamente.", "", My.Resources.problema)
            Exit Sub
        End If

        ' The new row starts with importe 0. AcceptChanges leaves no pending changes, and the grid
        ' is rebound to show the row.
        Dim fila_i As DataRow = TBCentroCosto.NewRow
        fila_i.Item("centro_costo") = Me.cboCentroCosto.Tabla.Rows(0).Item("centro_costo")
        fila_i.Item("porcentaje") = Me.txtPorcentajeCC.EditValue
        fila_i.Item("descripcion") = Me.cboCentroCosto.Tabla.Rows(0).Item("descripcion")
        fila_i.Item("importe") = 0
        Me.TBCentroCosto.Rows.Add(fila_i)
        Me.TBCentroCosto.AcceptChanges()

        Me.GridControl1.DataSource = Me.TBCentroCosto

        Me.gvProductos.BestFitColumns()

        ' Clears the percentage and the combo so the next center can be entered.
        Me.txtPorcentajeCC.EditValue = 0.00
        Me.cboCentroCosto.Codigo = 0
        Me.cboCentroCosto.Limpiar()

    End Sub

    Private Sub btnEliminaCC_Click(sender As Object, e As EventArgs) Handles btnEliminaCC.Click
        eliminarCentro()
    End Sub

End Class
