' Partial form code that maintains a promotion's product black list and coordinates the
' white/black list choice with the promotion's other parameter checkboxes. Products arrive through
' an import dialog into TBProductosLN and leave through an Excel export of gvListaNegraProductos.
' A toggle button flips ACTIVO on every row, and a join counts codes shared with TBProductos. The
' checkbox handlers share isInicio and Tipo. Setting a radio's Checked inside one handler raises
' the other radio's handler, so the order of the assignments decides the final state of every
' flag.
#Region "Imports"
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Columns
Imports System.IO
#End Region

Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

#End Region

    '------------------------------------------------------------------------
    'TELVIZO5
    'Objetivo       :   Importar PRODUCTOS LISTA NEGRA DESDE EXCEL
    '------------------------------------------------------------------------    
    Private Sub btnImportarProdListaNegra_Click(sender As Object, e As EventArgs) Handles btnImportarProdListaNegra.Click

        ' The Using block disposes the dialog after its Tabla has been read; a Tag of 1 is the
        ' only result that imports anything.
        Using ImportarForm As New MotorPromocionesImportar

        ImportarForm.Entity = "Producto"
        ImportarForm.ShowDialog()

        If ImportarForm.Tag = 1 Then

            Dim data As DataTable = ImportarForm.Tabla
            Dim newRow As DataRow
            Dim newProducto As Producto_BE

            For Each drItem As DataRow In data.Rows

                ' Each imported code becomes a row with the form's Id and a DBNull name; the name
                ' is filled only when Producto_BL.ObtenerLight finds the product, otherwise it
                ' stays null.
                newRow = TBProductosLN.Rows.Add(Me.Id, drItem("CODIGO_PRODUCTO"), DBNull.Value, False)
                newProducto = Producto_BL.ObtenerLight(drItem("CODIGO_PRODUCTO"))

                If Not IsNothing(newProducto) Then
                    newRow("PRODUCTO") = newProducto.Producto
                End If

            Next

            ' AcceptChanges marks the imported rows as Unchanged, so they no longer show as Added
            ' to anything that reads the table's row states.
            TBProductosLN.AcceptChanges()

        End If

        End Using

    End Sub

    '------------------------------------------------------------------------
    'TELVIZO5
    'Objetivo       :   Exportar PRODUCTOS LISTA NEGRA A EXCEL
    '------------------------------------------------------------------------
    Private Sub btnExportarProdListaNegra_Click(sender As Object, e As EventArgs) Handles btnExportarProdListaNegra.Click

        ' GetTempFileName creates an empty temp file; the appended suffix gives a different path
        ' that ends in .xls, so the shell opens the exported file with the program associated with
        ' that extension.
        Dim directory As String = My.Computer.FileSystem.GetTempFileName() + "_MotorPromocionesProductosListaNegra.xls"
        Me.gvListaNegraProductos.ExportToXls(directory)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(directory)

    End Sub

    '------------------------------------------------------------------------
    'TELVIZO5
    'Objetivo       :   Marcar todos los productos en la lista negra
    '------------------------------------------------------------------------
    Private Sub btnMarcarTodosProdListaNegra_Click(sender As Object, e As EventArgs) Handles btnMarcarTodosProdListaNegra.Click

        If btnMarcarTodosProdListaNegra.Text = "Desmarcar Todo" Then

            For Each dr As DataRow In TBProductosLN.Rows
                dr("ACTIVO") = False
            Next

            btnMarcarTodosProdListaNegra.Text = "Marcar Todo"

        Else

            For Each dr As DataRow In TBProductosLN.Rows
                dr("ACTIVO") = True
            Next

            btnMarcarTodosProdListaNegra.Text = "Desmarcar Todo"

        End If


    End Sub

    Private Sub chkFlagListaNegraProductos_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkFlagListaProductos_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub gcListaNegraProductos_Click(sender As Object, e As EventArgs) Handles gcListaNegraProductos.Click

    End Sub
    ''' <summary>
    ''' Counts joined pairs, not distinct codes: a code present once in TBProductos and twice in
    ''' TBProductosLN adds 2. The Integer is returned boxed as Object.
    ''' </summary>
    Private Function CountMargeListaNegrayBlanca() As Object

        Dim nroProductosMerge As Integer = 0

        Dim result = From prd In TBProductos.AsEnumerable
            Join prdln In TBProductosLN.AsEnumerable
            On prd.Field(Of String)("CODIGO_PRODUCTO") Equals prdln.Field(Of String)("CODIGO_PRODUCTO")
            Select prd.Field(Of Int32)("ID")


        nroProductosMerge = result.Count

        Return nroProductosMerge

    End Function

    '------------------------------------------------------------------------
    'TELVIZO5
    'Parametro      :   Blanca
    'Objetivo       :   Seleccionar Tipo parametro
    '------------------------------------------------------------------------
    Private Sub chkListaProductos_CheckedChanged(sender As Object, e As EventArgs) Handles chkListaProductos.CheckedChanged

        ' Checking the list selects white first, which runs rbBlanca_CheckedChanged and locks the
        ' other flags. Unchecking clears both radios and re-enables flags according to Tipo.
        If chkListaProductos.Checked = True Then
            rbBlanca.Checked = True
            rbBlanca.Enabled = True
            rbNegra.Enabled = True
            rbNegra.Checked = False
        Else
            rbBlanca.Checked = False
            rbBlanca.Enabled = False
            rbNegra.Enabled = False
            rbNegra.Checked = False
            chkFlagCategorias.Enabled = True
            chkFlagTemporadas.Enabled = True
            chkFlagTipoProducto.Enabled = True
            If Tipo <> "Descuento 2do Producto" Then
                chkFlagMarca.Enabled = True
                chkFlagDNI.Enabled = True
                chkFlagAcumulaPuntos.Enabled = True
            End If
            ' For "Descuento 3Grupos" this block overrides the enables set just above, leaving
            ' only categories, seasons and the list checkbox usable.
            If Tipo = "Descuento 3Grupos" Then
                chkFlagCategorias.Enabled = True
                chkFlagMarca.Enabled = False
                chkFlagTemporadas.Enabled = True
                chkFlagTipoProducto.Enabled = False
                chkFlagAcumulaPuntos.Enabled = False
                chkListaProductos.Enabled = True
                chkFlagConvenios.Enabled = False
                chkFlagDNI.Enabled = False
                chkFlagGlobal.Enabled = False
                chkFlagCombos.Enabled = False
                chkFlagGrupo.Enabled = False
                chkFlagManual.Enabled = False
            End If

        End If

    End Sub

    '------------------------------------------------------------------------
    'TELVIZO5
    'Parametro      :   Blanca
    'Objetivo       :   Seleccionar tipo parametro desbloquer items bd
    '------------------------------------------------------------------------
    Private Sub rbBlanca_CheckedChanged(sender As Object, e As EventArgs) Handles rbBlanca.CheckedChanged

        ' White is exclusive: while the list is active, the price-list and offer-price flags are
        ' enabled but reset to unchecked, and every other flag is disabled and unchecked. The
        ' warning is skipped while isInicio is True.
        If rbBlanca.Checked = True Then
            rbNegra.Checked = False
            If chkListaProductos.Checked = True Then
                If isInicio = False Then
                    AlertControl1.Show(Me, "Advertencia", "Si selecciona Lista Blanca de Productos, no puede seleccionar ningún otro Parámetro", "OK", My.Resources.warning1)
                End If
                chkFlagListaPrecio.Enabled = True
                chkFlagPrecioOferta.Enabled = True
                chkFlagListaPrecio.Checked = False
                chkFlagPrecioOferta.Checked = False
                BloquearDesbloquearCheckBox(False)

            Else
                chkFlagListaPrecio.Enabled = False
                chkFlagPrecioOferta.Enabled = False
                chkFlagListaPrecio.Checked = False
                chkFlagPrecioOferta.Checked = False
                ' While loading with the list inactive, this only disables the flags;
                ' BloquearDesbloquearCheckBox unchecks nothing when chkListaProductos is
                ' unchecked.
                If isInicio = True Then
                    BloquearDesbloquearCheckBox(False)
                End If
            End If
        Else
            ' Unchecking white while the list is active forces black on, so one of the two always
            ' stays selected; rbNegra_CheckedChanged does the mirror of this.
            If chkListaProductos.Checked = True Then
                chkFlagListaPrecio.Enabled = False
                chkFlagPrecioOferta.Enabled = False
                chkFlagListaPrecio.Checked = False
                chkFlagPrecioOferta.Checked = False
                rbNegra.Checked = True
            End If
        End If

    End Sub

    '------------------------------------------------------------------------
    'TELVIZO5
    'Parametro      :   Negra
    'Objetivo       :   Seleccionar tipo parametro desbloquer items bd
    '------------------------------------------------------------------------
    Private Sub rbNegra_CheckedChanged(sender As Object, e As EventArgs) Handles rbNegra.CheckedChanged
        If rbNegra.Checked = True Then
            rbBlanca.Checked = False
            ' Black needs at least one more parameter, so the flags are enabled without changing
            ' whether they are checked. During loading they are enabled even when the list is
            ' inactive.
            If chkListaProductos.Checked = True And isInicio = False Then
                If isInicio = False Then
                    AlertControl1.Show(Me, "Advertencia", "Si selecciona Lista Negra de Productos, debe seleccionar otro Parámetro adicional", "OK", My.Resources.warning)
                End If
                BloquearDesbloquearCheckBox(True)
            Else
                If isInicio = True Then
                    BloquearDesbloquearCheckBox(True)
                End If
            End If
        Else
            If chkListaProductos.Checked = True Then
                rbBlanca.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets Enabled on the seven parameter flags and, only in white mode (list active and black not
    ''' selected), sets Checked to the same value. Called with False from the white handler, all
    ''' seven end up disabled and unchecked; the Global, Combos, Grupo and Manual flags are left
    ''' untouched.
    ''' </summary>
    Private Sub BloquearDesbloquearCheckBox(value As Boolean)
        chkFlagCategorias.Enabled = value
        chkFlagMarca.Enabled = value
        chkFlagTemporadas.Enabled = value
        chkFlagTipoProducto.Enabled = value
        chkFlagDNI.Enabled = value
        chkFlagAcumulaPuntos.Enabled = value
        chkFlagConvenios.Enabled = value
        If chkListaProductos.Checked = True Then
            If rbNegra.Checked = False Then
                chkFlagCategorias.Checked = value
                chkFlagMarca.Checked = value
                chkFlagTemporadas.Checked = value
                chkFlagTipoProducto.Checked = value
                chkFlagDNI.Checked = value
                chkFlagAcumulaPuntos.Checked = value
                chkFlagConvenios.Checked = value
            End If
        End If
    End Sub

 
    Private Sub gvLinea_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLinea.CellValueChanging
        If e.Column.FieldName = "Descuento" Then
            ' The filter quotes both keys as strings. For example, a focused row with idlinea 5
            ' and IDCATEGORIA 2 gives "idlinea='5' and idcategoria='2'".
            Dim thisdrv As DataRow() = TBLineas.Select("idlinea='" & gvLinea.GetFocusedRowCellValue("idlinea") & "' and idcategoria='" & gvLinea.GetFocusedRowCellValue("IDCATEGORIA") & "'")
            Dim newdrv As DataRow
            ' Each match writes its stored DESCUENTO into the focused cell, so the last match
            ' wins; with no match the cell is not touched.
            For Each newdrv In thisdrv
                gvLinea.SetFocusedRowCellValue("Descuento", newdrv("DESCUENTO"))
            Next
        End If
    End Sub
End Class
