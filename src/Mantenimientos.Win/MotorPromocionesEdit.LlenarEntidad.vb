' Copies what the user entered on the promotion engine form into the entity BE and into the detail
' tables for parameters, characteristics, branches, category-line pairs, brands and payment forms.
' Simple fields are bound by reflection, matching each property name of BE against the Tag of
' editors on the general page. Flag columns come from named check boxes and radio buttons. Each
' detail table is reloaded from BL with argument 0, then gets one row per grid row marked ACTIVO,
' keyed by whatever BE.IDMOTOR holds after the reflection pass.
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls


Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub FillBE()
        ' Control is typed Object, so Tag and EditValue are resolved by late binding at run time
        ' for whichever editor type matched.
        Dim Control As Object
        Dim PInfo As System.Reflection.PropertyInfo

        For Each PInfo In BE.GetType.GetProperties
            ' Find with True searches nested controls, and (0) takes the first control named
            ' pageGeneral; only that control's direct children are scanned, and an empty result
            ' throws.
            For Each Control In Me.Controls.Find("pageGeneral", True)(0).Controls
                If (TypeOf Control Is DevExpress.XtraEditors.CheckEdit) Or _
                   (TypeOf Control Is DevExpress.XtraEditors.LookUpEdit) Or _
                   (TypeOf Control Is DevExpress.XtraEditors.SimpleButton) Or _
                   (TypeOf Control Is DevExpress.XtraEditors.DateEdit) Or _
                   (TypeOf Control Is DevExpress.XtraEditors.SpinEdit) Or _
                   (TypeOf Control Is DevExpress.XtraEditors.TextEdit) Then
                    ' Exit For leaves the control loop on the first editor whose Tag matches, so a
                    ' later editor with the same Tag never sets that property.
                    If PInfo.Name = Control.tag Then
                        PInfo.SetValue(BE, Control.editvalue, Nothing)
                        Exit For
                    End If

                End If
            Next
        Next

        ' Each table field is replaced by a fresh fetch with argument 0 before rows are added, so
        ' rows already in the old tables are not carried over.
        TBParametros = BL.TraerParametros(0)

        TBParametrosCaracteristicas = BL.TraerParametrosCaracteristicas(0, 0)


        TBSucursales = BL.TraerSucursales(0)

        TBCategoriasLineas = BL.TraerCategoriasLineas(0)
        TBCategoriasLineas2 = BL.TraerCategoriasLineas2(0)

        TBMarcas = BL.TraerMarcas(0)

        TBFormaPago = BL.TraerFormaPago(0)

        ' The row is added to the table before its columns are set; the assignments below still
        ' reach it through VRoW.
        Dim VRoW As DataRow = TBParametros.NewRow()
        TBParametros.Rows.Add(VRoW)

        VRoW("IDMOTOR_PARAMETRO") = 1
        VRoW("FLAG_CATEGORIAS") = chkFlagCategorias.EditValue
        VRoW("FLAG_ACUMULA_PUNTOS") = chkFlagAcumulaPuntos.EditValue
        VRoW("FLAG_DNI") = chkFlagDNI.EditValue
        VRoW("FLAG_CONVENIOS") = chkFlagConvenios.EditValue
        VRoW("FLAG_3GRUPOS") = chkFlagGrupo.EditValue

        ' White list gives S, anything else N; FLAG_LISTA_NEGRA is decided separately from
        ' rbNegra.
        If rbBlanca.Checked = True Then
            VRoW("FLAG_LISTA_PRODUCTOS") = "S"
        Else
            VRoW("FLAG_LISTA_PRODUCTOS") = "N"
        End If

        If rbNegra.Checked = True Then
            VRoW("FLAG_LISTA_NEGRA") = "S"
        Else
            VRoW("FLAG_LISTA_NEGRA") = "N"
        End If

        ' Purchase type becomes S for white, N for black and X when neither is checked; if both
        ' were checked, the later assignment leaves N.
        If rbBlancaTipoCompra.Checked = True Then
            VRoW("FLAG_TIPO_COMPRA") = "S"
        End If

        If rbNegraTipoCompra.Checked = True Then
            VRoW("FLAG_TIPO_COMPRA") = "N"
        End If

        If (rbBlancaTipoCompra.Checked = False) And (rbNegraTipoCompra.Checked = False) Then
            VRoW("FLAG_TIPO_COMPRA") = "X"
        End If

        VRoW("FLAG_MARCA") = chkFlagMarca.EditValue
        VRoW("FLAG_TEMPORADAS") = chkFlagTemporadas.EditValue
        VRoW("FLAG_TIPOCOMPRA") = chkFlagTipoProducto.EditValue
        VRoW("FLAG_GLOBAL") = chkFlagGlobal.EditValue
        VRoW("FLAG_COMBO") = chkFlagCombos.EditValue
        VRoW("FLAG_MANUAL") = chkFlagManual.EditValue
        VRoW("FLAG_2DO_PRODUCTO") = chkFlag2doProducto.EditValue
        VRoW("FLAG_LISTA_PRODUCTOS2") = chkListaProductos2.EditValue
        VRoW("FLAG_CATEGORIAS2") = chkFlagCategorias2.EditValue
        VRoW("FLAG_GRATIS") = chkFlagProductoGratis.EditValue
        VRoW("FLAG_VALE_AUTO") = chkFlagValeAutomatico.EditValue
        VRoW("FLAG_VALE_GENERICO") = chkFlagValeGenerico.EditValue
        VRoW("CODIGO_VALE_GENERICO") = txtCodigoValeGenerico.EditValue
        VRoW("FLAG_REFERENCIAL") = chkReferencial.EditValue
        ' The L test comes before the O test, so list L with offer O gives L, and list N with
        ' offer O gives O. Any other pair, such as list N with offer blank, leaves the column
        ' unset.
        If chkFlagListaPrecio.EditValue = "N" And chkFlagPrecioOferta.EditValue = "N" Then
            VRoW("FLAG_LISTA_PRECIO_OFERTA") = "N"
        ElseIf chkFlagListaPrecio.EditValue = "L" Then
            VRoW("FLAG_LISTA_PRECIO_OFERTA") = "L"
        ElseIf chkFlagPrecioOferta.EditValue = "O" Then
            VRoW("FLAG_LISTA_PRECIO_OFERTA") = "O"
        End If

        ' Seasons and product types both go into TBParametrosCaracteristicas with 1 in the second
        ' column, so their item ids share that value.
        For Each VRow2 In (From row In TBTemporadas Where row("ACTIVO") = True)
            TBParametrosCaracteristicas.Rows.Add(BE.IDMOTOR, 1, VRow2("IDITEM"))
        Next


        For Each VRow4 In (From row In TBTipoProducto Where row("ACTIVO") = True)
            TBParametrosCaracteristicas.Rows.Add(BE.IDMOTOR, 1, VRow4("IDITEM"))
        Next

        For Each VRow6 In (From row In TBListaSucursales Where row("ACTIVO") = True)
            TBSucursales.Rows.Add(BE.IDMOTOR, VRow6("IDEMPRESA"), VRow6("IDSUCURSAL"))
        Next

        ' Every ticked category is paired with every ticked line. For example, 2 categories and 3 lines give 6
        ' rows numbered 1 to 6. Each line's DESCUENTO is repeated for every category.
        Dim CAT As Integer = 0
        For Each VRow8 In (From row In TBCategorias Where row("ACTIVO") = True)
            For Each VRow9 In (From row In TBLineas Where row("ACTIVO") = True)
                CAT = CAT + 1
                TBCategoriasLineas.Rows.Add(BE.IDMOTOR, CAT, VRow8("IDCATEGORIA"), VRow9("IDLINEA"), VRow9("DESCUENTO"))
            Next
        Next

        ' Same cross product for the second category and line set, adding PRECIO_OFERTA and
        ' numbering again from 1.
        Dim CAT2 As Integer = 0
        For Each VRow10 In (From row In TBCategorias2 Where row("ACTIVO") = True)
            For Each VRow11 In (From row In TBLineas2 Where row("ACTIVO") = True)
                CAT2 = CAT2 + 1
                TBCategoriasLineas2.Rows.Add(BE.IDMOTOR, CAT2, VRow10("IDCATEGORIA"), VRow11("IDLINEA"), VRow11("DESCUENTO"), VRow11("PRECIO_OFERTA"))
            Next
        Next

        For Each VRow12 In (From row In TBListaMarcas Where row("ACTIVO") = True)
            TBMarcas.Rows.Add(BE.IDMOTOR, VRow12("CODIGO_MARCA"))
        Next

        For Each VRow13 In (From row In TBListaFormaPago Where row("ACTIVO") = True)
            TBFormaPago.Rows.Add(BE.IDMOTOR, VRow13("codigo_forma_pagoventa"), VRow13("forma_pagoventa"))
        Next

        ' AcceptChanges marks every row, including those just added, as Unchanged. TBDNI,
        ' TBConvenios and TBGrupo are committed here without being refilled in this method.
        TBParametros.AcceptChanges()
        TBParametrosCaracteristicas.AcceptChanges()
        TBSucursales.AcceptChanges()
        TBCategoriasLineas.AcceptChanges()
        TBCategoriasLineas2.AcceptChanges()
        TBDNI.AcceptChanges()
        TBConvenios.AcceptChanges()
        TBGrupo.AcceptChanges()
        TBMarcas.AcceptChanges()
        TBFormaPago.AcceptChanges()

    End Sub

    Sub salir()
        Me.Close()
    End Sub

End Class
