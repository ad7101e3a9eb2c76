' Holds the edit form's save path: the Save button runs Guardar, which commits the focused row of
' every grid into its table, runs Validar, fills BE through Preparar, and then creates or updates
' the promotion through BL depending on Id. Validar walks its rules in a fixed order and stops at
' the first one that fails, showing a "Denegado" alert and usually switching to the tab that needs
' fixing. The category grids drive their line grids: focusing a category filters the lines to that
' category, and ticking or unticking a category's ACTIVO ticks or unticks every line then shown.
' The checkbox editors post each change at once, so this cascade and the later checks work on
' up-to-date table data.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "FUNCIONES"
    ''' <summary>
    ''' Returns True when the form is NOT fit to save and False when every rule passes, so callers
    ''' must read True as "stop". Only the first failing rule is reported; later rules are not
    ''' evaluated, so the order of the blocks decides which message the user sees first.
    ''' </summary>
    Public Function Validar() As Boolean
        Dim resultado As String

        ' Under VB's loose comparison an empty text also equals Nothing, so a blank description is
        ' rejected here as well as an unset one.
        If txtDescripcion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado",
                                          "Debe ingresar Descripción",
                                          "",
                                          My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageGeneral
            txtDescripcion.Focus()

            Return True
        End If

        If cbTipoPromocion.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado",
                                          "Debe ingresar Tipo Promoción",
                                          "",
                                          My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageGeneral
            cbTipoPromocion.Focus()

            Return True
        End If

        ' A DNI row counts as invalid when its MARGEN is negative, for example -1; one such row
        ' anywhere in TBDNI blocks saving.
        If TBDNI.AsEnumerable.Where(Function(DG As DataRow) DG("MARGEN") < 0).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Existen DNI no válidos",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageDNI
            gcDNI.Focus()

            Return True
        End If

        If TBDNI.AsEnumerable.Where(Function(DG As DataRow) DG("MARGEN") < 0).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Existen DNI no válidos",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageDNI
            gcDNI.Focus()

            Return True
        End If

        ' A code with no product has no PRODUCTO (null, whose ToString is an empty string): the picker, a typed code and the import
        ' fill it only for a product found.
        If TBProductos.AsEnumerable.Where(Function(DG As DataRow) DG("PRODUCTO").ToString = "").Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Existen Códigos de Producto no válidos",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageListaProductos
            gcListaProductos.Focus()

            Return True
        End If

        ' Same rule as the product list above, applied to the blacklist table and its own tab and
        ' grid.
        If TBProductosLN.AsEnumerable.Where(Function(DG As DataRow) DG("PRODUCTO").ToString = "").Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Existen Códigos de Producto no válidos",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageListaNegra
            gcListaNegraProductos.Focus()

            Return True
        End If

        ' Runs only when neither the product-type flag nor the whitelist radio is chosen. The
        ' message then depends on the blacklist radio: with it chosen the user is asked for an
        ' "additional" parameter, otherwise for any parameter.
        If chkFlagTipoProducto.Checked = False Then
            If rbBlanca.Checked = False Then
                resultado = String.Empty
                If rbNegra.Checked = True Then
                    resultado = "Debe seleccionar al menos un paràmetro adicional"
                Else
                    resultado = "Debe seleccionar al menos un parametro"
                End If
                ' Rejects when every listed flag is off. Example: blacklist chosen and no flag
                ' ticked gives the "paràmetro adicional" message; nothing chosen at all gives the
                ' plain one.
                If chkFlagAcumulaPuntos.Checked = False AndAlso chkFlagCategorias.Checked = False AndAlso chkFlagDNI.Checked = False AndAlso chkFlagConvenios.Checked = False AndAlso chkFlagMarca.Checked = False AndAlso chkFlagTemporadas.Checked = False AndAlso chkFlagTipoProducto.Checked = False AndAlso chkFlagCombos.Checked = False AndAlso chkFlagManual.Checked = False AndAlso chkFlagGrupo.Checked = False Then
                    AlertControl1.Show(Me, "Denegado",
                                         resultado,
                                         "",
                                         My.Resources.problema)

                    XtraTabControl1.SelectedTabPage = pageParametros

                    Return True
                End If
            End If
        End If

        If chkFlagGlobal.Checked = True Then
            ' With the global flag on, saving is refused only if FLAG_X_DNI holds "S" and none of
            ' the DNI, agreement, generic-voucher or automatic-voucher flags is ticked.
            If chkFlagDNI.Checked = False And chkFlagConvenios.Checked = False And chkFlagValeGenerico.Checked = False And chkFlagValeAutomatico.Checked = False And FLAG_X_DNI = "S" Then
                AlertControl1.Show(Me, "Denegado",
                                             "Debe seleccionar al menos un parametro",
                                             "",
                                             My.Resources.problema)

                XtraTabControl1.SelectedTabPage = pageParametros

                Return True
            End If
        End If

        ' A ticked generic voucher needs its code; the check is only reached once the flag rules
        ' above have passed.
        If chkFlagValeGenerico.Checked And txtCodigoValeGenerico.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe Ingresar el Código para el Vale Genérico",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageParametros

            Return True
        End If

        ' Accumulating points cannot be the only criterion: at least one of categories, DNI,
        ' agreements, brand, seasons or product type must also be ticked.
        If chkFlagAcumulaPuntos.Checked AndAlso chkFlagCategorias.Checked = False AndAlso chkFlagDNI.Checked = False AndAlso chkFlagConvenios.Checked = False AndAlso chkFlagMarca.Checked = False AndAlso chkFlagTemporadas.Checked = False AndAlso chkFlagTipoProducto.Checked = False Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos otro parametro",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageParametros

            Return True
        End If

        ' Seasons checked means at least one row of TBTemporadas must have ACTIVO True; rows
        ' merely present but unticked do not count.
        If chkFlagTemporadas.Checked AndAlso Not TBTemporadas.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos una Temporada",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageParametros

            Return True
        End If

        If chkFlagTipoProducto.Checked AndAlso Not TBTipoProducto.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos un Tipo Producto",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageParametros

            Return True
        End If

        ' With product type on, one of the two purchase-type radios must be chosen. This rule
        ' leaves the current tab as it is.
        If chkFlagTipoProducto.Checked And rbBlancaTipoCompra.Checked = False And rbNegraTipoCompra.Checked = False Then
            AlertControl1.Show(Me, "Denegado",
                                           "Debe seleccionar al menos un paràmetro adicional",
                                           "",
                                           My.Resources.problema)
            Return True
        End If

        ' Unlike the rules around it, this one does not depend on any flag: every promotion needs
        ' at least one active branch.
        If Not TBListaSucursales.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos una Sucursal",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageSucursal

            Return True
        End If

        ' Only the category rows are tested here; a category with ACTIVO True passes even if its
        ' lines were unticked afterwards.
        If chkFlagCategorias.Checked AndAlso Not TBCategorias.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos una Categoría Linea",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageCategoriaLinea

            Return True
        End If

        If chkFlagCategorias2.Checked AndAlso Not TBCategorias2.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos una Categoría Linea 2",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageCategoriaLinea2

            Return True
        End If

        ' For DNI and the agreement, combo and group lists that follow, any row counts, with no
        ' ACTIVO test, so an empty table is the only failure.
        If chkFlagDNI.Checked AndAlso Not TBDNI.AsEnumerable.Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos un DNI",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageDNI

            Return True
        End If

        If chkFlagConvenios.Checked AndAlso Not TBConvenios.AsEnumerable.Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe ingresar al menos un Convenio",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageConvenios

            Return True
        End If

        If chkFlagCombos.Checked AndAlso Not TBCombo.AsEnumerable.Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe ingresar al menos un Combo",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageCombos

            Return True
        End If

        ' A group promotion needs categories, a product list or seasons alongside it, tested
        ' before the group table itself must be non-empty.
        If chkFlagGrupo.Checked = True Then
            If chkFlagCategorias.Checked = False And chkListaProductos.Checked = False And chkFlagTemporadas.Checked = False Then
                AlertControl1.Show(Me, "Denegado",
                                             "Debe seleccionar al menos un parametro",
                                             "",
                                             My.Resources.problema)

                XtraTabControl1.SelectedTabPage = pageParametros

                Return True
            End If
        End If

        If chkFlagGrupo.Checked AndAlso Not TBGrupo.AsEnumerable.Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe ingresar al menos un Grupo",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageCombos

            Return True
        End If

        If chkFlagMarca.Checked AndAlso Not TBListaMarcas.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos una Marca",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageMarca

            Return True
        End If

        ' Agreements also need an active payment method; the agreement rows were already required
        ' to exist above.
        If chkFlagConvenios.Checked AndAlso Not TBListaFormaPago.AsEnumerable.Where(Function(DG As DataRow) DG("ACTIVO") = True).Any = True Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos una forma de pago",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageParametros

            Return True
        End If

        If rbBlanca.Checked AndAlso Not TBProductos.AsEnumerable.Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos un Código Producto",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageListaProductos

            Return True
        End If

        If rbNegra.Checked AndAlso Not TBProductosLN.AsEnumerable.Any Then
            AlertControl1.Show(Me, "Denegado",
                                         "Debe seleccionar al menos un Código Producto",
                                         "",
                                         My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageListaNegra

            Return True
        End If

        ' A count above zero from CountMargeListaNegrayBlanca blocks saving, reported as products
        ' found on both the blacklist and the whitelist; it is checked last, after both lists were
        ' required to be non-empty when their radio is chosen.
        If CountMargeListaNegrayBlanca() > 0 Then
            AlertControl1.Show(Me, "Denegado",
                          "Hay productos que se encuentran tanto en la Lista Negra y en la Lista Blanca",
                          "",
                          My.Resources.problema)

            XtraTabControl1.SelectedTabPage = pageListaNegra
            gcListaNegraProductos.Focus()

            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Commits, validates, fills BE, then persists. On success it sets Tag to "1" and closes; on a
    ''' rejected rule or a False result from BL the form stays open with the user's edits intact.
    ''' </summary>
    Private Sub Guardar()

        Try
            isInicio = False

            'TEMPORADAS

            gvTemporadas.UpdateCurrentRow()
            ' UpdateCurrentRow ends the edit of each grid's focused row so the value just typed
            ' reaches the DataTable; without these calls Validar and BL would miss the last change
            ' made before clicking Save.
            gvTemporadas.UpdateCurrentRow()

            'TIPOS DE PRODUCTO SIN TEMPORADA
            gvTipoProducto.UpdateCurrentRow()


            gvSucursal.UpdateCurrentRow()

            gvCategoria.UpdateCurrentRow()
            gvLinea.UpdateCurrentRow()

            gvCategoria2.UpdateCurrentRow()
            gvLinea2.UpdateCurrentRow()

            gvDNI.UpdateCurrentRow()

            gvConvenios.UpdateCurrentRow()

            gvListaMarcas.UpdateCurrentRow()

            gvListaProductos.UpdateCurrentRow()
            gvListaProductos2.UpdateCurrentRow()

            gvCombos.UpdateCurrentRow()

            gvGrupo.UpdateCurrentRow()


            ' Validation runs only after every grid has committed, and before Preparar, so BE is
            ' never filled for data that will be refused.
            If Validar() Then Exit Sub

            Preparar()

            ' Id 0 marks a new promotion and goes to BL.Nuevo; any other Id is copied into
            ' BE.IDMOTOR so BL.Actualizar works on that existing record. Both receive the same
            ' header and table set in the same order.
            If Id = 0 Then
                If BL.Nuevo(BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenios, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo, TBCategoriasLineas2, TBProductos22, TBFormaPago) Then

                    AlertControl1.Show(Me, "Éxito",
                                                      "Se guardaron los datos.",
                                           "",
                                           My.Resources.accept)

                    ' Tag "1" is set before Close so whoever opened the form can tell after
                    ' closing that a save succeeded.
                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado",
                                               "Intentelo mas tarde.",
                                               "",
                                               My.Resources.problema)
                End If
            Else
                BE.IDMOTOR = Id
                If BL.Actualizar(BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenios, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo, TBCategoriasLineas2, TBProductos22, TBFormaPago) Then
                    AlertControl1.Show(Me, "Éxito",
                                                      "Se actualizaron los datos.",
                                         "",
                                         My.Resources.accept)

                    Me.Tag = "1"
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Denegado",
                                                         "Intentelo mas tarde.",
                                                         "",
                                                         My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception in committing, validating, filling or persisting ends here; its
            ' message goes in the alert's detail text and the form stays open.
            AlertControl1.Show(Me, "Error",
                                     "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                     ex.Message,
                                     My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' FillBE builds the header object from the controls; Guardar calls this only after Validar has
    ''' passed.
    ''' </summary>
    Public Sub Preparar()
        FillBE()
    End Sub


#End Region

#Region "TOOLBAR"

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()

    End Sub
    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Guardar()

    End Sub


#End Region

    Private Sub MotorPromocionesEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gvCategoria_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvCategoria.FocusedRowChanged
        ' GetRow gives Nothing when the new handle points at no data row, such as an empty grid,
        ' and the filter is then left unchanged.
        If Not IsNothing(gvCategoria.GetRow(e.FocusedRowHandle)) Then
            ' Restricts the line grid to the focused category's lines. Example: a focused category
            ' with idcategoria 7 gives the filter "[IDCATEGORIA] = 7", which is what the cascade
            ' in RowUpdated relies on.
            gvLinea.ActiveFilterString = "[IDCATEGORIA] = " & gvCategoria.GetRow(e.FocusedRowHandle)("idcategoria")

        End If

    End Sub

    ''' <summary>
    ''' Fires once a category row's edit has been committed, which the ACTIVO checkbox triggers
    ''' right away through chkCategoriaActivo_EditValueChanged.
    ''' </summary>
    Private Sub gvCategoria_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvCategoria.RowUpdated
        If Not IsNothing(gvCategoria.GetRow(e.RowHandle)) Then
            Dim otmp As Object
            otmp = gvCategoria.GetRow(e.RowHandle)
            If otmp("ACTIVO") Then

                ' DataRowCount and handles 0 to DataRowCount - 1 cover only rows passing the
                ' active filter, so only the lines of the focused category are ticked or unticked;
                ' lines of other categories keep their state.
                For i As Integer = 0 To gvLinea.DataRowCount - 1
                    gvLinea.GetDataRow(i)("ACTIVO") = True
                Next
            Else
                For i As Integer = 0 To gvLinea.DataRowCount - 1
                    gvLinea.GetDataRow(i)("ACTIVO") = False
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same focus-driven filtering as the first category grid, for the second category and line
    ''' pair.
    ''' </summary>
    Private Sub gvCategoria2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvCategoria2.FocusedRowChanged
        If Not IsNothing(gvCategoria2.GetRow(e.FocusedRowHandle)) Then
            gvLinea2.ActiveFilterString = "[IDCATEGORIA] = " & gvCategoria2.GetRow(e.FocusedRowHandle)("idcategoria")
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the first category cascade: ACTIVO of the committed category row is copied to every
    ''' line row then visible in gvLinea2.
    ''' </summary>
    Private Sub gvCategoria2_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvCategoria2.RowUpdated
        If Not IsNothing(gvCategoria2.GetRow(e.RowHandle)) Then
            Dim otmp As Object
            otmp = gvCategoria2.GetRow(e.RowHandle)
            If otmp("ACTIVO") Then

                For i As Integer = 0 To gvLinea2.DataRowCount - 1
                    gvLinea2.GetDataRow(i)("ACTIVO") = True
                Next
            Else
                For i As Integer = 0 To gvLinea2.DataRowCount - 1
                    gvLinea2.GetDataRow(i)("ACTIVO") = False
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing the editor posts the checkbox value and UpdateCurrentRow ends the row edit, so
    ''' RowUpdated and its cascade to the lines run on the click rather than when the user leaves
    ''' the row.
    ''' </summary>
    Private Sub chkCategoriaActivo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles chkCategoriaActivo.EditValueChanged
        gvCategoria.CloseEditor()
        gvCategoria.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Commits the line checkbox immediately so the line table reflects the tick before any other
    ''' row or grid is touched.
    ''' </summary>
    Private Sub chkLineaActivo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles chkLineaActivo.EditValueChanged
        gvLinea.CloseEditor()
        gvLinea.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Same immediate commit for the second category grid, which fires gvCategoria2_RowUpdated and
    ''' its cascade.
    ''' </summary>
    Private Sub chkCategoriaActivo2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles chkCategoriaActivo2.EditValueChanged
        gvCategoria2.CloseEditor()
        gvCategoria2.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Immediate commit for the second line grid, matching the first line grid's behaviour.
    ''' </summary>
    Private Sub chkLineaActivo2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles chkLineaActivo2.EditValueChanged
        gvLinea2.CloseEditor()
        gvLinea2.UpdateCurrentRow()
    End Sub


End Class
