' Validates and confirms a product request on a form whose checked product rows sit in TB and
' whose cost-center split sits in TBCentroCosto. It also handles side actions on that form: Excel
' export, audit view, new product, price history and Excel import. Grabar runs every check in
' order and stops at the first failure with an alert. Only when all checks pass does it copy the
' control values into the form's properties, set Tag to "1" and close. agregarCentro,
' eliminarCentro, limpiarCC and the distribution dialog all edit TBCentroCosto, and Grabar reads
' that table at save time. The account combo's change handler turns the cost-center inputs on or
' off.
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessEntities.Definiciones

Partial Public Class SolicitudProducto
	Inherits DevExpress.XtraEditors.XtraForm

	Public Sub Grabar()
		Try
			' Moving focus out of the grid and calling UpdateCurrentRow commits any cell still
			' being edited into TB, so the Select below sees the latest check marks and
			' quantities.
			txtFlitro.Focus()
			GridView1.UpdateCurrentRow()
			If GridView1.RowCount = 0 Then
				AlertControl1.Show(Me, "Denegado", "No ha elegido ningun producto", , My.Resources.Resources.problema)
				Exit Sub
			End If
			' Joining True to the string produces the filter "ok='True' and cantidad<>0", so a
			' checked row with quantity 0 does not count as chosen.
			_Filas = TB.Select("ok='" & True & "' and cantidad<>0")
			If _Filas.Length = 0 Then
				AlertControl1.Show(Me, "Denegado", "No ha elegido ningun producto", , My.Resources.Resources.problema)
				Exit Sub
			End If

			' The filter "1=1" matches every row, so FilasCC holds the whole cost-center table.
			FilasCC = TBCentroCosto.Select("1=1")

			' OrElse checks for an empty code first, so an empty code or a code of 0 both count as
			' no warehouse chosen.
			If cboAlmacen.Codigo = Nothing OrElse cboAlmacen.Codigo = 0 Then
				AlertControl1.Show(Me, "Denegado", "Debe seleccionar un almacén", , My.Resources.Resources.problema)
				cboAlmacen.Focus()
				Exit Sub
			End If
			If Not IsDate(deEntrega.EditValue) Then
				AlertControl1.Show(Me, "Denegado", "Debe ingresar una fecha de entrega.", , My.Resources.Resources.problema)
				deEntrega.Focus()
				Exit Sub
			End If
			' A partida is required only when its combo is visible on this form.
			If cboPartida.Visible Then
				If cboPartida.Codigo = Nothing Then
					AlertControl1.Show(Me, "Denegado", "Debe ingresar una Partida.", , My.Resources.Resources.problema)
					cboPartida.Focus()
					Exit Sub
				End If
			End If

			Dim be_planc As New Plan_Contable_BE
			''''''''''''''''''''' validar cuenta contable ''''''''''''''''''''''
			Select Case General.CredencialSistema
				Case General.eCredencial.Presupuestos_Ing_Ope
					If cboPlanCuentas.Codigo = "" Then
						AlertControl1.Show(Me, "Denegado", "Debe ingresar una cuenta contable.", , My.Resources.Resources.problema)
						cboPlanCuentas.Focus()
						Exit Sub
					End If

					'Validamos el 100% del centro de costos
					Dim SumatoriaPorcentaje As Decimal = 0
					For Each fila As DataRow In TBCentroCosto.Rows
						SumatoriaPorcentaje = SumatoriaPorcentaje + IIf(IsDBNull(fila("porcentaje")), 0, fila("porcentaje"))
					Next
					If SumatoriaPorcentaje > 100 Then
					End If

					'buscamos el plan contable
					Dim idplancontable As Integer = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
					If idplancontable = 0 Then
						AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", , My.Resources.Resources.problema)
						Exit Sub
					End If
					be_planc = Plan_Contable_BL.Obtener(cboPlanCuentas.Codigo, idplancontable)
					' A mandatory-distribution account needs at least one row in GridView2. Only
					' the row count is checked here, not the percentage total.
					If be_planc.CC_Obligatorio = "S" Then
						If GridView2.RowCount = 0 Then
							AlertControl1.Show(Me, "Denegado", "La cuenta seleccionada requiere distribución por centro de costo.", , My.Resources.Resources.problema)
							Exit Sub
						End If
					End If
				Case Else
					If ConfigurationManager.AppSettings("flag_cuentacontablesc") = "S" Then
						If cbTipoCompra.EditValue = 0 Then
							AlertControl1.Show(Me, "Denegado", "Debe indicar el tipo de compra.", , My.Resources.Resources.problema)
							cbTipoCompra.Focus()
							Exit Sub
						End If
						'buscamos el plan contable
						Dim idplancontable As Integer = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
						If idplancontable = 0 Then
							AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", , My.Resources.Resources.problema)
							Exit Sub
						End If
						'VALIDAMOS SI LA CUENTA ES OBLIGADITO
						Dim cuentacontable As String = ""
						' Unlike _Filas, this selection ignores quantity, so a checked row with
						' quantity 0 is still checked for an account.
						Dim tb_cuenta_contable = TB.Select("ok='" & True & "'")
						For Each fila In tb_cuenta_contable
							' A DBNull account column becomes "". The first product without an
							' account, or whose account needs cost centers when GridView2 is
							' empty, stops the whole save.
							Select Case cbTipoCompra.EditValue
								Case eTipoCompra.Activo
									cuentacontable = IIf(IsDBNull(fila("cuenta_activo")), "", fila("cuenta_activo"))
								Case eTipoCompra.Gasto
									cuentacontable = IIf(IsDBNull(fila("cuenta_gasto")), "", fila("cuenta_gasto"))
								Case eTipoCompra.Costo
									cuentacontable = IIf(IsDBNull(fila("cuenta_costo")), "", fila("cuenta_costo"))
							End Select
							If cuentacontable = "" Then
								AlertControl1.Show(Me, "Denegado", "No se encontro la cuenta contable para el tipo de compras, favor de coordinar con el área Contable.", , My.Resources.Resources.problema)
								Exit Sub
							End If

							be_planc = Plan_Contable_BL.Obtener(cuentacontable, idplancontable)
							If be_planc.CC_Obligatorio = "S" Then
								If GridView2.RowCount = 0 Then
									AlertControl1.Show(Me, "Denegado", "La cuenta seleccionada requiere distribución por centro de costo.", , My.Resources.Resources.problema)
									Exit Sub
								End If
							End If
						Next
					End If
			End Select
			' From here on every check has passed, and the control values are copied to the form's
			' properties before it closes.
			Centro_costo = txtCentroCosto.EditValue
			Fecha_entrega = deEntrega.EditValue
			Codigo_almacen = cboAlmacen.Codigo
			Filtro_busqueda = txtFlitro.EditValue
			Cuenta_contable = cboPlanCuentas.Codigo
			CentroCosto = TBCentroCosto
			Tipo_compra = cbTipoCompra.EditValue
			Partida = cboPartida.Codigo
			Idcategoria = cbCategoria.EditValue
			Idlinea = cbLinea.EditValue
			' Tag "1" follows the same convention this form checks on the dialogs it opens
			' (Respuesta, Importar_Excel, the distribution dialog).
			Me.Tag = "1"
			Me.Close()
		Catch ex As Exception
			' Any exception leaves the form open and shows the exception text under the support
			' message.
			AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
		End Try
	End Sub
	Public Sub Exportar()
		Dim tempfile As String
		' GetTempFileName creates a temporary file and returns its path. Appending
		' "_Productos.xls" gives a new, unique name next to it, and the export writes to that
		' name.
		tempfile = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
		GridView1.ExportToXls(tempfile)
		AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
		' Opens the exported file with the program that Windows has set for .xls files.
		Process.Start(tempfile)
	End Sub
	Public Sub Auditoria()
		' An empty product code on the focused row counts as no selection.
		If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
			Dim frmAuditoria As New Ver_Auditoria
			frmAuditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
			frmAuditoria.ShowDialog()
			' Reloads the grid after the audit dialog closes.
			Actualizar()
		Else
			AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
		End If
	End Sub
	Public Sub Nuevo()
		Try
			' RunWorkerAsync throws if the worker is already running, so a new search is refused
			' until the previous one ends.
			If BackgroundWorker1.IsBusy Then
				AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.Resources.problema)
				Exit Sub
			End If
			Dim dialogo As New Man_Producto_Edit
			dialogo.ShowDialog()
			' Category and line are cleared so that the search finds only the new record, by its
			' code.
			Codigo_Categoria = ""
			Codigo_Linea = ""
			Filtro = dialogo.Id_Registro
			TipoBusqueda = eTipoBusqueda.Codigo
			BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
			btnBuscar.Enabled = False
			BackgroundWorker1.RunWorkerAsync()
		Catch ex As Exception
			AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
		End Try
	End Sub

	Private Sub cboAlmacen_Actualizado(ByVal Valor As String) Handles cboAlmacen.Actualizado
		If cboAlmacen.Codigo <> "" Then
			' The delivery address is taken from the first row of the warehouse combo's table.
			txtEntrega.EditValue = cboAlmacen.Tabla.Rows(0).Item("Dirección")
		End If
	End Sub
	Private Sub btnHistorialPrecio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
		If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
			Dim cod_producto As String = GridView1.GetFocusedRowCellValue("codigo_producto")
			'buscamos si el su producto tiene precio de acuerdo
			Dim fila As DataTable = Producto_BL.buscarPrecioAcuerdo(cod_producto)
			' An agreed price takes precedence: if one is found, only its supplier, currency and
			' amount are shown. Otherwise the price history window opens from January 1 of the
			' current year.
			If fila.Rows.Count > 0 Then
				AlertControl1.Show(Me, "Precio con Acuerdo", fila.Rows(0).Item("proveedor") & vbNewLine & cod_producto & " : " & fila.Rows(0).Item("moneda") & " " & fila.Rows(0).Item("importe"), , My.Resources.Resources.accept)
			Else
				'mostramos el historial
				Dim historial As New HistorialPrecios
				historial.Codigo_producto = cod_producto
				historial.Fecha_inicio = New Date(Now.Year, 1, 1)
				historial.MdiParent = Me.MdiParent
				If historial.Visible Then
					historial.Focus()
				Else
					historial.Show()
				End If
				AlertControl1.Show(Me, "Precio Historico", "Buscando precios en todo el " & Now.Year, "", My.Resources.Resources.accept)
			End If
		End If
	End Sub

	Private Sub btnAgregaCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregaCC.Click
		agregarCentro()
	End Sub

	Public Sub agregarCentro()
		' Val returns 0 for empty or non-numeric text, so those inputs are rejected just like a
		' literal 0.
		If Val(txtPorcentajeCC.EditValue) = 0 Then
			AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar un porcentaje.", "", My.Resources.Resources.problema)
			txtPorcentajeCC.Focus()
			Exit Sub
		End If

		Dim SumaPorcentaje As Decimal = 0
		For Each fila As DataRow In TBCentroCosto.Rows
			' The selected center is read from the first row of the combo's table. Adding a center
			' already in the list is refused before any percentages are summed.
			If fila("centro_costo") = cboCentroCosto.Tabla.Rows(0).Item("centro_costo") Then
				AlertControl1.Show(Me, "Proceso denegado", "No puede duplicar un centro de costo.", "", My.Resources.Resources.problema)
				Exit Sub
			End If
			SumaPorcentaje = SumaPorcentaje + fila("porcentaje")
		Next

		' The new percentage is added to the existing total before comparing with 100. For
		' example, existing rows of 60 and 30 plus 10 give 100, which is accepted, while plus 15
		' gives 105, which is refused.
		SumaPorcentaje = SumaPorcentaje + txtPorcentajeCC.EditValue
		If SumaPorcentaje > 100 Then
			AlertControl1.Show(Me, "Proceso denegado", "Np puede superar el 100% asignado previamente.", "", My.Resources.Resources.problema)
			Exit Sub
		End If

		Dim Fila_Nueva As DataRow
		Fila_Nueva = TBCentroCosto.NewRow
		Fila_Nueva("centro_costo") = cboCentroCosto.Tabla.Rows(0).Item("centro_costo")
		Fila_Nueva("porcentaje") = txtPorcentajeCC.EditValue
		Fila_Nueva("descripcion") = cboCentroCosto.Tabla.Rows(0).Item("descripcion")
		Fila_Nueva("importe") = 0
		TBCentroCosto.Rows.Add(Fila_Nueva)
		' AcceptChanges marks the new row as unchanged, so the table carries no pending row
		' states.
		TBCentroCosto.AcceptChanges()

		GridControl1.DataSource = TBCentroCosto
		GridView1.BestFitColumns()

		' Resets the inputs so the next center starts from an empty selection.
		txtPorcentajeCC.EditValue = 0.0
		cboCentroCosto.Codigo = 0
		cboCentroCosto.Limpiar()
	End Sub

	Private Sub btnEliminaCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminaCC.Click
		eliminarCentro()
	End Sub

	Public Sub eliminarCentro()
		If GridView2.GetFocusedRowCellValue("centro_costo") <> "" Then
			Dim Respuesta As New Mensaje_Confirmacion
			Respuesta.Titulo = "Eliminar"
			Respuesta.Mensaje = "Eliminar el Centro de costo"
			Respuesta.ShowDialog()
			' Rows are removed only if the dialog closed with Tag "1" and the user answered yes.
			If Respuesta.Tag = "1" Then
				If Respuesta.Respuesta = True Then
					Dim FilasSelecionada As DataRow()
					Dim Fila_Temporal As DataRow
					' Every row with the focused center's code is selected; agregarCentro blocks
					' duplicates, so this is normally one row.
					FilasSelecionada = TBCentroCosto.Select("centro_costo='" & GridView2.GetFocusedRowCellValue("centro_costo") & "'")
					For Each Fila_Temporal In FilasSelecionada
						Fila_Temporal.Delete()
					Next
					AlertControl1.Show(Me, "Eliminado", "Se elimino el centro de costo", , My.Resources.Resources.ok)
				End If
			End If
			' Delete only marks rows as deleted; AcceptChanges removes them from the table. It
			' runs even when the user cancels, in which case nothing is marked.
			TBCentroCosto.AcceptChanges()
			GridView2.RefreshData()
			GridView2.BestFitColumns()
		Else
			AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro para eliminar.", "error", My.Resources.Resources.problema)
			Exit Sub
		End If
	End Sub

	Private Sub btnLimpiaCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiaCC.Click
		limpiarCC()
	End Sub
	Public Sub limpiarCC()
		' Clearing the rows removes the whole distribution.
		TBCentroCosto.Rows.Clear()
		TBCentroCosto.AcceptChanges()
		GridControl1.DataSource = TBCentroCosto
	End Sub

	Private Sub txtPorcentajeCC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPorcentajeCC.KeyDown
		If e.KeyCode = Keys.Enter Then
			agregarCentro()
		End If
	End Sub

	Private Sub btnDistribucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDistribucion.Click
		Dim centros_costo = New Tran_Provision_Compra_Distribucion
		centros_costo.TB = TBCentroCosto
		centros_costo.Anio = Now.Year
		centros_costo.ShowDialog()
		' The returned table replaces the grid source only when the dialog closes with Tag 1.
		' Otherwise the grid keeps its current data.
		If centros_costo.Tag = 1 Then
			GridControl1.DataSource = centros_costo.TB
		End If
	End Sub

	Private Sub cboPlanCuentas_Actualizado(ByVal Valor As String) Handles cboPlanCuentas.Actualizado
		'buscamos el plan contable
		Dim idplancontable As Integer = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
		If idplancontable = 0 Then
			AlertControl1.Show(Me, "Denegado", "No se encontro plan contable para la empresa, comuníquese con el área de contabilidad.", , My.Resources.Resources.problema)
			Exit Sub
		End If
		Dim be_planc = New Plan_Contable_BE
		be_planc = Plan_Contable_BL.Obtener(cboPlanCuentas.Codigo, idplancontable)
		' Only "N" disables the cost-center inputs. Any other value, including "S", enables them.
		If be_planc.CC_Obligatorio = "N" Then
			cboCentroCosto.Enabled = False
			txtPorcentajeCC.Enabled = False
			btnDistribucion.Enabled = False
		Else
			cboCentroCosto.Enabled = True
			txtPorcentajeCC.Enabled = True
			btnDistribucion.Enabled = True
		End If
	End Sub

	Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
		Actualizar()
	End Sub

	Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
		Dim dlg As New Importar_Excel
		dlg.ShowDialog()
		If dlg.Tag = 1 Then
			Dim codigos As String = ""
			TBExcel = dlg.Tabla
			For Each fila As DataRow In TBExcel.Rows
				' Each code is wrapped in quotes with inner quotes doubled, so the codes A1 and
				' B'2 become 'A1','B''2', after the trailing comma is removed below.
				codigos = codigos & "'" & Replace(fila("codigo_producto").ToString, "'", "''") & "',"
			Next
			' An import with no rows leaves the current filter and grid unchanged.
			If codigos = "" Then Exit Sub
			codigos = codigos.Substring(0, codigos.Length - 1)
			' filtro_general is set to an IN list of the imported codes, and Actualizar then
			' reloads the grid with it.
			filtro_general = "a.codigo_producto in (" & codigos & ")"
			Actualizar()
		End If
	End Sub
End Class
