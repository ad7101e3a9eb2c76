' Lets the user scan a product code and match it to rows of the supplied table that share the
' scanned product's parent code. A matched row is marked for return and records the scanned item
' as its replacement. inicio prepares and binds TB on Load and must run before any scan. Scans
' arrive in cboCodigo_Actualizado and quantity edits in gvPrincipal_CellValueChanged, which calls
' salir once every row is marked with a nonzero quantity. salir drops unmarked rows from TB, so
' the caller holding the same DataTable sees only the matched rows.
Imports TelviZo.BusinessEntities

Public Class VentaRapidaNuevaNCLocalIgualPadre

    ''' <summary>
    ''' Entity whose public properties fillForm and fillBE copy to and from controls whose Tag holds
    ''' the property name.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.ReposicionesCabecera_BE

	Dim _id As Integer
	''' <summary>
	''' TB row position during a scan, passed to GetRowHandle; reset to 0 before and after each
	''' scan.
	''' </summary>
	Dim i As Integer = 0
	Dim msj_error As String = ""

	''' <summary>
	''' Rows to match. The code reads cantidad, cantidad_new, saldo, codigo_producto, codigo_padre,
	''' cant_devolver, codigo_producto_new and producto_new; cant_devolver = "S" marks a matched
	''' row.
	''' </summary>
	Public Property TB As DataTable
	Public Property idpersona As Integer
	Public Property padre As Object
	Public Property mdi As Object

	Public Property Id() As Integer

		Get
			Return _id
		End Get


		Set(ByVal value As Integer)
			_id = value
		End Set
	End Property

#Region "Metodos"

	Sub inicio()
		Try
			' The guard lets the same table be reopened, since adding an existing column name
			' throws.
			If Not TB.Columns.Contains("chkActivo") Then
				TB.Columns.Add("chkActivo", GetType(Boolean))
				TB.AcceptChanges()
			End If

			Dim idPc As String = TelviZo.BusinessEntities.Definiciones.Maquina

			' Every row starts unchecked, with its new quantity equal to the original quantity.
			For Each RowX As DataRow In TB.Rows
				RowX("cantidad_new") = RowX("cantidad")
				RowX("chkActivo") = False
			Next
			' Commits the reset values so every row starts in the Unchanged state.
			TB.AcceptChanges()
			cboCodigo.Filtro = "isnull(flag_padre,'')='N'" 'No debe existir ninguna fila como padre
			gcPrincipal.DataSource = TB
			gvPrincipal.BestFitColumns()
			cboCodigo.Focus()
		Catch ex As Exception
			AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
		End Try
	End Sub

#Region "LLENADO DE DATOS"
	''' <summary>
	''' Only top-level controls in Me.Controls are scanned, not those inside containers. Each
	''' property goes to the first listed editor type whose Tag equals its name; properties with no
	''' such control are skipped.
	''' </summary>
	Sub fillForm()
		Dim prop() As Reflection.PropertyInfo = BE.GetType.GetProperties
		For Each fld As Reflection.PropertyInfo In prop
            For Each dato As Object In Me.Controls
                If TypeOf dato Is DevExpress.XtraEditors.CheckEdit Or TypeOf dato Is DevExpress.XtraEditors.LookUpEdit Or TypeOf dato Is DevExpress.XtraEditors.SimpleButton Or TypeOf dato Is DevExpress.XtraEditors.DateEdit Or TypeOf dato Is DevExpress.XtraEditors.SpinEdit Or TypeOf dato Is DevExpress.XtraEditors.TextEdit Then
                    If fld.Name = dato.tag Then
                        dato.editvalue = fld.GetValue(BE, Nothing) 'colocar la propiedad que corresponda a cada control
                        Exit For
                    End If
                End If
            Next
		Next
	End Sub

	''' <summary>
	''' The control's EditValue is assigned as it is, without conversion, so its type must fit the
	''' property.
	''' </summary>
	Sub fillBE()
		Dim Prop() As Reflection.PropertyInfo = BE.GetType.GetProperties
		For Each Fld As Reflection.PropertyInfo In Prop
            For Each Obj As Object In Me.Controls
                If TypeOf Obj Is DevExpress.XtraEditors.CheckEdit Or TypeOf Obj Is DevExpress.XtraEditors.LookUpEdit Or TypeOf Obj Is DevExpress.XtraEditors.SimpleButton Or TypeOf Obj Is DevExpress.XtraEditors.DateEdit Or TypeOf Obj Is DevExpress.XtraEditors.SpinEdit Or TypeOf Obj Is DevExpress.XtraEditors.TextEdit Then
                    If Fld.Name = Obj.tag Then
                        'colocar la propiedad que corresponda a cada control
                        Fld.SetValue(BE, Obj.editvalue, Nothing)
                        Exit For
                    End If
                End If
            Next
		Next

	End Sub
#End Region

	Sub salir()
		Me.Tag = "1"
		' Select returns an array, so rows can be removed while looping, which a loop over TB.Rows
		' would not allow. Rows cleared to "" by btnLimpiar are removed as well.
		For Each row As DataRow In TB.Select("cant_devolver <> 'S'")
			TB.Rows.Remove(row)
		Next

		TB.AcceptChanges()
		Me.Close()
    End Sub

    Sub preparar()
		fillBE()
    End Sub

    Sub validarUsuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Eventos"
	Private Sub plantilla_editar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		inicio()
		cboCodigo.Focus()
	End Sub

	Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
		salir()
	End Sub

	''' <summary>
	''' A TB row matches when it has the scanned product's parent code and is not yet marked. Only a
	''' checked row with no replacement code gets marked, and the loop stops at the first one. Each
	''' unchecked match raises its own alert. Example: rows A (unchecked) and B (checked) both have
	''' parent P, and a product under P is scanned; A shows the alert and B is marked.
	''' </summary>
	Private Sub cboCodigo_Actualizado(Valor As String) Handles cboCodigo.Actualizado
		Try
			If cboCodigo.Codigo <> Nothing Then
				lblcomenntario.Text = ""

				i = 0
				For Each row As DataRow In TB.Rows
					' The grid row for TB row i is looked up by its data source index, so sorting
					' or filtering the grid does not change the pairing. The scanned product is
					' always the first row of cboCodigo.Tabla.
					If gvPrincipal.GetRowCellValue(gvPrincipal.GetRowHandle(i), "codigo_producto") = row("codigo_producto") And row("codigo_padre") = cboCodigo.Tabla.Rows(0)("codigo_padre") And row("cant_devolver").ToString <> "S" Then
						If gvPrincipal.GetRowCellValue(gvPrincipal.GetRowHandle(i), "chkActivo") = True Then
							' A checked row that already has a replacement is passed over without
							' any message.
							If gvPrincipal.GetRowCellValue(gvPrincipal.GetRowHandle(i), "codigo_producto_new").ToString = "" Then
								row("cant_devolver") = "S"
								row("codigo_producto_new") = cboCodigo.Tabla.Rows(0)("codigo_producto")
								row("producto_new") = cboCodigo.Tabla.Rows(0)("producto")
								AlertControl1.Show(Me, "Igual Padre", "Producto(s) tiene(n) mismo codigo padre", My.Resources.ok)
								gvPrincipal.BestFitColumns()
								' Focus moves to the quantity cell, so the edit that follows runs
								' gvPrincipal_CellValueChanged.
								gvPrincipal.FocusedColumn = gvPrincipal.Columns("cantidad_new")
								gvPrincipal.ShowEditor()
								Exit For
							End If
						Else
							AlertControl1.Show(Me, "Error", "Debe seleccionar un producto", My.Resources.problema)
							gvPrincipal.BestFitColumns()
							gvPrincipal.FocusedColumn = gvPrincipal.Columns("chkActivo")
							gvPrincipal.ShowEditor()
						End If
					End If
					' Incremented for every row, matched or not, so it stays equal to the row's
					' data source index.
					i = i + 1
				Next
				i = 0
				If msj_error = "" Then

				Else
					lblcomenntario.Text = msj_error
					AlertControl1.Show(Me, "Denegado", msj_error, "", My.Resources.warning)
				End If
				msj_error = ""
				' Clears the combo so the next scan starts empty.
				cboCodigo.ActivaLimpiarSinBusqueda = True
				cboCodigo.Codigo = Nothing
				cboCodigo.Descripcion = Nothing
				cboCodigo.Limpiar()
			Else
				' VB treats an empty string as equal to Nothing, so a blank code also lands here.
				lblcomenntario.Text = "ERROR => Código no encontrado"
			End If
		Catch ex As Exception
			AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
		End Try
	End Sub

	Private Sub btnLimpiar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLimpiar.ItemClick

		Dim confirmacion As New Mensaje_Confirmacion

		confirmacion.Titulo = "Pregunta"
		confirmacion.Mensaje = "¿Esta seguro de limpiar la cantidad escaneada del código " & gvPrincipal.GetFocusedRowCellValue("codigo_producto") & " ?"
		confirmacion.ShowDialog()

		If confirmacion.Respuesta = True Then
			' Apostrophes are doubled so that the code can sit inside the quoted filter
			' expression.
			For Each filnew As DataRow In TB.Select("codigo_producto='" & Convert.ToString(gvPrincipal.GetFocusedRowCellValue("codigo_producto")).Replace("'", "''") & "'")
				filnew("cant_devolver") = ""
			Next
			TB.AcceptChanges()
			gvPrincipal.RefreshData()
		End If
	End Sub

	''' <summary>
	''' Copies the focused row's new quantity to every TB row with the same product code, limited by
	''' saldo. Example: with saldo 5, an entry of 7 is reset to 5 and an entry of -1 is reset to 1;
	''' an entry of 0 is accepted.
	''' </summary>
	Private Sub gvPrincipal_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
		For Each fil As DataRow In TB.Rows
			If fil("codigo_producto") = Convert.ToString(gvPrincipal.GetFocusedRowCellValue("codigo_producto")) Then
				If gvPrincipal.GetFocusedRowCellValue("cantidad_new") <= gvPrincipal.GetFocusedRowCellValue("saldo") Then
					If gvPrincipal.GetFocusedRowCellValue("cantidad_new") > -1 Then
						fil("cantidad_new") = gvPrincipal.GetFocusedRowCellValue("cantidad_new")
					Else
						AlertControl1.Show(Me, "Error", "Debe ingresar una cantidad mayor a 0", "error", My.Resources.problema)
						gvPrincipal.SetFocusedRowCellValue("cantidad_new", 1)
					End If

				Else
					AlertControl1.Show(Me, "Error", "La cantidad no puede ser mayor al saldo", "error", My.Resources.problema)
					gvPrincipal.SetFocusedRowCellValue("cantidad_new", gvPrincipal.GetFocusedRowCellValue("saldo"))
					gvPrincipal.FocusedColumn = gvPrincipal.Columns("cantidad_new")
					gvPrincipal.ShowEditor()
				End If
			End If
		Next

		TB.AcceptChanges()

		Dim tbx As DataRow() = TB.Select("cant_devolver = 'S'")
		Dim tbx2 As DataRow() = TB.Select("cantidad_new <> 0")

		' The form closes only when all rows are marked and all have a nonzero quantity. Example:
		' three marked rows, one of them at quantity 0, give 3 and 2, so the form stays open.
		If (tbx.Length = TB.Rows.Count) And tbx2.Length = TB.Rows.Count Then
			AlertControl1.Show(Me, "Igual Padre", "Producto(s) tiene(n) mismo codigo padre", My.Resources.ok)
			salir()
		End If
	End Sub
#End Region

End Class
