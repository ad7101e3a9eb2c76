' Loads an existing promotion, identified by Id, into the edit form. First it copies each public
' property of BE into the editor on the general page whose Tag equals the property name. Then it
' reads the first parameter row and sets the flag checkboxes and radio buttons from it. Last, it
' marks ACTIVO (and sometimes copies amounts) on rows of the preloaded list tables for seasons,
' product types, branches, categories, lines, payment forms and brands. Those list tables must
' already hold rows, because stored rows with no matching list row are skipped without notice.
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm



    Private Sub FillForm()
        'DATOS DE LA TABLA PADRE X ID.
        For Each oPropertyInfo In BE.GetType.GetProperties

            ' Find searches nested controls, and (0) takes the first match, so it throws if no
            ' control is named pageGeneral. Only the page's direct children are looped, so editors
            ' inside nested containers are not filled.
            For Each oobject In Me.Controls.Find("pageGeneral", True)(0).Controls
                If TypeOf oobject Is CheckEdit Or
                             TypeOf oobject Is LookUpEdit Or
                             TypeOf oobject Is SimpleButton Or
                             TypeOf oobject Is DateEdit Or
                             TypeOf oobject Is SpinEdit Or
                             TypeOf oobject Is TextEdit Then
                    ' oobject is late-bound, so Tag and EditValue are resolved at run time. Tag is
                    ' compared as a string with the property name.
                    If oPropertyInfo.Name = oobject.tag Then

                        oobject.editvalue = oPropertyInfo.GetValue(BE, Nothing)

                        ' Leaves only the control loop, so each property fills at most one
                        ' control: the first one whose Tag matches.
                        Exit For
                    End If
                End If

            Next

        Next

        'PARAMETROS
        TBParametros = BL.TraerParametros(Id)

        Dim PARAMETRO_ID As Integer = 0
        ' Only the first parameter row is used. With no row, Pa is Nothing and the whole block is
        ' skipped, characteristics included, since they need its IDMOTOR_PARAMETRO.
        Dim Pa As DataRow = TBParametros.AsEnumerable.FirstOrDefault
        If Not IsNothing(Pa) Then


            ' IIf evaluates both branches, and a DBNull flag shows as "N".
            chkFlagTipoProducto.EditValue = IIf(IsDBNull(Pa("FLAG_TIPOCOMPRA")), "N", Pa("FLAG_TIPOCOMPRA"))
            chkFlag2doProducto.EditValue = IIf(IsDBNull(Pa("FLAG_2DO_PRODUCTO")), "N", Pa("FLAG_2DO_PRODUCTO"))
            chkListaProductos2.EditValue = IIf(IsDBNull(Pa("FLAG_LISTA_PRODUCTOS2")), "N", Pa("FLAG_LISTA_PRODUCTOS2"))
            chkFlagCategorias2.EditValue = IIf(IsDBNull(Pa("FLAG_CATEGORIAS2")), "N", Pa("FLAG_CATEGORIAS2"))
            chkFlagProductoGratis.EditValue = IIf(IsDBNull(Pa("FLAG_GRATIS")), "N", Pa("FLAG_GRATIS"))
            chkFlagValeGenerico.EditValue = IIf(IsDBNull(Pa("FLAG_VALE_GENERICO")), "N", Pa("FLAG_VALE_GENERICO"))
            chkFlagValeAutomatico.EditValue = IIf(IsDBNull(Pa("FLAG_VALE_AUTO")), "N", Pa("FLAG_VALE_AUTO"))
            txtCodigoValeGenerico.EditValue = IIf(IsDBNull(Pa("CODIGO_VALE_GENERICO")), "", Pa("CODIGO_VALE_GENERICO"))
            chkReferencial.EditValue = IIf(IsDBNull(Pa("FLAG_REFERENCIAL")), "N", Pa("FLAG_REFERENCIAL"))
            ' This id is passed to TraerParametrosCaracteristicas below. A DBNull here would fail
            ' the Integer conversion.
            PARAMETRO_ID = Pa("IDMOTOR_PARAMETRO")

            ' Either the whitelist or the blacklist flag checks the list box. DBNull.ToString() is
            ' "", so a null counts as not "S". Nothing here unchecks the box.
            If Pa("FLAG_LISTA_NEGRA").ToString() = "S" Or Pa("FLAG_LISTA_PRODUCTOS").ToString() = "S" Then
                chkListaProductos.Checked = True
            End If

            ' rbBlanca and rbNegra are set independently. Each is checked unless its flag is "N"
            ' or null.
            If If(IsDBNull(Pa("FLAG_LISTA_PRODUCTOS")), "N", Pa("FLAG_LISTA_PRODUCTOS").ToString()) = "N" Then
                rbBlanca.Checked = False
            Else
                rbBlanca.Checked = True
            End If

            If If(IsDBNull(Pa("FLAG_LISTA_NEGRA")), "N", Pa("FLAG_LISTA_NEGRA").ToString()) = "N" Then
                rbNegra.Checked = False
            Else
                rbNegra.Checked = True
            End If

            ' FLAG_TIPOCOMPRA turns the purchase-type filter on, and the separate column
            ' FLAG_TIPO_COMPRA chooses the list. For example, "S" with "N" checks
            ' rbNegraTipoCompra, while "S" with "S" or null checks rbBlancaTipoCompra.
            If If(IsDBNull(Pa("FLAG_TIPOCOMPRA")), "N", Pa("FLAG_TIPOCOMPRA").ToString()) = "N" Then
                rbNegraTipoCompra.Checked = False
                rbBlancaTipoCompra.Checked = False
            Else
                If Pa("FLAG_TIPO_COMPRA").ToString() = "N" Then
                    rbNegraTipoCompra.Checked = True
                    rbBlancaTipoCompra.Checked = False
                Else
                    rbNegraTipoCompra.Checked = False
                    rbBlancaTipoCompra.Checked = True
                End If
            End If

            ' One column encodes the choice: "L" checks the list-price box and "O" checks the
            ' offer-price box. Any other non-"N" value leaves both boxes as they were.
            If If(IsDBNull(Pa("FLAG_LISTA_PRECIO_OFERTA")), "N", Pa("FLAG_LISTA_PRECIO_OFERTA").ToString()) = "N" Then
                chkFlagListaPrecio.EditValue = "N"
                chkFlagPrecioOferta.EditValue = "N"
            Else
                If Pa("FLAG_LISTA_PRECIO_OFERTA") = "L" Then
                    chkFlagListaPrecio.EditValue = "L"
                Else
                    If Pa("FLAG_LISTA_PRECIO_OFERTA") = "O" Then
                        chkFlagPrecioOferta.EditValue = "O"
                    End If
                End If
            End If

            chkFlagCategorias.EditValue = IIf(IsDBNull(Pa("FLAG_CATEGORIAS")), "N", Pa("FLAG_CATEGORIAS"))
            chkFlagTemporadas.EditValue = IIf(IsDBNull(Pa("FLAG_TEMPORADAS")), "N", Pa("FLAG_TEMPORADAS"))
            chkFlagAcumulaPuntos.EditValue = IIf(IsDBNull(Pa("FLAG_ACUMULA_PUNTOS")), "N", Pa("FLAG_ACUMULA_PUNTOS"))
            chkFlagDNI.EditValue = IIf(IsDBNull(Pa("FLAG_DNI")), "N", Pa("FLAG_DNI"))
            chkFlagConvenios.EditValue = IIf(IsDBNull(Pa("FLAG_CONVENIOS")), "N", Pa("FLAG_CONVENIOS"))
            chkFlagGlobal.EditValue = IIf(IsDBNull(Pa("FLAG_GLOBAL")), "N", Pa("FLAG_GLOBAL"))
            chkFlagCombos.EditValue = IIf(IsDBNull(Pa("FLAG_COMBO")), "N", Pa("FLAG_COMBO"))
            chkFlagManual.EditValue = IIf(IsDBNull(Pa("FLAG_MANUAL")), "N", Pa("FLAG_MANUAL"))
            chkFlagMarca.EditValue = IIf(IsDBNull(Pa("FLAG_MARCA")), "N", Pa("FLAG_MARCA"))


            ' Checked reflects the EditValue just assigned above. The voucher options can be
            ' edited only while the global flag is on.
            If chkFlagGlobal.Checked = True Then

                chkFlagValeGenerico.Enabled = True
                chkFlagValeAutomatico.Enabled = True
            Else
                chkFlagValeGenerico.Enabled = False
                chkFlagValeAutomatico.Enabled = False
            End If
            If chkFlagValeGenerico.Checked = True Then
                txtCodigoValeGenerico.Enabled = True
            Else
                ' When the generic voucher is off, any stored code is cleared from the text box as
                ' well as disabled.
                txtCodigoValeGenerico.EditValue = ""
                txtCodigoValeGenerico.Enabled = False
            End If


            ' Characteristic rows are fetched for this promotion and this parameter id. Both
            ' TBTemporadas and TBTipoProducto must already be loaded for the lookups below.
            TBParametrosCaracteristicas = BL.TraerParametrosCaracteristicas(Id, PARAMETRO_ID)


            ' Each VALOR (the IDITEM that Grabar stores) is looked up among the season items first and then
            ' among the product-type items. A value that matches a season never marks a product type.
            For Each dr2 As DataRow In TBParametrosCaracteristicas.Rows

                Dim TEM As DataRow = TBTemporadas.AsEnumerable.FirstOrDefault(Function(x) _
                 x("IDITEM") = dr2("VALOR"))

                If Not IsNothing(TEM) Then
                    TEM("ACTIVO") = True
                Else
                    Dim TIP As DataRow = TBTipoProducto.AsEnumerable.FirstOrDefault(Function(x) _
                          x("IDITEM") = dr2("VALOR"))

                    If Not IsNothing(TIP) Then
                        TIP("ACTIVO") = True
                    End If
                End If

            Next
        End If


        'SUCURSALES
        TBSucursales = BL.TraerSucursales(Id)
        For Each dr As DataRow In TBSucursales.AsEnumerable
            ' Branches not present in the branch list are ignored; both lists name the branch by IDSUCURSAL.
            Dim Su As DataRow = TBListaSucursales.AsEnumerable.FirstOrDefault(Function(x) _
                            x("IDSUCURSAL") = dr("IDSUCURSAL"))

            If Not IsNothing(Su) Then
                Su("ACTIVO") = True
            End If
        Next


        ' Each stored row names a category and a line, and the two are looked up independently. A
        ' row can therefore mark the category even when its line is missing from TBLineas, or the
        ' reverse.
        TBCategoriasLineas = BL.TraerCategoriasLineas(Id)
        For Each dr As DataRow In TBCategoriasLineas.Rows
            Dim Ca As DataRow = TBCategorias.AsEnumerable.FirstOrDefault(Function(x) _
                        x("CODIGO_CATEGORIA") = dr("CODIGO_CATEGORIA"))

            If Not IsNothing(Ca) Then
                Ca("ACTIVO") = True
            End If

            Dim Li As DataRow = TBLineas.AsEnumerable.FirstOrDefault(Function(x) _
                        x("CODIGO_LINEA") = dr("CODIGO_LINEA"))

            If Not IsNothing(Li) Then
                Li("ACTIVO") = True
                ' The discount is kept on the line row, not the category row. A line named by
                ' several stored rows ends with the last row's DESCUENTO.
                Li("DESCUENTO") = dr("DESCUENTO")
            End If
        Next


        ' Same matching as the first category set, but against TBCategorias2 and TBLineas2, and
        ' PRECIO_OFERTA is copied as well.
        TBCategoriasLineas2 = BL.TraerCategoriasLineas2(Id)
        For Each dr As DataRow In TBCategoriasLineas2.Rows
            Dim Ca As DataRow = TBCategorias2.AsEnumerable.FirstOrDefault(Function(x) _
                        x("CODIGO_CATEGORIA") = dr("CODIGO_CATEGORIA"))

            If Not IsNothing(Ca) Then
                Ca("ACTIVO") = True
            End If

            Dim Li As DataRow = TBLineas2.AsEnumerable.FirstOrDefault(Function(x) _
                        x("CODIGO_LINEA") = dr("CODIGO_LINEA"))

            If Not IsNothing(Li) Then
                Li("ACTIVO") = True
                Li("DESCUENTO") = dr("DESCUENTO")
                Li("PRECIO_OFERTA") = dr("PRECIO_OFERTA")
            End If
        Next


        'FORMAS DE PAGO
        TBFormaPago = BL.TraerFormaPago(Id)
        ' Payment forms are matched on CODIGO_FORMA_PAGOVENTA, and codes absent from
        ' TBListaFormaPago are ignored.
        For Each dr As DataRow In TBFormaPago.Rows
            Dim FP As DataRow = TBListaFormaPago.AsEnumerable.FirstOrDefault(Function(x) _
                            x("CODIGO_FORMA_PAGOVENTA") = dr("CODIGO_FORMA_PAGOVENTA"))

            If Not IsNothing(FP) Then
                FP("ACTIVO") = True
            End If

        Next

        'MARCAS
        TBMarcas = BL.TraerMarcas(Id)
        For Each dr As DataRow In TBMarcas.AsEnumerable
            ' Brands are matched on CODIGO_MARCA (what Grabar stores), and codes not in the list are ignored.
            Dim MA As DataRow = TBListaMarcas.AsEnumerable.FirstOrDefault(Function(x) _
                            x("CODIGO_MARCA") = dr("CODIGO_MARCA"))

            If Not IsNothing(MA) Then
                MA("ACTIVO") = True
            End If
        Next

    End Sub
End Class
