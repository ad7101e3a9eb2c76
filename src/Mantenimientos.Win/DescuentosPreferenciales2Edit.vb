' Edit form for one preferential-discount record, with brand discounts, per-brand category
' discounts and item-characteristic rows. It loads the record and three tables from
' DescuentosPreferenciales_BL, binds them to grids and keeps them in form fields while the user
' edits. On save, guardar runs validar, then preparar, which calls fillBE and turns the tables
' into lists on BE before calling nuevo or actualizar. Id must be set before the form loads,
' because inicio reads it to choose between a new and an existing record. A nonzero brand discount
' makes FiltraCategoria zero that brand's category discounts, and a nonzero category discount
' zeroes the selected brand's discount.
Option Explicit On
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class DescuentosPreferenciales2Edit

    Private BE As New DescuentosPreferenciales_BE
    ''' <summary>
    ''' With As New on the shared declaration, each name gets its own DataTable. TB has one row per
    ''' brand (codigo_marca, porc_descuento), TBCategorias has one row per brand/category pair, and
    ''' TBTmpCategorias is the catalog of commercial categories used to seed those pairs.
    ''' </summary>
    Private TB, TBCategorias, TBTmpCategorias As New DataTable
    Private BL As New DescuentosPreferenciales_BL

    ''' <summary>
    ''' Rows of IDCARACTERISTICA, IDITEM and IDPERSONA, bound to gcCategoriasItem and sent as
    ''' marca_categoria_item on save.
    ''' </summary>
    Private TBCaracteristicas As New DataTable

#Region "Atributos"
    ''' <summary>
    ''' Zero means a new record; any other value loads that record and makes guardar update it.
    ''' </summary>
    Public Property Id() As Integer

#End Region
#Region "Procedimientos Generador"
    ''' <summary>
    ''' Fills the brand combo and category catalog, then loads the three tables. For a new record it
    ''' passes 0, so the grids still get their tables. For an existing record it loads BE first so
    ''' fillForm can copy it into the controls.
    ''' </summary>
    Public Sub inicio()
        Try
            cboMarcas.DataSource = Marca_BL.Lista_CB(False, True)
            TBTmpCategorias = FamiliaCategoria_BL.Lista_CB("flag_categoria_comercial='S'")
            If Id = 0 Then
                ' New records start with the active flag set to "01".
                chkActivo.EditValue = "01"
                TB = BL.traerDesctosPorMarca(0)
                TBCategorias = BL.traerDesctosPorMarcaCategoria(0)
                TBCaracteristicas = BL.traerDesctosPorCategoria(0)
                gcCategoriasItem.DataSource = TBCaracteristicas

            Else
                BE = BL.traerPorID(Id)
                TB = BL.traerDesctosPorMarca(Id)
                TBCategorias = BL.traerDesctosPorMarcaCategoria(Id)
                TBCaracteristicas = BL.traerDesctosPorCategoria(Id)
                gcCategoriasItem.DataSource = TBCaracteristicas
                fillForm()

            End If

            gcPrincipal.DataSource = TB
            ' Enables or disables the brand and category grids from the per-store checkbox, whose
            ' value may have just come from fillForm.
            ConfiguraPorTienda(chkPorSucursales.EditValue)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each BE property into the control whose Tag equals the property name.
    ''' UC_Buscador_Nuevo controls get the value through codigo, and the rest through editvalue.
    ''' Only controls directly on the form are scanned, and the Exit For stops at the first matching
    ''' control for each property.
    ''' </summary>
    Public Sub fillForm()
        Dim props As Reflection.PropertyInfo() = BE.GetType().GetProperties()

        For Each prop As Reflection.PropertyInfo In props

            ' ctr is late-bound, so tag, editvalue and codigo are resolved at run time for
            ' whatever control type matched.
            For Each ctr In Me.Controls
                If TypeOf ctr Is DevExpress.XtraEditors.CheckEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.LookUpEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.SimpleButton _
                Or TypeOf ctr Is DevExpress.XtraEditors.DateEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.SpinEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.TextEdit Then
                    If prop.Name = ctr.tag Then
                        ctr.editvalue = prop.GetValue(BE, Nothing)
                        Exit For
                    End If
                ElseIf TypeOf ctr Is UC_Buscador_Nuevo Then
                    If prop.Name = ctr.tag Then
                        ctr.codigo = prop.GetValue(BE, Nothing)
                        Exit For
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Reverse of fillForm: writes control values back into BE by matching Tag to the property
    ''' name. preparar calls it before building the lists.
    ''' </summary>
    Public Sub fillBE()

        Dim props As Reflection.PropertyInfo() = BE.GetType().GetProperties()

        For Each prop As Reflection.PropertyInfo In props

            For Each ctr In Me.Controls
                If TypeOf ctr Is DevExpress.XtraEditors.CheckEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.LookUpEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.SimpleButton _
                Or TypeOf ctr Is DevExpress.XtraEditors.DateEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.SpinEdit _
                Or TypeOf ctr Is DevExpress.XtraEditors.TextEdit Then
                    If prop.Name = ctr.tag Then
                        prop.SetValue(BE, ctr.editvalue, Nothing)
                        Exit For
                    End If
                End If
                If TypeOf ctr Is UC_Buscador_Nuevo Then
                    If prop.Name = ctr.tag Then
                        ' CInt throws on a codigo that cannot be converted, and guardar's Catch
                        ' then shows the error.
                        prop.SetValue(BE, CInt(ctr.codigo), Nothing)
                        Exit For
                    End If
                End If
            Next
        Next
    End Sub

    Public Sub producto()

    End Sub

    Public Sub eliminar()

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True when the save must stop, after showing the reason, and False when the data
    ''' passes. Callers read True as "invalid".
    ''' </summary>
    Public Function validar() As Boolean
        Dim validacion As Boolean = False

        'valida marcas
        If TB.AsEnumerable.Where(Function(row) IsDBNull(row("codigo_marca"))).Any Then
            ' Any brand row still without a brand blocks the save, for example a row added by
            ' btnAgregar2 and left blank.
            AlertControl1.Show(Me, "Denegado", "Falta ingresar marcas", "", My.Resources.problema)
            Return True
        End If

        Dim continuar = True

        'Valida que todas las marcas tengan ingresado un porcentaje
        For Each row In TB.AsEnumerable
            ' A brand at exactly 0% needs every one of its categories to carry a nonzero %. For
            ' example, brand 5 at 0% with categories at 10% and null is rejected. Brands with a
            ' null % are skipped.
            If Not IsDBNull(row("porc_descuento")) AndAlso row("porc_descuento") = 0 Then
                'verificar que cada categoria tenga un %
                For Each cat In TBCategorias.AsEnumerable.Where(Function(catRow) catRow("codigo_marca") = row("codigo_marca"))
                    If IsDBNull(cat("porc_descuento")) OrElse cat("porc_descuento") = 0 Then
                        'todas las categorias deben tener %
                        continuar = False
                        ' Leaves only the category loop; the brand loop keeps going, but continuar
                        ' stays False.
                        Exit For
                    End If
                Next

            End If
        Next

        If Not continuar Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar todos los porcentajes de descuento en todas las categorias", "", My.Resources.problema)
            Return True
        End If

        Return validacion
    End Function


    ''' <summary>
    ''' Validates, builds BE, then inserts or updates depending on Id. The form closes only when the
    ''' business call returns True, and it leaves Tag as "1", which separates a successful save from
    ''' a close through salir.
    ''' </summary>
    Public Sub guardar()
        Try
            If validar() Then Exit Sub
            preparar()
            If Id = 0 Then
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado", "Intentelo mas tarde.", "", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Builds BE for saving: control values first, then one MarcasBE per brand row. Each brand is
    ''' followed by its category rows, and then all characteristic rows are added, replacing the
    ''' three list properties on BE.
    ''' </summary>
    Public Sub preparar()
        fillBE()

        Dim Marcas = New List(Of DescuentosPreferenciales_BE.MarcasBE)
        Dim MarcaCategorias = New List(Of DescuentosPreferenciales_BE.MarcaCategoriaBE)
        Dim MarcaCategoriasItem = New List(Of DescuentosPreferenciales_BE.MarcasCategoriaItemBE)

        'para cada marca agrega registros
        For Each row As DataRow In TB.Rows
            Dim MarcasBE As New DescuentosPreferenciales_BE.MarcasBE
            MarcasBE.codigo_marca = row("codigo_marca")
            MarcasBE.porc_descuento = row("porc_descuento")
            Marcas.Add(MarcasBE)

            ' Categories are matched to the brand by codigo_marca, so category rows of brands
            ' removed from TB are not sent.
            For Each cat In TBCategorias.AsEnumerable.Where(Function(catRow) catRow("codigo_marca") = row("codigo_marca"))
                Dim catBE = New DescuentosPreferenciales_BE.MarcaCategoriaBE
                catBE.codigo_marca = cat("codigo_marca")
                catBE.idcategoria = cat("idcategoria")
                ' A null category discount is saved as 0.
                catBE.porc_descuento = IIf(IsDBNull(cat("porc_descuento")), 0, cat("porc_descuento"))

                MarcaCategorias.Add(catBE)
            Next
        Next

        ' Each characteristic row is converted with CInt, so all three ids must hold numbers.
        For Each ItemRow As DataRow In TBCaracteristicas.Rows
            Dim itemBE = New DescuentosPreferenciales_BE.MarcasCategoriaItemBE
            itemBE.IDCARACTERISTICA = CInt(ItemRow("IDCARACTERISTICA"))
            itemBE.IDITEM = CInt(ItemRow("IDITEM"))
            itemBE.IDPERSONA = CInt(ItemRow("IDPERSONA"))
            MarcaCategoriasItem.Add(itemBE)
        Next

        BE.marcas = Marcas
        BE.marca_categoria = MarcaCategorias
        BE.marca_categoria_item = MarcaCategoriasItem

    End Sub

    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region
#Region "Eventos"

    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

#End Region

#Region "Eventos tienda"

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles chkPorSucursales.CheckedChanged
        ConfiguraPorTienda(chkPorSucursales.EditValue)

    End Sub

    ''' <summary>
    ''' Only the value "S" enables the brand and category grids and their add/remove buttons; any
    ''' other value disables them. The characteristic grid is not affected.
    ''' </summary>
    Private Sub ConfiguraPorTienda(porTienda As String)
        If porTienda = "S" Then
            gcPrincipal.Enabled = True
            gcCategorias.Enabled = True
            btnAgregar2.Enabled = True
            btnEliminar2.Enabled = True

        Else
            'deshabilitar opciones
            gcPrincipal.Enabled = False
            gcCategorias.Enabled = False
            btnAgregar2.Enabled = False
            btnEliminar2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Adds a brand row at 0% with no brand yet; validar refuses to save until the brand is filled
    ''' in. AcceptChanges marks the row as unchanged in the table.
    ''' </summary>
    Private Sub btnAgregar2_Click(sender As Object, e As EventArgs) Handles btnAgregar2.Click
        Dim row As DataRow = TB.NewRow

        row("porc_descuento") = 0.0
        TB.Rows.Add(row)
        TB.AcceptChanges()
        gcPrincipal.Update()

    End Sub

    ''' <summary>
    ''' Removes the selected brand rows after confirmation, together with every category row of the
    ''' focused brand.
    ''' </summary>
    Private Sub btnEliminar2_Click(sender As Object, e As EventArgs) Handles btnEliminar2.Click

        If gvPrincipal.GetSelectedRows.Length > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)

                'eliminar categorias tambien
                Dim idMarca As Integer = 0
                ' The brand id is read before DeleteSelectedRows, because afterwards the row is no
                ' longer available to the view.
                If Not IsDBNull(gvPrincipal.GetFocusedRowCellValue("codigo_marca")) Then
                    idMarca = gvPrincipal.GetFocusedRowCellValue("codigo_marca")
                End If

                gvPrincipal.DeleteSelectedRows()
                TB.AcceptChanges()

                If idMarca > 0 Then
                    'borrar cats
                    For Each row In TBCategorias.Select("CODIGO_MARCA = " & idMarca)
                        TBCategorias.Rows.Remove(row)
                    Next
                    TBCategorias.AcceptChanges()
                End If

                gvPrincipal.RefreshData()
                gvCategorias.RefreshData()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub gvPrincipal_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvPrincipal.FocusedRowChanged
        FiltraCategoria(e.FocusedRowHandle)

    End Sub


    Private Sub gvPrincipal_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvPrincipal.RowUpdated
        FiltraCategoria(e.RowHandle)
    End Sub

    ''' <summary>
    ''' Runs whenever a brand row gets focus or is edited. For that brand it adds any catalog
    ''' category missing from TBCategorias at 0%. If the brand's own % is nonzero, it resets the
    ''' existing category %s to 0, so brand and category discounts stay exclusive. For example,
    ''' brand 7 at 15% with category 3 at 5% leaves category 3 at 0%. It then filters the category
    ''' grid to that brand.
    ''' </summary>
    Private Sub FiltraCategoria(rowHandle As Integer)
        'obtener val porc descuento de tienda
        Dim codMarca As Integer = 0
        Dim agregar As Boolean = False

        ' If the handle has no row or the brand is null, codMarca stays 0, nothing is added and
        ' the filter becomes [codigo_marca] = 0.
        If Not IsNothing(gvPrincipal.GetRow(rowHandle)) Then
            If Not IsDBNull(gvPrincipal.GetRow(rowHandle)("CODIGO_MARCA")) Then
                codMarca = gvPrincipal.GetRow(rowHandle)("CODIGO_MARCA")
            End If
            'comprobar si aun no hay cats cargadas con marcas ingresadas, agregar cats
            If Not IsDBNull(gvPrincipal.GetRow(rowHandle)("porc_descuento")) AndAlso gvPrincipal.GetRow(rowHandle)("porc_descuento") <> 0 Then
                agregar = True
            Else
                agregar = False
            End If

        End If

        If codMarca > 0 Then
            'si esta vacia la categoria
            For Each cat As DataRow In TBTmpCategorias.Rows
                Dim marcaCat = TBCategorias.AsEnumerable.Where(Function(row) (row("CODIGO_MARCA") = codMarca And row("IDCATEGORIA") = cat("IDCATEGORIA"))).FirstOrDefault

                ' New category rows start at 0%, and validar then requires them to be filled when
                ' the brand itself is at 0%.
                If IsNothing(marcaCat) Then
                    'agregar
                    Dim nuevaCat = TBCategorias.NewRow
                    nuevaCat("CODIGO_MARCA") = codMarca
                    nuevaCat("IDCATEGORIA") = cat.Field(Of Integer)("IDCATEGORIA")
                    nuevaCat("CATEGORIA") = cat.Field(Of String)("CATEGORIA")
                    nuevaCat("porc_descuento") = 0
                    TBCategorias.Rows.Add(nuevaCat)

                Else
                    If agregar Then
                        marcaCat("porc_descuento") = 0
                    End If

                End If

            Next

        End If

        gcCategorias.DataSource = TBCategorias

        'categoria
        gvCategorias.ActiveFilterString = "[codigo_marca] = " & codMarca.ToString
        gvCategorias.ActiveFilterEnabled = True
        gvCategorias.RefreshData()

    End Sub

#End Region

#Region "Eventos categorias"
    ''' <summary>
    ''' Mirror of FiltraCategoria's rule: a nonzero category discount sets the first selected brand
    ''' row's discount to 0. A null or zero category value changes nothing.
    ''' </summary>
    Private Sub gvCategorias_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvCategorias.RowUpdated

        If Not IsNothing(gvCategorias.GetRow(e.RowHandle)) Then

            If Not IsDBNull(gvCategorias.GetRow(e.RowHandle)("PORC_DESCUENTO")) Then

                'hay detalle seleccionado y si el descuento de la cat es distinto de 0, el detalle que esta seleccionado
                If gvCategorias.GetRow(e.RowHandle)("PORC_DESCUENTO") <> 0 And gvPrincipal.GetSelectedRows.Length > 0 Then

                    'if detalle esta cargado
                    If Not IsNothing(gvPrincipal.GetRow(gvPrincipal.GetSelectedRows(0))) Then
                        gvPrincipal.GetRow(gvPrincipal.GetSelectedRows(0))("porc_descuento") = 0
                        'limpia el valor de porc descuento

                    End If

                End If

            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Adds one characteristic row from the first row of each lookup control's Tabla, tagged with
    ''' the current Id (0 for a new record). It then clears both lookups for the next entry. Nothing
    ''' is added until an item is chosen.
    ''' </summary>
    Private Sub btnAgregarCaracteristica_Click(sender As Object, e As EventArgs) Handles btnAgregarCaracteristica.Click
        Try
            If Val(cboItemsCaracteristicas.Codigo) <> 0 Then
                Dim row As DataRow = TBCaracteristicas.NewRow
                row("iditem") = (cboItemsCaracteristicas.Tabla.Rows(0)("iditem"))
                row("item") = (cboItemsCaracteristicas.Tabla.Rows(0)("item"))
                row("caracteristica") = (cboCaracteristicas.Tabla.Rows(0)("caracteristica"))
                row("idcaracteristica") = (cboCaracteristicas.Tabla.Rows(0)("idcaracteristica"))
                row("idpersona") = Id
                TBCaracteristicas.Rows.Add(row)
                gcCategoriasItem.DataSource = TBCaracteristicas
                gvCategoriasItem.BestFitColumns()
                cboCaracteristicas.Limpiar()
                cboItemsCaracteristicas.Limpiar()
                cboCaracteristicas.Focus()
            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Item.", "", My.Resources.problema)
                cboItemsCaracteristicas.Focus()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", ex.Message, "Error", My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Limits the item lookup to items of the chosen characteristic. CLng(Val(...)) turns the code
    ''' into whole-number text for the filter.
    ''' </summary>
    Private Sub cboCaracteristicas_Actualizado(Valor As String) Handles cboCaracteristicas.Actualizado
        If Val(cboCaracteristicas.Codigo) <> 0 Then
            cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & CLng(Val(cboCaracteristicas.Codigo)).ToString()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected characteristic rows after confirmation. It then removes any remaining
    ''' rows with the same characteristic, item and current Id, and reruns FiltraCategoria for the
    ''' selected brand.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If gvCategoriasItem.GetSelectedRows.Length > 0 Then
            If MessageBox.Show("Eliminar el Registro", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                AlertControl1.Show(Me, "Eliminado", "Se elimino el Registro", "ok", My.Resources.ok)

                'eliminar categorias tambien es eliminado el item
                Dim idCaracteristica As Integer = 0
                Dim idItem As Integer = 0
                Dim idPersona As Integer = Me.Id

                ' The ids come from the focused row, read before deletion. IDITEM is taken only
                ' when IDCARACTERISTICA is present, otherwise both stay 0 and the extra removal is
                ' skipped.
                If Not IsDBNull(gvCategoriasItem.GetFocusedRowCellValue("IDCARACTERISTICA")) Then
                    idCaracteristica = gvCategoriasItem.GetFocusedRowCellValue("IDCARACTERISTICA")
                    idItem = gvCategoriasItem.GetFocusedRowCellValue("IDITEM")
                End If

                gvCategoriasItem.DeleteSelectedRows()
                TBCaracteristicas.AcceptChanges()

                If idCaracteristica > 0 Then
                    'borrar cats
                    For Each row In TBCaracteristicas.Select("IDCARACTERISTICA = " & idCaracteristica & " and  IDITEM=" & idItem & " and IDPERSONA=" & idPersona)
                        TBCaracteristicas.Rows.Remove(row)

                    Next
                    TBCaracteristicas.AcceptChanges()
                End If

                gvCategoriasItem.RefreshData()
                gvCategoriasItem.RefreshData()

                'Se deseleccionan todas las filas -->> Necesita refrescar los descuentos de las categorias
                If gvPrincipal.GetSelectedRows.Length > 0 Then
                    ' If that brand's % is nonzero, this also resets its category discounts to 0,
                    ' as FiltraCategoria does on focus.
                    FiltraCategoria(gvPrincipal.GetSelectedRows(0))
                End If

            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

End Class
