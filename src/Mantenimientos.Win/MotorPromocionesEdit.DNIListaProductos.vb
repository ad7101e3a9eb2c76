' Manages the DNI list and two product lists of the promotion edit form, each shown in a grid over
' a DataTable the form holds (TBDNI, TBProductos, TBProductosLN). Handlers add rows from pickers,
' typing or import, bulk-check them, delete them and export a grid to Excel. Every new row carries
' the form's Id as its first value, and other values are passed by position in table column order.
' Typed or imported DNIs and product codes are looked up through Persona_BL and Producto_BL to
' fill the name columns. The caption of each select-all button also records whether the next click
' checks or unchecks every row.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs when the user leaves the DNI editor and resolves the typed DNI against persons. It
    ''' writes the person's id and name into the focused row, or clears both when the lookup returns
    ''' 0 or less.
    ''' </summary>
    Private Sub txtDNI_Leave(sender As Object, e As EventArgs) Handles txtDNI.Leave

        If Me.gvDNI.DataRowCount > 0 Then

            If Not IsDBNull(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue) Then

                ' A result greater than 0 means a person was found, and that id is then used to
                ' fetch the name.
                Dim id_per As Integer = Persona_BL.Obtener_IdPersona(1, "", "02", DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)

                If id_per > 0 Then
                    ' The found branch writes only when a row is focused.
                    If Not IsNothing(Me.gvDNI.GetFocusedDataRow()) Then
                        Dim nom_per As String = Persona_BL.Obtener_Variable(id_per, "PERSONA", "")

                        Me.gvDNI.GetFocusedDataRow()("IDPERSONA") = id_per
                        Me.gvDNI.GetFocusedDataRow()("PERSONA") = nom_per

                    End If

                Else

                    Me.gvDNI.GetFocusedDataRow()("IDPERSONA") = DBNull.Value
                    Me.gvDNI.GetFocusedDataRow()("PERSONA") = DBNull.Value

                End If

                ' Commits the pending cell edit and the changed row, so that the grid and TBDNI
                ' agree before focus moves on.
                Me.gvDNI.CloseEditor()
                Me.gvDNI.UpdateCurrentRow()

            End If

        End If

    End Sub

    Private Sub chkDNISel_EditValueChanged(sender As Object, e As EventArgs) Handles chkDNISel.EditValueChanged

        Me.gvDNI.CloseEditor()
        Me.gvDNI.UpdateCurrentRow()

        If TBDNI.Rows.Count = TBDNI.AsEnumerable().Where(Function(ds) ds("ACTIVO") = True).Count Then
            Me.btnDNISeleccionar.Text = "Desmarcar Todo"
        Else
            Me.btnDNISeleccionar.Text = "Marcar Todo"
        End If

    End Sub

    Private Sub btnDNIAgregar_Click(sender As Object, e As EventArgs) Handles btnDNIAgregar.Click

        ' The next SECUENCIA is one above the current highest, or 1 for an empty table. For
        ' example, existing values 1, 2 and 5 give 6.
        Dim row = TBDNI.AsEnumerable.OrderByDescending(Function(du) (du("SECUENCIA"))).FirstOrDefault
        Dim maxSecuencia As Integer = 0

        If Not IsNothing(row) Then
            maxSecuencia = row("SECUENCIA")
        End If

        maxSecuencia += 1

        ' Values go in by position: Id, sequence, three empty columns and ACTIVO set to False.
        Dim nfila As DataRow = TBDNI.Rows.Add(Id, maxSecuencia, DBNull.Value, DBNull.Value, DBNull.Value, False)

        'MOVER EL CURSOR SOBRE LA PRIMERA FILA EN BLANCO
        For nR = 0 To Me.gvDNI.DataRowCount - 1

            Dim f = Me.gvDNI.GetRow(nR)
            If IsDBNull(f("NUMERO_IDENTIDAD")) Then
                Me.gvDNI.FocusedRowHandle = nR
                Me.gvDNI.FocusedColumn = Me.gvDNI.VisibleColumns(1)
                Me.gvDNI.ShowEditor()
                Exit For
            End If

        Next

        Me.btnDNISeleccionar.Text = "Marcar Todo"

    End Sub


    ''' <summary>
    ''' Deletes every unchecked row (ACTIVO False) and keeps the checked ones. The query runs again
    ''' after each deletion because rows cannot be removed while the table is being enumerated.
    ''' </summary>
    Private Sub btnDNIEliminar_Click(sender As Object, e As EventArgs) Handles btnDNIEliminar.Click

        Dim row = TBDNI.AsEnumerable.Where(Function(dv) (dv("ACTIVO") = False)).FirstOrDefault

        While Not IsNothing(row)
            row.Delete()
            ' AcceptChanges removes the deleted row from the table at once, so the next query does
            ' not find it again. It also clears the pending change state of every other row in
            ' TBDNI.
            TBDNI.AcceptChanges()
            row = TBDNI.AsEnumerable.Where(Function(dw) (dw("ACTIVO") = False)).FirstOrDefault
        End While

    End Sub

    Private Sub btnDNISeleccionar_Click(sender As Object, e As EventArgs) Handles btnDNISeleccionar.Click

        If Me.btnDNISeleccionar.Text = "Desmarcar Todo" Then

            For Each row As DataRow In TBDNI.Rows
                row("ACTIVO") = False
            Next

            Me.btnDNISeleccionar.Text = "Marcar Todo"

        Else

            For Each row As DataRow In TBDNI.Rows
                row("ACTIVO") = True
            Next

            Me.btnDNISeleccionar.Text = "Desmarcar Todo"

        End If

    End Sub

    ''' <summary>
    ''' Makes the DNI editor read-only when the selected row, at a handle above 0, already has an
    ''' IDPERSONA, so a resolved DNI is not retyped.
    ''' </summary>
    Private Sub txtDNI_Enter(sender As Object, e As EventArgs) Handles txtDNI.Enter

        If Me.gvDNI.DataRowCount > 0 Then
            If Me.gvDNI.GetSelectedRows()(0) > 0 Then
                If Not IsDBNull(Me.gvDNI.GetDataRow(Me.gvDNI.GetSelectedRows()(0))("IDPERSONA")) Then
                    DirectCast(sender, DevExpress.XtraEditors.TextEdit).ReadOnly = True
                End If
            End If
        End If

    End Sub

    Private Sub btnDNIExportar_Click(sender As Object, e As EventArgs) Handles btnDNIExportar.Click

        ' GetTempFileName returns the path of a new temp file. Adding a suffix gives a distinct
        ' .xls path in the temp folder, which is then opened with its associated application.
        Dim destino As String = My.Computer.FileSystem.GetTempFileName + "_MotorPromocionesDNI.xls"
        Me.gvDNI.ExportToXls(destino)

        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(destino)

    End Sub

    ''' <summary>
    ''' Opens the import dialog in DNI mode and, when it reports success through Tag = 1, appends
    ''' each imported DNI with the next sequence. For example, with a highest sequence of 5 and
    ''' three imported rows, the new rows get 6, 7 and 8.
    ''' </summary>
    Private Sub btnDNIImportar_Click(sender As Object, e As EventArgs) Handles btnDNIImportar.Click

        Dim f As New MotorPromocionesImportar
        f.Entity = "DNI"
        f.ShowDialog()

        If f.Tag = 1 Then

            Dim UltimoItem = TBDNI.AsEnumerable.OrderByDescending(Function(dx) (dx("SECUENCIA"))).FirstOrDefault()
            Dim Secuencia As Integer = 0

            If Not IsNothing(UltimoItem) Then
                Secuencia = UltimoItem.Item("SECUENCIA")
            End If

            Dim nfila As DataRow
            For Each Fila As DataRow In f.Tabla.Rows
                Secuencia += 1
                nfila = Me.TBDNI.Rows.Add(Id, Secuencia, Fila("DNI"), DBNull.Value, DBNull.Value, False)

                ' Each DNI is resolved as in txtDNI_Leave. Rows with no match keep IDPERSONA and
                ' PERSONA empty.
                Dim id_per As Integer = Persona_BL.Obtener_IdPersona(1, "", "02", Fila("DNI"))

                If id_per > 0 Then
                    Dim nom_per As String = Persona_BL.Obtener_Variable(id_per, "PERSONA", "")

                    nfila.Item("IDPERSONA") = id_per
                    nfila.Item("PERSONA") = nom_per

                End If

            Next

            TBDNI.AcceptChanges()

        End If

    End Sub

    ''' <summary>
    ''' Commits the checkbox value into the current row at once, instead of waiting until focus
    ''' leaves the row. The handlers below do the same for their own grids.
    ''' </summary>
    Private Sub chkListaMarcaActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkListaMarcaActivo.EditValueChanged

        Me.gvListaMarcas.CloseEditor()
        Me.gvListaMarcas.UpdateCurrentRow()

    End Sub

    Private Sub chkSucursalActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkSucursalActivo.EditValueChanged

        Me.gvSucursal.CloseEditor()
        Me.gvSucursal.UpdateCurrentRow()

    End Sub

    Private Sub chkTemporadaActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkTemporadaActivo.EditValueChanged

        Me.gvTemporadas.CloseEditor()
        Me.gvTemporadas.UpdateCurrentRow()

    End Sub

    Private Sub chkTipoProductoActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkTipoProductoActivo.EditValueChanged

        Me.gvTipoProducto.CloseEditor()
        Me.gvTipoProducto.UpdateCurrentRow()

    End Sub

    Private Sub chkListaProductosActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkListaProductosActivo.EditValueChanged

        Me.gvListaProductos.CloseEditor()
        Me.gvListaProductos.UpdateCurrentRow()

        ' Same all-checked test as the DNI list, applied to TBProductos and its own select-all
        ' button.
        If TBProductos.Rows.Count = TBProductos.AsEnumerable().Where(Function(ds) ds("ACTIVO") = True).Count Then
            Me.btnProductoSeleccionar.Text = "Desmarcar Todo"
        Else
            Me.btnProductoSeleccionar.Text = "Marcar Todo"
        End If

    End Sub

    Private Sub chkListaNegraProductosActivo_EditValueChanged(sender As Object, e As EventArgs) Handles chkListaProductosActivo.EditValueChanged

        Me.gvListaProductos.CloseEditor()
        Me.gvListaProductos.UpdateCurrentRow()

        If TBProductos.Rows.Count = TBProductos.AsEnumerable().Where(Function(ds) ds("ACTIVO") = True).Count Then
            Me.btnProductoSeleccionar.Text = "Desmarcar Todo"
        Else
            Me.btnProductoSeleccionar.Text = "Marcar Todo"
        End If

    End Sub


    ''' <summary>
    ''' Looks up the typed product code and, if a product with a non-empty code is returned, writes
    ''' its code and name into the focused row and commits the edit.
    ''' </summary>
    Private Sub txtCodigoProducto_Leave(sender As Object, e As EventArgs) Handles txtCodigoProducto.Leave

        If Not IsDBNull(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue) Then

            Dim ProductoBE = Producto_BL.ObtenerLight(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)

            If Not (IsNothing(ProductoBE) OrElse String.IsNullOrEmpty(ProductoBE.Codigo_Producto)) Then

                ' Any exception here, for example when no row is focused, is caught and discarded,
                ' so the row stays unchanged.
                Try
                    If Not IsNothing(Me.gvListaProductos.GetFocusedDataRow()("CODIGO_PRODUCTO")) Or Not IsNothing(Me.gvListaProductos.GetFocusedDataRow()("PRODUCTO")) Then
                        Me.gvListaProductos.GetFocusedDataRow()("CODIGO_PRODUCTO") = ProductoBE.Codigo_Producto
                        Me.gvListaProductos.GetFocusedDataRow()("PRODUCTO") = ProductoBE.Producto

                        Me.gvListaProductos.CloseEditor()
                        Me.gvListaProductos.UpdateCurrentRow()

                    End If

                Catch ex As Exception

                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the inventory picker without stock checks. It appends each picked product whose code
    ''' is not already in TBProductos, so duplicates are skipped, and adds the row unchecked with
    ''' zero discount and offer price.
    ''' </summary>
    Private Sub btnProductoAgregar_Click(sender As Object, e As EventArgs) Handles btnProductoAgregar.Click
        Dim seleccionados As ProductosInvetarios
        seleccionados = New ProductosInvetarios
        seleccionados.NoValidaStock = True
        seleccionados.flag_padre = "S"
        seleccionados.ShowDialog()

        If seleccionados.Tag = "1" Then

            For Each fila As DataRow In seleccionados.Filas
                If TBProductos.AsEnumerable.Where(Function(du) (du("CODIGO_PRODUCTO") = fila("codigo_producto"))).Count = 0 Then
                    TBProductos.Rows.Add(Id, fila("codigo_producto"), fila("producto"), DBNull.Value, 0, 0, DBNull.Value, False)
                End If
            Next
        End If

        Me.btnProductoSeleccionar.Text = "Marcar Todo"

    End Sub

    ''' <summary>
    ''' Same unchecked-row deletion loop as the DNI list, applied to TBProductos.
    ''' </summary>
    Private Sub btnProductoEliminar_Click(sender As Object, e As EventArgs) Handles btnProductoEliminar.Click

        Dim row = TBProductos.AsEnumerable.Where(Function(dv) (dv("ACTIVO") = False)).FirstOrDefault

        While Not IsNothing(row)
            row.Delete()
            TBProductos.AcceptChanges()
            row = TBProductos.AsEnumerable.Where(Function(dw) (dw("ACTIVO") = False)).FirstOrDefault
        End While

    End Sub

    Private Sub btnProductoExportar_Click(sender As Object, e As EventArgs) Handles btnProductoExportar.Click

        Dim tempfile As String = ""
        ' When Id is 0 the file name uses the promotion type's display text. Otherwise the record
        ' is reloaded into the form's BE to put IDMOTOR and DESCRIPCION in the name.
        If Id = 0 Then
            tempfile = My.Computer.FileSystem.GetTempFileName + "_" + cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue) + "_MotorPromocionesProductos.xlsx"
        Else
            BE = BL.TraerPorID(Id)
            tempfile = My.Computer.FileSystem.GetTempFileName + "_" + CStr(BE.IDMOTOR) + "_" + BE.DESCRIPCION + "_MotorPromocionesProductos.xlsx"
        End If

        Me.gvListaProductos.ExportToXlsx(tempfile)

        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(tempfile)

    End Sub

    Private Sub btnProductoSeleccionar_Click(sender As Object, e As EventArgs) Handles btnProductoSeleccionar.Click

        If Me.btnProductoSeleccionar.Text = "Desmarcar Todo" Then

            For Each row As DataRow In TBProductos.Rows
                row("ACTIVO") = False
            Next

            Me.btnProductoSeleccionar.Text = "Marcar Todo"

        Else

            For Each row As DataRow In TBProductos.Rows
                row("ACTIVO") = True
            Next

            Me.btnProductoSeleccionar.Text = "Desmarcar Todo"

        End If

    End Sub

    ''' <summary>
    ''' Imports product rows in two passes. The first updates every existing row with a matching
    ''' code, and the second adds the imported codes that matched nothing.
    ''' </summary>
    Private Sub btnProductoImportar_Click(sender As Object, e As EventArgs) Handles btnProductoImportar.Click

        Dim f As New MotorPromocionesImportar
        f.Entity = "Producto"
        f.ShowDialog()

        If f.Tag = 1 Then

            Dim tmp = f.Tabla
            Dim nuevFilaTemp As DataRow

            ' CONDICION marks each imported row. It starts as "NO" and becomes "OK" once a
            ' matching TBProductos row is updated, and only the "NO" rows are added afterwards.
            tmp.Columns.Add("CONDICION")
            For Each row As DataRow In tmp.Rows
                row("CONDICION") = "NO"

                Dim ra() = TBProductos.Select("CODIGO_PRODUCTO='" & row("CODIGO_PRODUCTO") & "'")
                For Each Fila As DataRow In ra

                    ' The "L" flag is checked before "O". With "L" only the discount is taken and
                    ' the offer price becomes 0, with "O" it is the other way round, and with
                    ' neither both become 0.
                    If chkFlagListaPrecio.EditValue = "L" Then
                        Fila("DESCUENTO") = row("DESCUENTO")
                        Fila("PRECIO_OFERTA") = "0"

                    ElseIf chkFlagPrecioOferta.EditValue = "O" Then
                        Fila("DESCUENTO") = "0"
                        Fila("PRECIO_OFERTA") = row("PRECIO_OFERTA")

                    Else
                        Fila("DESCUENTO") = "0"
                        Fila("PRECIO_OFERTA") = "0"
                    End If

                    row("CONDICION") = "OK"
                Next

            Next

            Dim filostmp() = tmp.Select("CONDICION='NO'")

            For Each fila As DataRow In filostmp

                If chkFlagListaPrecio.EditValue = "L" Then
                    ' Imported rows are added already checked (ACTIVO True), with an empty name
                    ' that the lookup below fills in when the code exists.
                    nuevFilaTemp = TBProductos.Rows.Add(Id, fila("CODIGO_PRODUCTO"), DBNull.Value, 0, fila("DESCUENTO"), 0, DBNull.Value, True)
                ElseIf chkFlagPrecioOferta.EditValue = "O" Then
                    nuevFilaTemp = TBProductos.Rows.Add(Id, fila("CODIGO_PRODUCTO"), DBNull.Value, 0, 0, fila("PRECIO_OFERTA"), DBNull.Value, True)
                Else
                    nuevFilaTemp = TBProductos.Rows.Add(Id, fila("CODIGO_PRODUCTO"), DBNull.Value, 0, 0, 0, DBNull.Value, True)
                End If

                Dim promProducto = Producto_BL.ObtenerLight(fila("CODIGO_PRODUCTO"))

                If Not IsNothing(promProducto) Then
                    nuevFilaTemp.Item("PRODUCTO") = promProducto.Producto
                    nuevFilaTemp.Item("COLECCION") = promProducto.Coleccion
                End If

            Next

            TBProductos.AcceptChanges()
        End If

    End Sub


    ''' <summary>
    ''' Same picker flow as btnProductoAgregar for TBProductosLN. Its rows hold only Id, code, name
    ''' and ACTIVO, and codes already listed are skipped.
    ''' </summary>
    Private Sub btnAgregarProdListaNegra_Click(sender As Object, e As EventArgs) Handles btnAgregarProdListaNegra.Click
        Dim seleccionados As ProductosInvetarios
        seleccionados = New ProductosInvetarios
        seleccionados.NoValidaStock = True
        seleccionados.flag_padre = "S"
        seleccionados.ShowDialog()

        If seleccionados.Tag = "1" Then

            For Each fila As DataRow In seleccionados.Filas
                If TBProductosLN.AsEnumerable.Where(Function(du) (du("CODIGO_PRODUCTO") = fila("codigo_producto"))).Count = 0 Then
                    TBProductosLN.Rows.Add(Id, fila("codigo_producto"), fila("producto"), False)
                End If
            Next
        End If

        Me.btnProductoSeleccionar.Text = "Marcar Todo"
    End Sub

    ''' <summary>
    ''' Deletes the unchecked rows of TBProductosLN with the same query-delete-accept loop used for
    ''' the other lists.
    ''' </summary>
    Private Sub btnEliminarProdListaNegra_Click(sender As Object, e As EventArgs) Handles btnEliminarProdListaNegra.Click
        Dim row = TBProductosLN.AsEnumerable.Where(Function(ec) (ec("ACTIVO") = False)).FirstOrDefault

        While Not IsNothing(row)
            row.Delete()
            TBProductosLN.AcceptChanges()
            row = TBProductosLN.AsEnumerable.Where(Function(ed) (ed("ACTIVO") = False)).FirstOrDefault
        End While
    End Sub

End Class
