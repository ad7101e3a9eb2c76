' Picks the best price for one scanned sale item from the form's active promotion motors and
' returns it as a Descuento. As side effects it fills the form's second-product and
' global-discount tables. ProcesaDescuento runs fixed stages in order: an exception check, a pass
' over single motors where the lowest price wins, a preferential percentage, a pass of Descuento
' Sobre Descuento motors that discount the price the earlier stages left, and then Descuento 2do
' Producto suggestions. Eligibility comes from the PromocionesActivas list and the
' PromocionesActivas_* DataTables, filtered with DataTable.Select on the item's motor, category,
' line, season and product code. The selections in cbConvenios and cbDescuentosGlobales and the
' flags EstadoCalcularPromocionMxN, estadoDsctGlobal and estadoDsctGlobalConvenios decide which
' stages act, and the last two flags are cleared here so their table filling happens once per
' setting.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraGrid.Views.Card
Imports Reportes.Win
Imports Reportes.Win.Core
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Partial Public Class VentaRapidaRetailEC
    Inherits XtraForm

    ''' <summary>
    ''' The price search runs only while EstadoCalcularPromocionMxN is True; otherwise the returned
    ''' Descuento is a new object with none of its fields set here. The global-discount part at the
    ''' end depends only on estadoDsctGlobal, so it can run even when no price is computed.
    ''' </summary>
    Public Function ProcesaDescuento(ByVal params As ParametrosDescuento, Optional ByVal iditem As Integer = 0) As Descuento
        Dim Aux_ListaFinal = New List(Of MotorPromociones_BE)
        ' The working list is a new List, but it holds the same MotorPromociones_BE items as
        ' PromocionesActivas. When PromocionesActivas is Nothing or empty, every motor loop below
        ' does nothing, and only the preferential percentage and the copy of
        ' TBDsctoGlobalCumpleanio rows can still act.
        If Not IsNothing(PromocionesActivas) AndAlso PromocionesActivas.Count > 0 Then Aux_ListaFinal.AddRange(PromocionesActivas)
        Dim Aux_FlagContinuar As Boolean = True

        'Inicializo Variables 
        Dim Aux_DescuentoMaximo As Decimal = 0
        ' Aux_Precio and Aux_DescuentoMaximo hold the candidate price and amount of the motor
        ' being evaluated. Each stage overwrites them, and they reach the result only when they
        ' beat its current PRECIO_FINAL.
        Dim Aux_Precio As Decimal = 0

        ' Aux_VarDescuento carries the best result found so far. Every stage compares against its
        ' PRECIO_FINAL, so the stages must run in this order for the stacked discounts to apply on
        ' top of the simple ones.
        Dim Aux_VarDescuento = New Descuento
        If EstadoCalcularPromocionMxN = True Then
            ' Starting state: list price, zero discount, IDMOTOR "9998" and glosa PRECIO BLANCO.
            ' These values stay when no stage lowers the price. IDITEM holds the purchase-type
            ' item id from params, not a product id.
            Aux_VarDescuento.IDMOTOR = "9998"
            Aux_VarDescuento.PORC_DESCUENTO_MINIMO = 0.0
            Aux_VarDescuento.PORC_DESCUENTO_MINIMO1 = 0.0
            Aux_VarDescuento.PORC_DESCUENTO_MINIMO2 = 0.0
            Aux_VarDescuento.IMPORTE_DESCUENTO = 0.0
            Aux_VarDescuento.IMPORTE_DESCUENTO1 = 0.0
            Aux_VarDescuento.IMPORTE_DESCUENTO2 = 0.0
            Aux_VarDescuento.PRECIO_FINAL = params.Precio
            Aux_VarDescuento.IDITEM = params.TipoCompraIdItem
            Aux_VarDescuento.GLOSA = "PRECIO BLANCO"
            Aux_VarDescuento.GLOSA1 = "PRECIO BLANCO"
            Aux_VarDescuento.GLOSA2 = ""
            ' While True, the simple-motor stage and the preferential percentage run; a matching
            ' exception row turns it off.
            Dim Aux_ValidarExcepciones As Boolean = True


            If IsNothing(TBExcepcionDescuentos) Then
                Aux_ValidarExcepciones = True
            Else
                ' A row whose IDITEM equals TipoCompraIdItem switches off the simple-motor and
                ' preferential stages for this call, and the fields rewritten here already hold
                ' those same values. The stacked, second-product and global stages further down
                ' sit outside this check and still run for such an item. A Nothing table counts as
                ' no exceptions.
                For Each row_excep As DataRow In TBExcepcionDescuentos.Rows
                    If row_excep("IDITEM") = params.TipoCompraIdItem Then
                        Aux_VarDescuento.PORC_DESCUENTO_MINIMO = 0.0
                        Aux_VarDescuento.IMPORTE_DESCUENTO = 0.0
                        Aux_VarDescuento.PRECIO_FINAL = params.Precio
                        Aux_VarDescuento.IDITEM = params.TipoCompraIdItem
                        Aux_ValidarExcepciones = False
                    End If
                Next
            End If


            If Aux_ValidarExcepciones Then
                ' Only motors whose type is not one of the seven listed take part here. The
                ' filters below can only clear Aux_FlagMotor. Checks guarded with AndAlso
                ' Aux_FlagMotor are skipped once it is cleared, but the blocks that assign
                ' percentages run whether or not the motor is still eligible.
                For Each itemPromocion As MotorPromociones_BE In Aux_ListaFinal
                    If itemPromocion.TIPO_PROMOCION <> "Descuento Sobre Descuento" And
                   itemPromocion.TIPO_PROMOCION <> "Descuento Global" And
                   itemPromocion.TIPO_PROMOCION <> "Compre M pague N" And
                   itemPromocion.TIPO_PROMOCION <> "Descuento Combos" And
                   itemPromocion.TIPO_PROMOCION <> "Descuento Manual" And
                   itemPromocion.TIPO_PROMOCION <> "Descuento 2do Producto" And
                   itemPromocion.TIPO_PROMOCION <> "Descuento 3Grupos" Then

                        ' Reset for every motor, so rejecting one motor never affects the next.
                        Dim Aux_FlagMotor As Boolean = True
                        '-------------------------DNI


                        If itemPromocion.PARAMETROS.FLAG_DNI = "S" AndAlso Aux_FlagMotor Then
                            ' The current customer Aux_Codigo must be among the motor's DNI
                            ' entries; an unlisted customer rejects the motor.
                            If Not itemPromocion.DNI.Any(Function(x) x.IDPERSONA = Aux_Codigo) Then Aux_FlagMotor = False
                        End If

                        '------------------------Temporadas

                        If itemPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso Aux_FlagMotor Then
                            ' The season filter needs a promParamCaract row for this motor and the
                            ' item's TemporadaIdItem; no row rejects the motor.
                            Dim rowsparamcaract() As DataRow = PromocionesActivas_promParamCaractTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDITEM=" & params.TemporadaIdItem)
                            If rowsparamcaract.Count = 0 Then Aux_FlagMotor = False
                        End If
                        '---------------------- Tipos de Compra
                        If itemPromocion.PARAMETROS.FLAG_TIPOCOMPRA = "S" AndAlso Aux_FlagMotor Then
                            ' FLAG_TIPO_COMPRA "S" works as a whitelist: the item's purchase type
                            ' must appear among the motor's characteristics with IDLISTAITEMS 10
                            ' or 11. "N" works as a blacklist: such a match rejects the motor. Any
                            ' other value leaves the motor as it is.
                            If itemPromocion.PARAMETROS.FLAG_TIPO_COMPRA = "S" Then 'LISTA BLANCA
                                If Not itemPromocion.CARACTERISTICAS.Any(
                                Function(c) c.ID = params.TipoCompraIdItem And
                                        (c.IDLISTAITEMS = 11 Or c.IDLISTAITEMS = 10)) Then Aux_FlagMotor = False
                            ElseIf itemPromocion.PARAMETROS.FLAG_TIPO_COMPRA = "N" Then
                                If itemPromocion.CARACTERISTICAS.Any(
                                    Function(c) c.ID = params.TipoCompraIdItem And
                                                (c.IDLISTAITEMS = 11 Or c.IDLISTAITEMS = 10)) Then Aux_FlagMotor = False
                            End If
                        End If
                        '---------------------Categorias

                        If itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" AndAlso Aux_FlagMotor Then
                            ' The category, line and motor must all match in a single
                            ' promCategLinea row. An item whose category matches but whose line
                            ' differs is rejected.
                            Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                            If rowscalinea.Count = 0 Then Aux_FlagMotor = False
                        End If

                        ' This overwrites the percentage on itemPromocion itself, before the
                        ' product, blacklist, brand and quantity checks decide eligibility. Only
                        ' Descuento Diferencial motors take the row's DESCUENTO; other types keep
                        ' their configured percentage. When several rows match, the last one wins.
                        If itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And itemPromocion.PARAMETROS.FLAG_CONVENIOS = "N" Then

                            'Asigno el Porcentaje de Descuento para todo el motor en base a los datos de la tabla promCategLinea
                            Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                            For Each Row_CatLin As DataRow In rowscalinea
                                If Row_CatLin("IDCATEGORIA") = params.Idcategoria And
                            Row_CatLin("IDLINEA") = params.Idlinea And
                            itemPromocion.TIPO_PROMOCION = "Descuento Diferencial" Then
                                    itemPromocion.PORC_DESCUENTO_MINIMO = Row_CatLin("DESCUENTO")
                                End If
                            Next
                        ElseIf itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                        itemPromocion.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                            'Asigno el Porcentaje de Descuento para todo el motor en base a los datos de la tabla promCategLinea
                            Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                            ' Applies only when this motor is the convenio selected in
                            ' cbConvenios. Each CONVENIO entry overwrites the percentage and the
                            ' cap in turn, so the last entry's values stand. An empty CONVENIO
                            ' list leaves the configured values.
                            For Each Row_CatLin As DataRow In rowscalinea
                                If Row_CatLin("IDCATEGORIA") = params.Idcategoria And
                            Row_CatLin("IDLINEA") = params.Idlinea Then
                                    For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                                        itemPromocion.PORC_DESCUENTO_MINIMO = element2.DESCUENTO
                                        itemPromocion.TOPEMAXIMO = element2.TOPEMAXIMO
                                    Next

                                End If
                            Next
                        End If

                        ' ----------------------------- Lista de Productos (Flag Cabecera)
                        If itemPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" AndAlso Aux_FlagMotor Then
                            ' The product, identified by Codigo_padre, must appear among the
                            ' motor's rows with FLAG_LISTA_NEGRA=0. The code is placed inside
                            ' single quotes in the filter, so a code that contains a quote makes
                            ' the expression unparsable and Select throws.
                            Dim promProdnew() As DataRow = PromocionesActivas_promProdTable.Select("FLAG_LISTA_NEGRA=0 AND IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")

                            If promProdnew.Count = 0 Then Aux_FlagMotor = False
                        End If

                        'prodalt list PRECIO DE OFERTA X EL MENOR
                        If itemPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" Then
                            ' This Select has no FLAG_LISTA_NEGRA condition, so every row for the
                            ' motor and product feeds the percentage, and the last row wins.
                            Dim promProddes() As DataRow = PromocionesActivas_promProdTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")
                            For Each row_prodAlt As DataRow In promProddes
                                If itemPromocion.TIPO_PROMOCION = "Descuento Diferencial" Then
                                    If itemPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Then
                                        itemPromocion.PORC_DESCUENTO_MINIMO = row_prodAlt("DESCUENTO")
                                    ElseIf itemPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" Then
                                        ' "L" takes the row's DESCUENTO as is. "O" turns the row's
                                        ' offer price into an equivalent percentage of the list
                                        ' price: Precio 80 with PRECIO_OFERTA 60 gives 100 - 6000
                                        ' / 80 = 25.
                                        itemPromocion.PORC_DESCUENTO_MINIMO = 100 - ((row_prodAlt("PRECIO_OFERTA") * 100) / params.Precio)
                                    End If
                                End If
                            Next
                        End If

                        '--------------convenio
                        If itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                        itemPromocion.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                            ' For the selected convenio, the last CONVENIO entry sets the
                            ' percentage and the cap. This runs after the category and product
                            ' steps, so it overrides the percentages they set.
                            For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                                itemPromocion.PORC_DESCUENTO_MINIMO = element2.DESCUENTO
                                itemPromocion.TOPEMAXIMO = element2.TOPEMAXIMO
                            Next
                        End If

                        If itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" Then
                            If cbConvenios.EditValue = 0 Then Aux_FlagMotor = False 'QUIERE DECIR QUE EL MOTOR POSEE CONVENIO PERO EL USUARIO ESTA DESACTIVANDO EL PROCESO DE CONVENIO, ENTONCES NO APLICO EL MOTOR
                            If itemPromocion.IDMOTOR <> cbConvenios.EditValue Then Aux_FlagMotor = False 'ESTE VALIDADOR ME PERMITE PROCESAR LOS DESCUENTOS SOLO DEL CONVENIO, YA QUE SI EXISTE CONVENIO PERO 
                            'EL USUARIO SELECCIONA UNO EN PARTICULAR, DEBO PROCESAR SOLO PARA UNO EL MOTOR 
                        End If

                        'lista negra list
                        If itemPromocion.PARAMETROS.FLAG_LISTA_NEGRA = "S" AndAlso Aux_FlagMotor Then
                            ' Any row for this motor and product with FLAG_LISTA_NEGRA=1 rejects
                            ' the motor, even when the whitelist above accepted the product.
                            Dim rowsprodnegra() As DataRow = PromocionesActivas_promProdTable.Select("FLAG_LISTA_NEGRA=1 AND  IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")

                            If rowsprodnegra.Count > 0 Then Aux_FlagMotor = False
                        End If
                        '-----------------------Marcas
                        If itemPromocion.PARAMETROS.FLAG_MARCA = "S" AndAlso Aux_FlagMotor Then
                            ' The item's Idmarca must be among the motor's MARCAS.
                            If Not itemPromocion.MARCAS.Any(Function(x) x.IDMARCA = params.Idmarca) Then Aux_FlagMotor = False
                        Else
                            If itemPromocion.PARAMETROS.FLAG_MARCA = "S" And itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                           itemPromocion.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then

                                If itemPromocion.MARCAS.Any(Function(x) x.IDMARCA = params.Idmarca) Then
                                    For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                                        itemPromocion.PORC_DESCUENTO_MINIMO = element2.DESCUENTO
                                        itemPromocion.TOPEMAXIMO = element2.TOPEMAXIMO
                                    Next
                                End If

                            End If
                        End If

                        'Si el motor no posee criterios, entonces se le asigna el descuento automaticamente
                        If Aux_FlagMotor Then
                            ' A CANTIDAD_MINIMA_UNIDADES of 0 means no minimum. With a minimum of
                            ' 3, a Cantidad of 2 rejects the motor and a Cantidad of 3 lets it
                            ' pass.
                            If itemPromocion.CANTIDAD_MINIMA_UNIDADES > 0 AndAlso itemPromocion.CANTIDAD_MINIMA_UNIDADES > params.Cantidad Then
                                Aux_FlagMotor = False
                            End If
                        End If
                        If Aux_FlagMotor Then
                            ' Aux_Porcentaje starts at the motor's percentage and changes only
                            ' when the cap below applies, so the result records the effective
                            ' percentage.
                            Dim Aux_Porcentaje As Decimal = itemPromocion.PORC_DESCUENTO_MINIMO
                            ' With an offer price, the percentage applies to the offer and the
                            ' amount counts only that part: list 100, offer 80 and 10% give price
                            ' 72 and amount 8. At 0% the price is the offer itself and the amount
                            ' is list minus offer (20). The cap is not checked on this branch.
                            If itemPromocion.PRECIO_OFERTA > 0 Then
                                If itemPromocion.PORC_DESCUENTO_MINIMO > 0 Then
                                    Aux_Precio = itemPromocion.PRECIO_OFERTA - ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * itemPromocion.PRECIO_OFERTA)
                                    Aux_DescuentoMaximo = ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * itemPromocion.PRECIO_OFERTA)
                                Else
                                    Aux_Precio = itemPromocion.PRECIO_OFERTA
                                    Aux_DescuentoMaximo = (params.Precio - itemPromocion.PRECIO_OFERTA)
                                End If
                            Else
                                Aux_Precio = params.Precio - ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * params.Precio)
                                Aux_DescuentoMaximo = ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * params.Precio)
                                ' A TOPEMAXIMO of 0 means no cap. A capped amount rewrites the
                                ' recorded percentage: price 200 at 25% gives 50, and a cap of 30
                                ' turns it into 15% and price 170.
                                If Aux_DescuentoMaximo > itemPromocion.TOPEMAXIMO And itemPromocion.TOPEMAXIMO > 0 Then
                                    Aux_DescuentoMaximo = itemPromocion.TOPEMAXIMO
                                    Aux_Porcentaje = (Aux_DescuentoMaximo / params.Precio) * 100
                                    Aux_Precio = params.Precio - ((Aux_Porcentaje / 100) * params.Precio)
                                End If
                            End If
                            ' The test is less-than-or-equal, so on a tie the later motor in the
                            ' list wins, and even a 0% motor replaces the PRECIO BLANCO default
                            ' because its price equals Precio. For example, two motors at 20% on a
                            ' price of 100 both give 80, and the second one is kept. The fields
                            ' ending in 1 mirror the base discount, and those ending in 2 are
                            ' zeroed for the stacked stage.
                            If Aux_Precio < Aux_VarDescuento.PRECIO_FINAL Or Aux_Precio = Aux_VarDescuento.PRECIO_FINAL Then
                                Aux_VarDescuento.IDMOTOR = itemPromocion.IDMOTOR
                                Aux_VarDescuento.IDMOTOR2 = itemPromocion.IDMOTOR2
                                Aux_VarDescuento.TIPO_PROMOCION = itemPromocion.TIPO_PROMOCION
                                Aux_VarDescuento.PORC_DESCUENTO_MINIMO = Aux_Porcentaje
                                Aux_VarDescuento.PORC_DESCUENTO_MINIMO1 = Aux_Porcentaje
                                Aux_VarDescuento.PORC_DESCUENTO_MINIMO2 = 0.0
                                Aux_VarDescuento.PRECIO_OFERTA = itemPromocion.PRECIO_OFERTA
                                Aux_VarDescuento.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO = itemPromocion.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO
                                Aux_VarDescuento.GLOSA = itemPromocion.GLOSA
                                Aux_VarDescuento.GLOSA1 = itemPromocion.GLOSA
                                Aux_VarDescuento.PRECIO_FINAL = Aux_Precio
                                Aux_VarDescuento.IMPORTE_DESCUENTO = Aux_DescuentoMaximo
                                Aux_VarDescuento.IMPORTE_DESCUENTO1 = Aux_DescuentoMaximo
                                Aux_VarDescuento.IMPORTE_DESCUENTO2 = 0.0
                            End If
                        Else
                            Aux_FlagContinuar = False
                        End If
                    Else
                        'aca va el tema de los motores que no son simples (de todas formas creo que no se lanzará esta promocion)
                    End If
                Next

                ' The preferential percentage applies to the list price and replaces the result
                ' only when it is strictly lower. If the motors left 80, a preferential 25% gives
                ' 75 and wins; an equal price keeps the motor. IDMOTOR becomes 9999 and
                ' TIPO_PROMOCION is emptied, while IDMOTOR2 keeps any earlier value.
                If (porcentaje_dscto_preferencial > 0 And params.TipoCompraIdItem) Then
                    Aux_Precio = params.Precio - ((porcentaje_dscto_preferencial / 100) * params.Precio)
                    Aux_DescuentoMaximo = ((porcentaje_dscto_preferencial / 100) * params.Precio)
                    If Aux_Precio < Aux_VarDescuento.PRECIO_FINAL Then
                        Aux_VarDescuento.IDMOTOR = 9999
                        Aux_VarDescuento.TIPO_PROMOCION = ""
                        Aux_VarDescuento.PORC_DESCUENTO_MINIMO = porcentaje_dscto_preferencial
                        Aux_VarDescuento.PORC_DESCUENTO_MINIMO1 = porcentaje_dscto_preferencial
                        Aux_VarDescuento.PORC_DESCUENTO_MINIMO2 = 0.0
                        Aux_VarDescuento.PRECIO_OFERTA = 0
                        Aux_VarDescuento.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO = 0
                        Aux_VarDescuento.GLOSA = "DESC PREFERENCIAL"
                        Aux_VarDescuento.GLOSA1 = "DESC PREFERENCIAL"
                        Aux_VarDescuento.PRECIO_FINAL = Aux_Precio
                        Aux_VarDescuento.IMPORTE_DESCUENTO = Aux_DescuentoMaximo
                        Aux_VarDescuento.IMPORTE_DESCUENTO1 = Aux_DescuentoMaximo
                        Aux_VarDescuento.IMPORTE_DESCUENTO2 = 0.0
                    End If
                End If
            End If


            'DsctSobre_Dscto
            For Each itemPromocion As MotorPromociones_BE In Aux_ListaFinal
                Dim Aux_FlagMotor As Boolean = True


                ' Stacked stage: these motors discount the PRECIO_FINAL left by the simple and
                ' preferential stages, so this loop must come after them. Its filters match the
                ' simple stage except that there is no DNI check, no minimum quantity and no
                ' TOPEMAXIMO cap.
                If itemPromocion.TIPO_PROMOCION = "Descuento Sobre Descuento" Then 'DsctSobre_Dscto

                    '------------------------Temporadas

                    If itemPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso Aux_FlagMotor Then
                        Dim rowsparamcaract() As DataRow = PromocionesActivas_promParamCaractTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDITEM=" & params.TemporadaIdItem)
                        If rowsparamcaract.Count = 0 Then Aux_FlagMotor = False
                    End If

                    '---------------------- Tipos de Compra
                    If itemPromocion.PARAMETROS.FLAG_TIPOCOMPRA = "S" AndAlso Aux_FlagMotor Then
                        If itemPromocion.PARAMETROS.FLAG_TIPO_COMPRA = "S" Then 'LISTA BLANCA
                            ' Same whitelist and blacklist rule for purchase types as in the
                            ' simple stage, with list items 10 or 11.
                            If Not itemPromocion.CARACTERISTICAS.Any(Function(cx) cx.ID = params.TipoCompraIdItem And
                                                         (cx.IDLISTAITEMS = 11 Or cx.IDLISTAITEMS = 10)) Then
                                Aux_FlagMotor = False
                            End If

                        ElseIf itemPromocion.PARAMETROS.FLAG_TIPO_COMPRA = "N" Then 'LISTA NEGRA
                            If itemPromocion.CARACTERISTICAS.Any(Function(cy) cy.ID = params.TipoCompraIdItem And
                                                         (cy.IDLISTAITEMS = 11 Or cy.IDLISTAITEMS = 10)) Then
                                Aux_FlagMotor = False
                            End If
                        End If
                    End If
                    '---------------------Categorias

                    If itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" AndAlso Aux_FlagMotor Then
                        Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                        If rowscalinea.Count = 0 Then Aux_FlagMotor = False
                    End If

                    If itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And itemPromocion.PARAMETROS.FLAG_CONVENIOS = "N" Then
                        'Asigno el Porcentaje de Descuento para todo el motor en base a los datos de la tabla promCategLinea
                        Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                        For Each Row_CatLin As DataRow In rowscalinea
                            If Row_CatLin("IDCATEGORIA") = params.Idcategoria And
                            Row_CatLin("IDLINEA") = params.Idlinea And
                            itemPromocion.TIPO_PROMOCION = "Descuento Diferencial" Then
                                itemPromocion.PORC_DESCUENTO_MINIMO = Row_CatLin("DESCUENTO")
                            End If
                        Next
                    ElseIf itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                     itemPromocion.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                        'Asigno el Porcentaje de Descuento para todo el motor en base a los datos de la tabla promCategLinea
                        Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                        For Each Row_CatLin As DataRow In rowscalinea
                            If Row_CatLin("IDCATEGORIA") = params.Idcategoria And
                            Row_CatLin("IDLINEA") = params.Idlinea Then
                                For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                                    ' Only the percentage comes from the convenio here; TOPEMAXIMO
                                    ' is neither set nor read in this stage.
                                    itemPromocion.PORC_DESCUENTO_MINIMO = element2.DESCUENTO
                                Next
                            End If
                        Next
                    End If

                    ' ----------------------------- Lista de Productos (Flag Cabecera)
                    If itemPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" AndAlso Aux_FlagMotor Then
                        Dim promProdnew() As DataRow = PromocionesActivas_promProdTable.Select("FLAG_LISTA_NEGRA=0 AND IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")

                        If promProdnew.Count = 0 Then Aux_FlagMotor = False
                    End If

                    'prodalt list PRECIO DE OFERTA X EL MENOR
                    If itemPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" Then
                        Dim promProddes() As DataRow = PromocionesActivas_promProdTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")

                        For Each row_prodAlt As DataRow In promProddes
                            If row_prodAlt("CODIGO_PRODUCTO") = params.Codigo_padre And
                            itemPromocion.TIPO_PROMOCION = "Descuento Diferencial" Then
                                ' This stage reads only the row's DESCUENTO, without
                                ' FLAG_LISTA_PRECIO_OFERTA. The result's GLOSA is set to the
                                ' motor's glosa whenever a matching row exists, independent of the
                                ' eligibility checks that follow.
                                itemPromocion.PORC_DESCUENTO_MINIMO = row_prodAlt("DESCUENTO")
                                Aux_VarDescuento.GLOSA = itemPromocion.GLOSA
                            End If
                        Next
                    End If

                    'Convenios


                    If itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                     itemPromocion.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                        For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                            itemPromocion.PORC_DESCUENTO_MINIMO = element2.DESCUENTO
                        Next
                    End If

                    If itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" Then
                        If cbConvenios.EditValue = 0 Then Aux_FlagMotor = False 'QUIERE DECIR QUE EL MOTOR POSEE CONVENIO PERO EL USUARIO ESTA DESACTIVANDO EL PROCESO DE CONVENIO, ENTONCES NO APLICO EL MOTOR
                        ' Convenio motors qualify only when they are the one selected in
                        ' cbConvenios, and this rejection is not guarded by Aux_FlagMotor.
                        If itemPromocion.IDMOTOR <> cbConvenios.EditValue Then Aux_FlagMotor = False 'ESTE VALIDADOR ME PERMITE PROCESAR LOS DESCUENTOS SOLO DEL CONVENIO, YA QUE SI EXISTE CONVENIO PERO 
                        'EL USUARIO SELECCIONA UNO EN PARTICULAR, DEBO PROCESAR SOLO PARA UNO EL MOTOR 
                    End If
                    'lista negra list
                    If itemPromocion.PARAMETROS.FLAG_LISTA_NEGRA = "S" AndAlso Aux_FlagMotor Then
                        ' A blacklisted product rejects the motor, as in the simple stage.
                        Dim rowsprodnegra() As DataRow = PromocionesActivas_promProdTable.Select("FLAG_LISTA_NEGRA=1 AND  IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")
                        If rowsprodnegra.Count > 0 Then Aux_FlagMotor = False
                    End If
                    '-----------------------Marcas
                    If itemPromocion.PARAMETROS.FLAG_MARCA = "S" AndAlso Aux_FlagMotor Then
                        If Not itemPromocion.MARCAS.Any(Function(da) da.IDMARCA = params.Idmarca) Then Aux_FlagMotor = False
                    Else
                        If itemPromocion.PARAMETROS.FLAG_MARCA = "S" And itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                            itemPromocion.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                            If itemPromocion.MARCAS.Any(Function(da) da.IDMARCA = params.Idmarca) Then
                                For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                                    itemPromocion.PORC_DESCUENTO_MINIMO = element2.DESCUENTO
                                Next
                            End If
                        End If
                    End If
                    If Aux_FlagMotor Then
                        If itemPromocion.PRECIO_OFERTA > 0 Then

                            If itemPromocion.PORC_DESCUENTO_MINIMO > 0 Then
                                Aux_Precio = itemPromocion.PRECIO_OFERTA - ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * itemPromocion.PRECIO_OFERTA)
                                Aux_DescuentoMaximo = ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * itemPromocion.PRECIO_OFERTA)
                            Else
                                Aux_Precio = itemPromocion.PRECIO_OFERTA
                                Aux_DescuentoMaximo = (Aux_VarDescuento.PRECIO_FINAL - itemPromocion.PRECIO_OFERTA)
                            End If
                        Else
                            ' The percentage compounds on the price already reached: list 100, 20%
                            ' from a simple motor gives 80, and a stacked 10% then gives 72, with
                            ' 8 as this step's amount.
                            Aux_Precio = Aux_VarDescuento.PRECIO_FINAL - ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * Aux_VarDescuento.PRECIO_FINAL)
                            Aux_DescuentoMaximo = ((itemPromocion.PORC_DESCUENTO_MINIMO / 100) * Aux_VarDescuento.PRECIO_FINAL)
                        End If

                        ' The test is strictly less-than, so a stacked motor that gives no
                        ' reduction is never recorded. Several stacked motors compound in list
                        ' order, each on the latest PRECIO_FINAL, and IDMOTOR2 names the last one
                        ' applied while IDMOTOR keeps the base motor.
                        If Aux_Precio < Aux_VarDescuento.PRECIO_FINAL Then
                            Aux_VarDescuento.IDMOTOR2 = itemPromocion.IDMOTOR
                            Aux_VarDescuento.TIPO_PROMOCION = itemPromocion.TIPO_PROMOCION
                            ' Totals are recomputed against the list price. In the 100 → 80 → 72
                            ' example, PORC_DESCUENTO_MINIMO becomes 28, both IMPORTE_DESCUENTO
                            ' and IMPORTE_DESCUENTO2 become 28, and PORC_DESCUENTO_MINIMO2 keeps
                            ' the stacked 10. The fields ending in 1 still hold the base 20.
                            Aux_VarDescuento.PORC_DESCUENTO_MINIMO = 100 - ((Aux_Precio * 100) / params.Precio)
                            Aux_VarDescuento.PORC_DESCUENTO_MINIMO2 = itemPromocion.PORC_DESCUENTO_MINIMO
                            Aux_VarDescuento.PRECIO_OFERTA = itemPromocion.PRECIO_OFERTA
                            Aux_VarDescuento.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO = itemPromocion.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO
                            ' With a non-empty GLOSA the glosas are joined with " | " and GLOSA2
                            ' takes the stacked one. With no other winner, the default gives
                            ' "PRECIO BLANCO | " plus the motor's glosa. GLOSA2 stays "" when
                            ' GLOSA was empty.
                            If Aux_VarDescuento.GLOSA <> "" Then
                                Aux_VarDescuento.GLOSA = Aux_VarDescuento.GLOSA & " | " & itemPromocion.GLOSA
                                Aux_VarDescuento.GLOSA2 = itemPromocion.GLOSA
                            Else
                                Aux_VarDescuento.GLOSA = itemPromocion.GLOSA
                            End If
                            Aux_VarDescuento.PRECIO_FINAL = Aux_Precio
                            Aux_VarDescuento.IMPORTE_DESCUENTO = params.Precio - Aux_Precio
                            Aux_VarDescuento.IMPORTE_DESCUENTO2 = params.Precio - Aux_Precio
                            Aux_FlagContinuar = False
                        End If
                    End If

                End If
            Next


            'dscto2doProducto
            For Each itemPromocion As MotorPromociones_BE In Aux_ListaFinal
                Dim Aux_FlagMotor As Boolean = True


                ' This stage never changes the returned Descuento. It only adds rows to
                ' TBDscto2doProductoLista and shows btn2doProducto.
                If itemPromocion.TIPO_PROMOCION = "Descuento 2do Producto" Then 'dscto2doProducto

                    '------------------------Temporadas
                    If itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And itemPromocion.PARAMETROS.FLAG_2DO_PRODUCTO = "S" And itemPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" AndAlso Aux_FlagMotor Then

                        ' As the first item with no seasons configured, the scanned item needs a
                        ' category-line row for this motor. If FLAG_CATEGORIAS or
                        ' FLAG_2DO_PRODUCTO is not "S", neither first-item check runs and the item
                        ' passes.
                        Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                        If rowscalinea.Count = 0 Then Aux_FlagMotor = False

                    End If

                    ' With seasons configured, the first item needs both a season row and a
                    ' category-line row; either one missing rejects it.
                    If itemPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And itemPromocion.PARAMETROS.FLAG_2DO_PRODUCTO = "S" And itemPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso Aux_FlagMotor Then
                        Dim rowsparamcaract() As DataRow = PromocionesActivas_promParamCaractTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDITEM=" & params.TemporadaIdItem)
                        If rowsparamcaract.Count = 0 Then Aux_FlagMotor = False

                        Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                        If rowscalinea.Count = 0 Then Aux_FlagMotor = False
                    End If

                    ' An item that fails as the first item is checked again as the second item.
                    ' Aux_FlagMotor is reset, FLAG_CATEGORIAS2 checks the same promCategLinea
                    ' table, and FLAG_LISTA_PRODUCTOS2 checks promProdTable2 with no blacklist
                    ' condition. If neither flag is "S", the item passes.
                    If Aux_FlagMotor = False Then
                        'VALIDO QUE CUMPLA CRITERIOS PARA ITEM 2
                        Aux_FlagMotor = True

                        If itemPromocion.PARAMETROS.FLAG_CATEGORIAS2 = "S" And itemPromocion.PARAMETROS.FLAG_2DO_PRODUCTO = "S" AndAlso Aux_FlagMotor Then

                            Dim rowscalinea() As DataRow = PromocionesActivas_promCategLineaTable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDCATEGORIA=" & params.Idcategoria & " AND IDLINEA=" & params.Idlinea)
                            If rowscalinea.Count = 0 Then Aux_FlagMotor = False

                        End If

                        ' ----------------------------- Lista de Productos (Flag Cabecera)
                        If itemPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And itemPromocion.PARAMETROS.FLAG_2DO_PRODUCTO = "S" AndAlso Aux_FlagMotor Then

                            Dim promProdnew() As DataRow = PromocionesActivas_promProdTable2.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND CODIGO_PRODUCTO='" & params.Codigo_padre & "'")
                            If promProdnew.Count = 0 Then Aux_FlagMotor = False

                        End If
                    End If

                    If Aux_FlagMotor Then

                        ' This rescan finds every motor with the same type and IDMOTOR,
                        ' itemPromocion included, so duplicates of a motor in the list add their
                        ' rows again.
                        For Each CabecerasCampania_obj As MotorPromociones_BE In Aux_ListaFinal

                            If CabecerasCampania_obj.TIPO_PROMOCION = "Descuento 2do Producto" And CabecerasCampania_obj.IDMOTOR = itemPromocion.IDMOTOR Then
                                ' Adds one row per CATEGORIASLINEAS2 entry, with the scanned item
                                ' as the first product and an empty second product, pricing taken
                                ' from that line entry. Each entry costs one Lista_Todas_Lineas
                                ' query and one ObtenerLight call.
                                For Each LineasUTilizar As MotorPromocionesCategoriasLineas2_BE In CabecerasCampania_obj.CATEGORIASLINEAS2
                                    Dim fromtableLinea As New DataTable
                                    Dim ObjLinea As New Producto_BE
                                    fromtableLinea = FamiliaLinea_BL.Lista_Todas_Lineas(" and idlinea=" & LineasUTilizar.IDLINEA, False)
                                    ' Takes the last row of the line lookup. An empty result makes
                                    ' Rows(-1) throw, so every IDLINEA in CATEGORIASLINEAS2 must
                                    ' exist in that lookup.
                                    Dim rowLinea = fromtableLinea.Rows(fromtableLinea.Rows.Count - 1)
                                    ObjLinea = Producto_BL.ObtenerLight(params.Codigo_padre)

                                    Dim Row_2doProd As DataRow = TBDscto2doProductoLista.NewRow
                                    Row_2doProd("CODIGO_PRODUCTO") = params.Codigo_padre
                                    Row_2doProd("DESCRIPCION") = ObjLinea.Producto
                                    Row_2doProd("PRECIO_UNITARIO") = params.Precio
                                    Row_2doProd("IDLINEA") = LineasUTilizar.IDLINEA
                                    Row_2doProd("LINEA") = rowLinea("linea")
                                    Row_2doProd("CODIGO_PRODUCTO2") = ""
                                    Row_2doProd("DESCRIPCION2") = ""
                                    Row_2doProd("LISTA_PRECIO") = LineasUTilizar.DESCUENTO
                                    Row_2doProd("PRECIO_OFERTA") = LineasUTilizar.PRECIO_OFERTA
                                    btn2doProducto.Visible = True
                                    TBDscto2doProductoLista.Rows.Add(Row_2doProd)
                                    ' Calling AcceptChanges after each Add leaves every row
                                    ' Unchanged, so the table reports no pending changes.
                                    TBDscto2doProductoLista.AcceptChanges()

                                Next
                                ' For each PRODUCTO2 entry, the product and its line name are
                                ' looked up. A row pairing the scanned item with that product is
                                ' then added once per CATEGORIASLINEAS entry whose IDLINEA equals
                                ' the item's line, so two matching entries add two identical rows,
                                ' which are collapsed below.
                                For Each linapromds As MotorPromocionesProductos2_BE In CabecerasCampania_obj.PRODUCTO2
                                    Dim tablelinapromds As New DataTable
                                    Dim objproductolinapromds As New Producto_BE
                                    objproductolinapromds = Producto_BL.ObtenerLight(linapromds.CODIGO_PRODUCTO)
                                    tablelinapromds = FamiliaLinea_BL.Lista_Todas_Lineas(" and idlinea=" & objproductolinapromds.Idlinea, False)
                                    Dim rowlinapromds = tablelinapromds.Rows(tablelinapromds.Rows.Count - 1)

                                    For Each CATEGORIASLINEAS_obj As MotorPromocionesCategoriasLineas_BE In CabecerasCampania_obj.CATEGORIASLINEAS
                                        If CATEGORIASLINEAS_obj.IDLINEA = params.Idlinea Then


                                            Dim Row_2doProd As DataRow = TBDscto2doProductoLista.NewRow
                                            Row_2doProd("CODIGO_PRODUCTO2") = linapromds.CODIGO_PRODUCTO
                                            Row_2doProd("DESCRIPCION2") = objproductolinapromds.Producto
                                            Row_2doProd("LISTA_PRECIO") = linapromds.DESCUENTO
                                            Row_2doProd("PRECIO_OFERTA") = linapromds.PRECIO_OFERTA

                                            ' The second product's description is already copied
                                            ' into the row above. The scanned item is read into its
                                            ' own variable so the second product's stays intact.
                                            Dim objProductoEscaneado As Producto_BE = Producto_BL.ObtenerLight(params.Codigo_padre)

                                            Row_2doProd("CODIGO_PRODUCTO") = params.Codigo_padre
                                            Row_2doProd("DESCRIPCION") = objProductoEscaneado.Producto
                                            Row_2doProd("PRECIO_UNITARIO") = params.Precio
                                            Row_2doProd("IDLINEA") = params.Idlinea
                                            ' IDLINEA holds the scanned item's line, while LINEA
                                            ' takes the name looked up for the second product's
                                            ' line.
                                            Row_2doProd("LINEA") = rowlinapromds("linea")

                                            btn2doProducto.Visible = True
                                            TBDscto2doProductoLista.Rows.Add(Row_2doProd)
                                            TBDscto2doProductoLista.AcceptChanges()
                                        End If
                                    Next
                                Next
                            End If
                        Next

                        '-----------------------
                        Dim dvnew As DataView
                        dvnew = New DataView(TBDscto2doProductoLista)
                        Dim NewTable As DataTable

                        ' The distinct copy over all nine columns collapses the identical rows
                        ' that repeated scans or duplicate entries add. ToTable builds a new
                        ' table; the old instance is then cleared, and the field refers to the new
                        ' one.
                        NewTable = dvnew.ToTable(True, "CODIGO_PRODUCTO", "DESCRIPCION", "PRECIO_UNITARIO", "IDLINEA", "LINEA", "CODIGO_PRODUCTO2", "DESCRIPCION2", "LISTA_PRECIO", "PRECIO_OFERTA")

                        TBDscto2doProductoLista.Clear()
                        TBDscto2doProductoLista = NewTable
                    End If


                End If

            Next


        End If
        ' This block runs on estadoDsctGlobal alone, so it can act even when no price was
        ' computed. Any row added clears the flag, which skips the block on later calls until the
        ' flag is True again. Rows are appended to TBDsctoGlobal without clearing it first.
        If estadoDsctGlobal = True Then
            ' Each TBDsctoGlobalCumpleanio row is copied with a zero importe_descuento.
            ' cbDescuentosGlobales is shown only while EstadoDescuentoPreferencial is True.
            For Each item As DataRow In TBDsctoGlobalCumpleanio.Rows
                Dim row As DataRow = TBDsctoGlobal.NewRow
                row("idmotor") = item("idmotor")
                row("TipoDescuento") = item("TipoDescuento")
                row("IDPERSONA") = item("IDPERSONA")
                row("Descuento") = item("Descuento")
                row("importe_descuento") = 0.0
                TBDsctoGlobal.Rows.Add(row)
                estadoDsctGlobal = False
                If EstadoDescuentoPreferencial Then
                    cbDescuentosGlobales.Visible = True
                Else
                    cbDescuentosGlobales.Visible = False
                End If
            Next
            For Each itemPromocion As MotorPromociones_BE In Aux_ListaFinal
                If itemPromocion.TIPO_PROMOCION = "Descuento Global" Then
                    ' Adds one row per promDNI row for this motor and customer for each
                    ' CantidadTickes entry that is active for the motor. One DNI row with two
                    ' active entries gives two identical rows, which the Distinct below reduces to
                    ' one.
                    Dim rowpromdni() As DataRow = PromocionesActivas_promDNITable.Select("IDMOTOR=" & itemPromocion.IDMOTOR & " AND IDPERSONA=" & Aux_Codigo)
                    For Each row_promdni As DataRow In rowpromdni
                        For Each capmpania In CantidadTickes
                            If capmpania.ESTADO = True And capmpania.IDMOTOR = itemPromocion.IDMOTOR Then
                                Dim rowglobal As DataRow = TBDsctoGlobal.NewRow
                                rowglobal("idmotor") = itemPromocion.IDMOTOR
                                rowglobal("TipoDescuento") = itemPromocion.GLOSA
                                rowglobal("IDPERSONA") = row_promdni("IDPERSONA")
                                rowglobal("Descuento") = row_promdni("DESCUENTO")
                                rowglobal("importe_descuento") = 0.0
                                TBDsctoGlobal.Rows.Add(rowglobal)
                                estadoDsctGlobal = False
                                If EstadoDescuentoPreferencial Then
                                    cbDescuentosGlobales.Visible = True
                                Else
                                    cbDescuentosGlobales.Visible = False
                                End If
                            End If
                        Next
                    Next
                    ' A generic voucher adds one row with IDPERSONA 0 and the voucher code. Unlike
                    ' the other rows, it makes cbDescuentosGlobales visible whatever
                    ' EstadoDescuentoPreferencial is.
                    If itemPromocion.PARAMETROS.FLAG_GLOBAL = "S" And itemPromocion.PARAMETROS.FLAG_VALE_GENERICO = "S" Then
                        Dim rowglobal As DataRow = TBDsctoGlobal.NewRow
                        rowglobal("idmotor") = itemPromocion.IDMOTOR
                        rowglobal("TipoDescuento") = itemPromocion.GLOSA
                        rowglobal("IDPERSONA") = 0
                        rowglobal("Descuento") = itemPromocion.PORC_DESCUENTO_MINIMO
                        rowglobal("importe_descuento") = 0.0
                        rowglobal("codigo_vale_generico") = itemPromocion.PARAMETROS.CODIGO_VALE_GENERICO
                        TBDsctoGlobal.Rows.Add(rowglobal)
                        estadoDsctGlobal = False
                        cbDescuentosGlobales.Visible = True
                    End If

                    ' Only when this motor is the one selected in cbDescuentosGlobales: one row
                    ' per CONVENIO entry, with the entry's RUC stored in IDPERSONA.
                    If itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" And
                     itemPromocion.IDMOTOR = cbDescuentosGlobales.EditValue And cbDescuentosGlobales.EditValue <> 0 Then
                        For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO

                            Dim rowglobal As DataRow = TBDsctoGlobal.NewRow
                            rowglobal("idmotor") = itemPromocion.IDMOTOR
                            rowglobal("TipoDescuento") = itemPromocion.GLOSA
                            rowglobal("IDPERSONA") = element2.RUC
                            rowglobal("Descuento") = element2.DESCUENTO
                            rowglobal("importe_descuento") = 0.0

                            TBDsctoGlobal.Rows.Add(rowglobal)
                            estadoDsctGlobal = False
                            If EstadoDescuentoPreferencial Then
                                cbDescuentosGlobales.Visible = True
                            Else
                                cbDescuentosGlobales.Visible = False
                            End If

                        Next
                    End If


                    ' TablaGlobalConvenio is refilled from the first convenio motor that has at
                    ' least one entry. The flag is cleared inside the entry loop, so later motors
                    ' skip this step. A motor with no entries clears the table but leaves the flag
                    ' set, which lets the next convenio motor fill it.
                    If estadoDsctGlobalConvenios Then
                        If itemPromocion.PARAMETROS.FLAG_CONVENIOS = "S" Then

                            TablaGlobalConvenio.Clear()
                            For Each element2 As MotorPromocionesConvenio_BE In itemPromocion.CONVENIO
                                Dim rowglobal As DataRow = TablaGlobalConvenio.NewRow
                                rowglobal("idmotor") = itemPromocion.IDMOTOR
                                rowglobal("TipoDescuento") = itemPromocion.GLOSA
                                rowglobal("IDPERSONA") = element2.RUC
                                rowglobal("Descuento") = element2.DESCUENTO
                                rowglobal("importe_descuento") = 0.0
                                rowglobal("codigo_vale_generico") = ""
                                TablaGlobalConvenio.Rows.Add(rowglobal)
                                estadoDsctGlobalConvenios = False
                                If EstadoDescuentoPreferencial Then
                                    cbDescuentosGlobales.Visible = True
                                Else
                                    cbDescuentosGlobales.Visible = False
                                End If

                            Next
                        End If
                    End If
                End If

            Next

            If estadoDsctGlobal = False Then

                ' This is reached only after this pass added at least one row, so CopyToDataTable,
                ' which throws on an empty sequence, always gets rows. DataRowComparer compares
                ' the rows' values, so rows with equal values are kept once.
                tmpTBDsctoGlobal = TBDsctoGlobal.AsEnumerable().Distinct(DataRowComparer.Default).CopyToDataTable()
                'AGREGADO SOLO PARA REUTILIZAR ARCHIVO, PUEDE QUE AFECTE EN ALGUN LADO.

            End If
        End If


        ' The same Descuento is returned whether or not the global block ran; global rows reach
        ' other code only through the form's tables.
        Return Aux_VarDescuento

    End Function

End Class
