' Picks the best discount for one sale item and fills the second-product and global-discount
' tables that the rest of the form reads. ProcesaDescuento starts from the item's list price and
' evaluates promotions only while EstadoCalcularPromocionMxN is True. It does so in three passes:
' non-cumulative promotions and the preferential percentage compete for the lowest final price,
' 'Descuento Sobre Descuento' promotions then compound on that price, and 'Descuento 2do Producto'
' promotions add offer rows to TBDscto2doProductoLista. Separately, while estadoDsctGlobal is
' True, it loads birthday, customer, generic-voucher and agreement rows into TBDsctoGlobal and
' TablaGlobalConvenio and builds a duplicate-free copy in tmpTBDsctoGlobal. The form state it
' reads (PromocionesActivas, CantidadTickes, Aux_Codigo, cbConvenios and the flag fields) must be
' set before the call, and the method clears estadoDsctGlobal itself once rows are added.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.GLOBALES
Imports System.Security.Cryptography
Imports DevExpress.XtraPrinting

Imports DevExpress.XtraEditors.Repository
Imports Google.Apis.Drive.v3
Imports Google.Apis.Download

Imports Google
Imports Google.Apis
Imports Google.Apis.Auth
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports System.Drawing.Printing


Imports Reportes.Win.ReportesPOS

Imports Ionic.Zip

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns a Descuento in which PRECIO_FINAL is the unit price after the winning promotions,
    ''' IMPORTE_DESCUENTO is the amount taken off and GLOSA is its text. When
    ''' EstadoCalcularPromocionMxN is False, no promotion is evaluated and the Descuento comes back
    ''' as newly constructed, though the global-discount tables can still be filled.
    ''' </summary>
    Public Function ProcesaDescuento(ByVal params As ParametrosDescuento, Optional ByVal iditem As Integer = 0) As TelviZo.BusinessEntities.Descuento
        'Declaramos una variable tipo Descuento, que vamos a utilizar para la funcion de Procesar descuento, para rescatar el mejor descuento...
        Dim descuentoProcesado As New Descuento

        'Para controlar el ingreso de promciones o descuentos
        Dim existeDescuento As Boolean

        'Agregado para coger todas las promociones activas
        Dim PromocionesActivasTMP As New List(Of MotorPromociones_BE)

        ' PromocionesActivas may be Nothing or empty; the passes below then loop over an empty
        ' list and no promotion wins, although the preferential percentage can still apply.
        If Not IsNothing(PromocionesActivas) AndAlso PromocionesActivas.Count > 0 Then
            PromocionesActivasTMP.AddRange(PromocionesActivas)
        End If

        Dim continua As Boolean = True
        ' Scratch values reused by every candidate: importe_mejorDescuento is the candidate's
        ' final unit price and mejorImporteDescuento the amount it takes off. Both are overwritten
        ' before each comparison, so nothing carries over between promotions.
        Dim importe_mejorDescuento As Decimal = 0
        Dim mejorImporteDescuento As Decimal = 0

        ' Cleared when the item appears in TBExcepcionDescuentos. That skips only the
        ' non-cumulative pass and the preferential percentage; the cumulative and second-product
        ' passes below still run.
        Dim procesarDescuento As Boolean = True

        'DESCUENTO MxN
        If EstadoCalcularPromocionMxN = True Then
            ' Baseline result: no discount, final price equal to params.Precio and the 'PRECIO
            ' BLANCO' text. Every later comparison is against the PRECIO_FINAL set here, so a
            ' promotion must reach this price or lower to replace it.
            descuentoProcesado.IDMOTOR = "9998"
            descuentoProcesado.PORC_DESCUENTO_MINIMO = 0
            descuentoProcesado.PORC_DESCUENTO_MINIMO1 = 0
            descuentoProcesado.PORC_DESCUENTO_MINIMO2 = 0
            descuentoProcesado.IMPORTE_DESCUENTO = 0
            descuentoProcesado.IMPORTE_DESCUENTO1 = 0
            descuentoProcesado.IMPORTE_DESCUENTO2 = 0
            descuentoProcesado.PRECIO_FINAL = params.Precio
            descuentoProcesado.IDITEM = params.TipoCompraIdItem
            descuentoProcesado.GLOSA = "PRECIO BLANCO"
            descuentoProcesado.GLOSA1 = "PRECIO BLANCO"
            descuentoProcesado.GLOSA2 = ""

            ' With no exception table, the item is eligible. Otherwise every row is scanned, and
            ' any row whose IDITEM equals params.TipoCompraIdItem blocks the non-cumulative pass,
            ' leaving the baseline in place.
            If IsNothing(TBExcepcionDescuentos) Then
                procesarDescuento = True
            Else
                For Each dtrow As DataRow In TBExcepcionDescuentos.Rows
                    If dtrow("IDITEM") = params.TipoCompraIdItem Then
                        descuentoProcesado.PORC_DESCUENTO_MINIMO = 0
                        descuentoProcesado.IMPORTE_DESCUENTO = 0
                        descuentoProcesado.PRECIO_FINAL = params.Precio
                        descuentoProcesado.IDITEM = params.TipoCompraIdItem
                        procesarDescuento = False
                    End If
                Next
            End If

            ' Non-cumulative pass: each promotion not of the six excluded types runs through a
            ' chain of filters that can turn existeDescuento False, and the survivor with the
            ' lowest final price becomes the result.
            If procesarDescuento = True Then

                'Descuentos No Acumulativos (GENERAR ITERACIONES DE OTROS DESCUENTOS)
                For Each iMotor As MotorPromociones_BE In PromocionesActivasTMP

                    'Omitimos las promociones
                    If iMotor.TIPO_PROMOCION <> "Descuento Sobre Descuento" And iMotor.TIPO_PROMOCION <> "Descuento Global" And iMotor.TIPO_PROMOCION <> "Compre M pague N" And iMotor.TIPO_PROMOCION <> "Descuento Combos" And iMotor.TIPO_PROMOCION <> "Descuento Manual" And iMotor.TIPO_PROMOCION <> "Descuento 2do Producto" Then
                        ' Reset for every promotion, so a rejection never carries over to the next
                        ' one.
                        existeDescuento = True
                        'Cantidad de Tickets
                        If CantidadTickes Is Nothing Then
                        Else
                            ' Ticket counts are matched to the promotion by GLOSA text, not by
                            ' IDMOTOR. A plain 'Descuento' promotion with a positive ticket
                            ' maximum and FLAG_DNI 'S' is refused, with a dialog, once the count
                            ' reaches the maximum; for example, a maximum of 3 refuses at 3
                            ' tickets. When several entries share the GLOSA, the last one decides,
                            ' because the Else branch sets existeDescuento back to True.
                            For Each itemCantidadTicket As MotorPromociones_BE In CantidadTickes
                                If itemCantidadTicket.GLOSA = iMotor.GLOSA Then
                                    If iMotor.TIPO_PROMOCION = "Descuento" AndAlso iMotor.CANTIDAD_TICKET_MAXIMO > 0 AndAlso itemCantidadTicket.CANTIDAD_TICKET >= iMotor.CANTIDAD_TICKET_MAXIMO And iMotor.PARAMETROS.FLAG_DNI = "S" Then
                                        Dim msj As New MensajeSimple
                                        msj.Titulo = "DESCUENTO NO APLICABLE"
                                        msj.Mensaje = "La cantidad de Tickets excede la cantidad máxima de la promoción de descuento: " & iMotor.GLOSA
                                        msj.ShowDialog()
                                        msj.Dispose()
                                        ' Ejecutar mensaje para indicar que ya no puede tomar descuento
                                        existeDescuento = False
                                        ' Cleared for the rest of the form to read; this method
                                        ' never sets it back to True.
                                        EstadoCantidadMaximaTicket = False
                                    Else

                                        existeDescuento = True

                                    End If
                                End If
                            Next
                        End If

                        ' With FLAG_DNI 'S', the promotion applies only when Aux_Codigo equals one
                        ' of the IDPERSONA values in its DNI list.
                        If iMotor.PARAMETROS.FLAG_DNI = "S" AndAlso existeDescuento = True Then
                            If Not iMotor.DNI.Any(Function(x) x.IDPERSONA = Aux_Codigo) Then
                                existeDescuento = False
                            End If

                        End If

                        ' Season filter: params.IdCaracteristica must be among the promotion's
                        ' CARACTERISTICAS.
                        If iMotor.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso existeDescuento = True Then
                            If Not iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdCaracteristica) Then
                                existeDescuento = False
                            End If

                        End If

                        ' The purchase-type filter works in two modes on the same CARACTERISTICAS
                        ' list: FLAG_TIPO_COMPRA 'S' makes it an allow list for
                        ' params.IdTipoCompra and 'N' makes it a deny list. Any other value leaves
                        ' the promotion unfiltered by purchase type.
                        If iMotor.PARAMETROS.FLAG_TIPOCOMPRA = "S" AndAlso existeDescuento = True Then
                            If iMotor.PARAMETROS.FLAG_TIPO_COMPRA = "S" Then
                                If Not iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdTipoCompra) Then
                                    existeDescuento = False
                                End If
                            ElseIf iMotor.PARAMETROS.FLAG_TIPO_COMPRA = "N" Then
                                If iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdTipoCompra) Then
                                    existeDescuento = False
                                End If
                            End If

                        End If

                        ' Only the category is checked here; the line is used below, and only for
                        ' choosing the percentage.
                        If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" AndAlso existeDescuento = True Then
                            If Not iMotor.CATEGORIASLINEAS.Any(Function(x) x.IDCATEGORIA = params.Idcategoria) Then
                                existeDescuento = False
                            End If
                        End If

                        ' Per-line percentages overwrite the promotion's PORC_DESCUENTO_MINIMO
                        ' before its price is computed, whether or not the filters above already
                        ' rejected it. Without agreements, only 'Descuento Diferencial' promotions
                        ' take the category-and-line DESCUENTO. With agreements, and only for the
                        ' promotion chosen in cbConvenios, a matching category and line takes the
                        ' agreement's DESCUENTO, and the last CONVENIO entry wins when there are
                        ' several.
                        If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_CONVENIOS = "N" Then
                            For Each iCat As MotorPromocionesCategoriasLineas_BE In iMotor.CATEGORIASLINEAS
                                If iCat.IDCATEGORIA = params.Idcategoria And iCat.IDLINEA = params.Idlinea And iMotor.TIPO_PROMOCION = "Descuento Diferencial" Then
                                    iMotor.PORC_DESCUENTO_MINIMO = iCat.DESCUENTO
                                End If
                            Next

                        ElseIf iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                            For Each iCat As MotorPromocionesCategoriasLineas_BE In iMotor.CATEGORIASLINEAS
                                If iCat.IDCATEGORIA = params.Idcategoria And iCat.IDLINEA = params.Idlinea Then
                                    For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                                        iMotor.PORC_DESCUENTO_MINIMO = ItemConvenio.DESCUENTO
                                    Next
                                End If
                            Next
                        End If

                        ' Product-list filter: params.Codigo_padre must be one of the promotion's
                        ' PRODUCTO codes.
                        If iMotor.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" AndAlso existeDescuento = True Then
                            If Not iMotor.PRODUCTO.Any(Function(x) x.CODIGO_PRODUCTO = params.Codigo_padre) Then
                                existeDescuento = False
                            End If
                        End If

                        ' For 'Descuento Diferencial', the listed product sets the percentage.
                        ' With FLAG_LISTA_PRECIO_OFERTA 'L' it is taken directly; with 'O' it is
                        ' derived from the product's offer price. For example, list price 50 and
                        ' offer 40 give 100 - 40*100/50 = 20, which reproduces 40 when the
                        ' promotion's own PRECIO_OFERTA is 0. This depends on params.Precio being
                        ' non-zero.
                        If iMotor.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" Then

                            For Each ItemProducto As MotorPromocionesProductos_BE In iMotor.PRODUCTO
                                If ItemProducto.CODIGO_PRODUCTO = params.Codigo_padre And iMotor.TIPO_PROMOCION = "Descuento Diferencial" Then
                                    If iMotor.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Then
                                        iMotor.PORC_DESCUENTO_MINIMO = ItemProducto.DESCUENTO
                                    ElseIf iMotor.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" Then
                                        iMotor.PORC_DESCUENTO_MINIMO = 100 - ((ItemProducto.PRECIO_OFERTA * 100) / params.Precio)
                                    End If
                                End If
                            Next


                        End If

                        ' Only the agreement selected in cbConvenios contributes its DESCUENTO;
                        ' with several CONVENIO entries, the last one's value is kept.
                        If iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                            For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                                iMotor.PORC_DESCUENTO_MINIMO = ItemConvenio.DESCUENTO
                            Next
                        End If

                        ' Agreement promotions are rejected unless cbConvenios has a non-zero
                        ' selection equal to this promotion's IDMOTOR, so only the selected
                        ' agreement can pass.
                        If iMotor.PARAMETROS.FLAG_CONVENIOS = "S" Then
                            If cbConvenios.EditValue = 0 Then
                                existeDescuento = False
                            End If
                            If iMotor.IDMOTOR <> cbConvenios.EditValue Then
                                existeDescuento = False
                            End If
                        End If

                        ' FLAG_LISTA_NEGRA reuses the PRODUCTO list as an exclusion list: a listed
                        ' Codigo_padre rejects the promotion.
                        If iMotor.PARAMETROS.FLAG_LISTA_NEGRA = "S" AndAlso existeDescuento = True Then
                            If iMotor.PRODUCTO.Any(Function(x) x.CODIGO_PRODUCTO = params.Codigo_padre) Then
                                existeDescuento = False
                            End If
                        End If

                        ' Brand filter: params.IdMarca must be among the promotion's MARCAS.
                        If iMotor.PARAMETROS.FLAG_MARCA = "S" AndAlso existeDescuento = True Then
                            If Not iMotor.MARCAS.Any(Function(x) x.IDMARCA = params.IdMarca) Then
                                existeDescuento = False
                            End If
                        ElseIf iMotor.PARAMETROS.FLAG_MARCA = "S" And iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                            If iMotor.MARCAS.Any(Function(x) x.IDMARCA = params.IdMarca) Then
                                For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                                    iMotor.PORC_DESCUENTO_MINIMO = ItemConvenio.DESCUENTO
                                Next
                            End If
                        End If

                        ' A CANTIDAD_MINIMA_UNIDADES of 0 means no minimum; otherwise
                        ' params.Cantidad must reach it. For example, a minimum of 3 rejects a
                        ' quantity of 2 and accepts 3.
                        If existeDescuento = True Then
                            'Obtener el monto minimo de unidades
                            If iMotor.CANTIDAD_MINIMA_UNIDADES > 0 AndAlso iMotor.CANTIDAD_MINIMA_UNIDADES > params.Cantidad Then
                                existeDescuento = False
                            End If

                        End If



                        If existeDescuento = True Then
                            ' There are three ways to reach the candidate price. An offer price
                            ' with a percentage applies the percentage on top of the offer: offer
                            ' 80 at 10% gives 72, with 8 recorded as the discount, measured from
                            ' the offer. An offer price alone becomes the final price, with the
                            ' whole gap to the list price as the discount: list 100 and offer 80
                            ' give 20. Otherwise the percentage applies to the list price: 100 at
                            ' 15% gives 85 and 15.
                            If iMotor.PRECIO_OFERTA > 0 Then
                                If iMotor.PORC_DESCUENTO_MINIMO > 0 Then
                                    importe_mejorDescuento = iMotor.PRECIO_OFERTA - ((iMotor.PORC_DESCUENTO_MINIMO / 100) * iMotor.PRECIO_OFERTA)
                                    mejorImporteDescuento = (iMotor.PORC_DESCUENTO_MINIMO / 100) * iMotor.PRECIO_OFERTA
                                Else
                                    importe_mejorDescuento = iMotor.PRECIO_OFERTA
                                    mejorImporteDescuento = params.Precio - iMotor.PRECIO_OFERTA
                                End If
                            Else

                                importe_mejorDescuento = params.Precio - ((iMotor.PORC_DESCUENTO_MINIMO / 100) * params.Precio)
                                mejorImporteDescuento = (iMotor.PORC_DESCUENTO_MINIMO / 100) * params.Precio
                            End If
                            ' Ties are accepted, so among equally priced promotions the one later
                            ' in the list wins. The slot-2 fields are zeroed so the cumulative
                            ' pass can fill them.
                            If importe_mejorDescuento < descuentoProcesado.PRECIO_FINAL Or importe_mejorDescuento = descuentoProcesado.PRECIO_FINAL Then

                                descuentoProcesado.IDMOTOR = iMotor.IDMOTOR
                                descuentoProcesado.IDMOTOR2 = iMotor.IDMOTOR2
                                descuentoProcesado.TIPO_PROMOCION = iMotor.TIPO_PROMOCION
                                descuentoProcesado.PORC_DESCUENTO_MINIMO = iMotor.PORC_DESCUENTO_MINIMO
                                descuentoProcesado.PORC_DESCUENTO_MINIMO1 = iMotor.PORC_DESCUENTO_MINIMO
                                descuentoProcesado.PORC_DESCUENTO_MINIMO2 = 0
                                descuentoProcesado.PRECIO_OFERTA = iMotor.PRECIO_OFERTA
                                descuentoProcesado.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO = iMotor.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO
                                descuentoProcesado.GLOSA = iMotor.GLOSA
                                descuentoProcesado.GLOSA1 = iMotor.GLOSA
                                descuentoProcesado.PRECIO_FINAL = importe_mejorDescuento
                                descuentoProcesado.IMPORTE_DESCUENTO = mejorImporteDescuento
                                descuentoProcesado.IMPORTE_DESCUENTO1 = mejorImporteDescuento
                                descuentoProcesado.IMPORTE_DESCUENTO2 = 0
                            End If
                        Else
                            continua = False
                        End If
                    Else
                    End If
                Next

                'DESCUENTO PREFERENCIAL (PASA A SER UN DESCUENTO GENERAL NO ASOCIADO AL ITEM INICIAL)
                If porcentaje_dscto_preferencial > 0 And params.TipoCompraIdItem Then

                    ' The preferential percentage competes with the winner above, on the list
                    ' price, and replaces it only when strictly cheaper: list 100 at 20% gives 80,
                    ' which beats a promotion at 85 but not one at 80. The condition uses
                    ' params.TipoCompraIdItem as a truth value, so a zero id skips this step.
                    importe_mejorDescuento = params.Precio - ((porcentaje_dscto_preferencial / 100) * params.Precio)
                    mejorImporteDescuento = (porcentaje_dscto_preferencial / 100) * params.Precio

                    If importe_mejorDescuento < descuentoProcesado.PRECIO_FINAL Then

                        ' IDMOTOR gets the fixed value 9999 and TIPO_PROMOCION an empty string,
                        ' since no promotion from the list supplied this discount.
                        descuentoProcesado.IDMOTOR = 9999
                        descuentoProcesado.TIPO_PROMOCION = ""
                        descuentoProcesado.PORC_DESCUENTO_MINIMO = porcentaje_dscto_preferencial
                        descuentoProcesado.PORC_DESCUENTO_MINIMO1 = porcentaje_dscto_preferencial
                        descuentoProcesado.PORC_DESCUENTO_MINIMO2 = 0
                        descuentoProcesado.PRECIO_OFERTA = 0
                        descuentoProcesado.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO = 0
                        descuentoProcesado.GLOSA = "DESC PREFERENCIAL"
                        descuentoProcesado.GLOSA1 = "DESC PREFERENCIAL"
                        descuentoProcesado.PRECIO_FINAL = importe_mejorDescuento
                        descuentoProcesado.IMPORTE_DESCUENTO = mejorImporteDescuento
                        descuentoProcesado.IMPORTE_DESCUENTO1 = mejorImporteDescuento
                        descuentoProcesado.IMPORTE_DESCUENTO2 = 0
                    End If

                End If
            End If

            'Descuentos Acumulativos () 
            For Each iMotor As MotorPromociones_BE In PromocionesActivasTMP
                'Omitimos las promociones
                If iMotor.TIPO_PROMOCION = "Descuento Sobre Descuento" Then
                    ' Cumulative pass for 'Descuento Sobre Descuento': it runs even when the
                    ' exception table blocked the first pass. It applies the same filters as
                    ' above, except the ticket limit, the DNI list and the minimum quantity.
                    existeDescuento = True
                    If iMotor.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso existeDescuento = True Then
                        If Not iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdCaracteristica) Then
                            existeDescuento = False
                        End If

                    End If
                    If iMotor.PARAMETROS.FLAG_TIPOCOMPRA = "S" AndAlso existeDescuento = True Then
                        If iMotor.PARAMETROS.FLAG_TIPO_COMPRA = "S" Then
                            If Not iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdTipoCompra) Then
                                existeDescuento = False
                            End If
                        ElseIf iMotor.PARAMETROS.FLAG_TIPO_COMPRA = "N" Then
                            If iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdTipoCompra) Then
                                existeDescuento = False
                            End If
                        End If
                    End If
                    If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" AndAlso existeDescuento = True Then
                        If Not iMotor.CATEGORIASLINEAS.Any(Function(x) x.IDCATEGORIA = params.Idcategoria) Then
                            existeDescuento = False
                        End If
                    End If
                    If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_CONVENIOS = "N" Then
                        For Each iCat As MotorPromocionesCategoriasLineas_BE In iMotor.CATEGORIASLINEAS
                            If iCat.IDCATEGORIA = params.Idcategoria And iCat.IDLINEA = params.Idlinea And iMotor.TIPO_PROMOCION = "Descuento Diferencial" Then
                                iMotor.PORC_DESCUENTO_MINIMO = iCat.DESCUENTO
                            End If
                        Next

                    ElseIf iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then

                        For Each iCat As MotorPromocionesCategoriasLineas_BE In iMotor.CATEGORIASLINEAS
                            If iCat.IDCATEGORIA = params.Idcategoria And iCat.IDLINEA = params.Idlinea Then
                                For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                                    iMotor.PORC_DESCUENTO_MINIMO = ItemConvenio.DESCUENTO
                                Next
                            End If
                        Next
                    End If

                    If iMotor.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" AndAlso existeDescuento = True Then
                        If Not iMotor.PRODUCTO.Any(Function(x) x.CODIGO_PRODUCTO = params.Codigo_padre) Then
                            existeDescuento = False
                        End If
                    End If


                    If iMotor.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" Then
                        For Each ItemProducto As MotorPromocionesProductos_BE In iMotor.PRODUCTO
                            If ItemProducto.CODIGO_PRODUCTO = params.Codigo_padre And iMotor.TIPO_PROMOCION = "Descuento Diferencial" Then
                                iMotor.PORC_DESCUENTO_MINIMO = ItemProducto.DESCUENTO
                                descuentoProcesado.GLOSA = iMotor.GLOSA

                            End If
                        Next

                    End If

                    ' As in the first pass, the selected agreement's last CONVENIO discount
                    ' becomes the percentage, and the check below rejects any agreement promotion
                    ' other than the one chosen in cbConvenios.
                    If iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                        For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                            iMotor.PORC_DESCUENTO_MINIMO = ItemConvenio.DESCUENTO


                        Next
                    End If
                    If iMotor.PARAMETROS.FLAG_CONVENIOS = "S" Then
                        If cbConvenios.EditValue = 0 Then
                            existeDescuento = False
                        End If
                        If iMotor.IDMOTOR <> cbConvenios.EditValue Then
                            existeDescuento = False
                        End If
                    End If
                    If iMotor.PARAMETROS.FLAG_LISTA_NEGRA = "S" AndAlso existeDescuento = True Then
                        If iMotor.PRODUCTO.Any(Function(x) x.CODIGO_PRODUCTO = params.Codigo_padre) Then
                            existeDescuento = False
                        End If
                    End If

                    If iMotor.PARAMETROS.FLAG_MARCA = "S" AndAlso existeDescuento = True Then
                        If Not iMotor.MARCAS.Any(Function(x) x.IDMARCA = params.IdMarca) Then
                            existeDescuento = False
                        End If

                    ElseIf iMotor.PARAMETROS.FLAG_MARCA = "S" And iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbConvenios.EditValue And cbConvenios.EditValue <> 0 Then
                        If iMotor.MARCAS.Any(Function(x) x.IDMARCA = params.IdMarca) Then
                            For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                                iMotor.PORC_DESCUENTO_MINIMO = ItemConvenio.DESCUENTO
                            Next
                        End If
                    End If

                    If existeDescuento = True Then

                        ' Unlike the first pass, the percentage here applies to
                        ' descuentoProcesado.PRECIO_FINAL, the price already reached, so discounts
                        ' compound: list 100 at a first-pass 15% gives 85, and a further 10% gives
                        ' 76.5. With an offer price and no percentage, the offer replaces the
                        ' running price, and the recorded amount is the gap from the running
                        ' price.
                        If iMotor.PRECIO_OFERTA > 0 Then
                            If iMotor.PORC_DESCUENTO_MINIMO > 0 Then
                                importe_mejorDescuento = iMotor.PRECIO_OFERTA - ((iMotor.PORC_DESCUENTO_MINIMO / 100) * iMotor.PRECIO_OFERTA)
                                mejorImporteDescuento = (iMotor.PORC_DESCUENTO_MINIMO / 100) * iMotor.PRECIO_OFERTA
                            Else
                                importe_mejorDescuento = iMotor.PRECIO_OFERTA
                                mejorImporteDescuento = descuentoProcesado.PRECIO_FINAL - iMotor.PRECIO_OFERTA
                            End If
                        Else
                            importe_mejorDescuento = descuentoProcesado.PRECIO_FINAL - ((iMotor.PORC_DESCUENTO_MINIMO / 100) * descuentoProcesado.PRECIO_FINAL)
                            mejorImporteDescuento = (iMotor.PORC_DESCUENTO_MINIMO / 100) * descuentoProcesado.PRECIO_FINAL
                        End If

                        ' Accepted only when strictly cheaper than the running price. Each
                        ' accepted cumulative promotion lowers PRECIO_FINAL further, so with
                        ' several of them each compounds on the last. IDMOTOR2 ends up naming the
                        ' last one accepted, while IDMOTOR keeps the first-pass winner.
                        If importe_mejorDescuento < descuentoProcesado.PRECIO_FINAL Then
                            descuentoProcesado.IDMOTOR2 = iMotor.IDMOTOR
                            descuentoProcesado.TIPO_PROMOCION = iMotor.TIPO_PROMOCION
                            ' Becomes the combined percentage against the list price: 76.5 out of
                            ' 100 gives 100 - 7650/100 = 23.5, while PORC_DESCUENTO_MINIMO2 keeps
                            ' this promotion's own 10.
                            descuentoProcesado.PORC_DESCUENTO_MINIMO = 100 - ((importe_mejorDescuento * 100) / params.Precio)
                            descuentoProcesado.PORC_DESCUENTO_MINIMO2 = iMotor.PORC_DESCUENTO_MINIMO
                            descuentoProcesado.PRECIO_OFERTA = iMotor.PRECIO_OFERTA
                            descuentoProcesado.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO = iMotor.ONOMASTICO_CANTIDAD_ITEMS_MAXIMO

                            'SE ACUMULA EN EL GLOSA 2
                            If descuentoProcesado.GLOSA <> "" Then
                                ' The baseline GLOSA 'PRECIO BLANCO' is not empty, so when no
                                ' first-pass promotion won, the text becomes 'PRECIO BLANCO | '
                                ' followed by this promotion's text. GLOSA2 holds only this
                                ' promotion's text.
                                descuentoProcesado.GLOSA = descuentoProcesado.GLOSA & " | " & iMotor.GLOSA
                                descuentoProcesado.GLOSA2 = iMotor.GLOSA
                            Else
                                descuentoProcesado.GLOSA = iMotor.GLOSA
                            End If

                            descuentoProcesado.PRECIO_FINAL = importe_mejorDescuento
                            ' Both amounts are measured from the list price and so include the
                            ' first-pass discount: 100 - 76.5 = 23.5 in each, not the 8.5 this
                            ' promotion added. IMPORTE_DESCUENTO1 keeps the first-pass amount.
                            descuentoProcesado.IMPORTE_DESCUENTO = params.Precio - importe_mejorDescuento
                            descuentoProcesado.IMPORTE_DESCUENTO2 = params.Precio - importe_mejorDescuento
                            continua = False
                        End If
                    End If
                Else
                End If
            Next

            'TAMBIEN PERMITA 2DO PRODUCTOS PROMOCIONABLES
            'Hasta entonces SOLO permitia 2DO PRODUCTO LINEAS PROMOCIONABLES
            For Each iMotor As MotorPromociones_BE In PromocionesActivasTMP
                'Omitimos las promociones
                existeDescuento = True
                ' Second-product pass: existeDescuento is reset just above for every promotion. A
                ' qualifying 'Descuento 2do Producto' promotion does not change the returned
                ' price; it only appends candidate pairings to TBDscto2doProductoLista and shows
                ' btn2doProducto.
                If iMotor.TIPO_PROMOCION = "Descuento 2do Producto" Then

                    ' All three filters require FLAG_CATEGORIAS and FLAG_2DO_PRODUCTO 'S'. Without
                    ' seasons, in either list mode 'L' or offer mode 'O', only the item's category
                    ' must be listed; with seasons, both the characteristic and the category must
                    ' match. A promotion whose flags fit none of the three passes unfiltered.
                    If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_2DO_PRODUCTO = "S" And iMotor.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" And iMotor.PARAMETROS.FLAG_TEMPORADAS = "N" AndAlso existeDescuento = True Then
                        If Not iMotor.CATEGORIASLINEAS.Any(Function(x) x.IDCATEGORIA = params.Idcategoria) Then
                            existeDescuento = False
                        End If
                    End If

                    If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_2DO_PRODUCTO = "S" And iMotor.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" And iMotor.PARAMETROS.FLAG_TEMPORADAS = "N" AndAlso existeDescuento = True Then
                        If Not iMotor.CATEGORIASLINEAS.Any(Function(x) x.IDCATEGORIA = params.Idcategoria) Then
                            existeDescuento = False
                        End If
                    End If


                    If iMotor.PARAMETROS.FLAG_CATEGORIAS = "S" And iMotor.PARAMETROS.FLAG_2DO_PRODUCTO = "S" And iMotor.PARAMETROS.FLAG_TEMPORADAS = "S" AndAlso existeDescuento = True Then
                        If Not iMotor.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = params.IdCaracteristica) Then
                            existeDescuento = False
                        End If
                        If Not iMotor.CATEGORIASLINEAS.Any(Function(x) x.IDCATEGORIA = params.Idcategoria) Then
                            existeDescuento = False
                        End If

                    End If

                    ' All lines are loaded from FamiliaLinea_BL for each second-product promotion,
                    ' qualified or not. They are used only to look up a line's name by idlinea.
                    Dim gg = New DataTable
                    gg = FamiliaLinea_BL.Lista_Todas_Lineas("", False)

                    If existeDescuento = True Then
                        ' The inner loop matches promotions by IDMOTOR, so rows come from the
                        ' current promotion and from any other entry sharing its IDMOTOR.
                        For Each iMotor2 As MotorPromociones_BE In PromocionesActivasTMP
                            If iMotor2.TIPO_PROMOCION = "Descuento 2do Producto" And iMotor2.IDMOTOR = iMotor.IDMOTOR Then

                                Dim ProductoPadre As New Producto_BE
                                Dim tbProductosTmp As New DataTable

                                'Cargando Productos
                                ProductoPadre = Producto_BL.ObtenerLight(params.Codigo_padre)
                                Dim productoHijos2 As String = ""

                                Dim existeProductosHijos As Boolean = False

                                ' First block: one row per line listed in CATEGORIASLINEAS2,
                                ' pairing the current item with a whole line (empty
                                ' CODIGO_PRODUCTO2 and DESCRIPCION2) at that line's DESCUENTO and
                                ' PRECIO_OFERTA. The item's own line is not checked here, and a
                                ' line id missing from gg adds no row.
                                For Each itemCat As MotorPromocionesCategoriasLineas2_BE In iMotor2.CATEGORIASLINEAS2
                                    For Each itemRowLineas As DataRow In gg.Select("idlinea = " & itemCat.IDLINEA)
                                        Dim nuevaFila As DataRow
                                        nuevaFila = TBDscto2doProductoLista.NewRow
                                        nuevaFila("CODIGO_PRODUCTO") = params.Codigo_padre
                                        nuevaFila("DESCRIPCION") = ProductoPadre.Producto
                                        nuevaFila("PRECIO_UNITARIO") = params.Precio
                                        nuevaFila("IDLINEA") = itemCat.IDLINEA
                                        nuevaFila("LINEA") = itemRowLineas.Item("linea")
                                        nuevaFila("CODIGO_PRODUCTO2") = ""
                                        nuevaFila("DESCRIPCION2") = ""
                                        nuevaFila("LISTA_PRECIO") = itemCat.DESCUENTO
                                        nuevaFila("PRECIO_OFERTA") = itemCat.PRECIO_OFERTA
                                        btn2doProducto.Visible = True
                                        TBDscto2doProductoLista.Rows.Add(nuevaFila)
                                        TBDscto2doProductoLista.AcceptChanges()
                                    Next
                                Next
                                For Each itemProducts As MotorPromocionesProductos2_BE In iMotor2.PRODUCTO2
                                    ' Builds a quoted, comma-separated code list for a single
                                    ' query; for example, codes A1 and B2 give 'A1','B2' once the
                                    ' trailing comma is trimmed. tbProductosTmp is loaded only
                                    ' when PRODUCTO2 has entries, which is also the only case in
                                    ' which the loop below calls Select on it.
                                    productoHijos2 = productoHijos2 & "'" & itemProducts.CODIGO_PRODUCTO & "',"
                                    existeProductosHijos = True
                                Next

                                If existeProductosHijos = True Then
                                    tbProductosTmp = Producto_BL.ObtenerLightTBHijos2(productoHijos2.TrimEnd(","))
                                    ProductoPadre = Producto_BL.ObtenerLight(params.Codigo_padre)
                                End If

                                ' Second block: for each specific second product returned under
                                ' its codigo_padre, one row is added per CATEGORIASLINEAS entry
                                ' whose line is the item's own line. These pairings therefore
                                ' appear only when the item's line is listed, and a code the query
                                ' did not return adds nothing.
                                For Each item As MotorPromocionesProductos2_BE In iMotor2.PRODUCTO2
                                    For Each itemRowProductos As DataRow In tbProductosTmp.Select("codigo_padre = '" & item.CODIGO_PRODUCTO & "'")
                                        For Each item2 As MotorPromocionesCategoriasLineas_BE In iMotor2.CATEGORIASLINEAS
                                            For Each itemRowLineas As DataRow In gg.Select("idlinea = " & item2.IDLINEA)
                                                If item2.IDLINEA = params.Idlinea Then
                                                    Dim nuevaFila As DataRow
                                                    nuevaFila = TBDscto2doProductoLista.NewRow
                                                    nuevaFila("CODIGO_PRODUCTO2") = item.CODIGO_PRODUCTO
                                                    nuevaFila("DESCRIPCION2") = itemRowProductos.Item("producto")
                                                    nuevaFila("LISTA_PRECIO") = item.DESCUENTO
                                                    nuevaFila("PRECIO_OFERTA") = item.PRECIO_OFERTA

                                                    'Campos del Padre
                                                    nuevaFila("CODIGO_PRODUCTO") = params.Codigo_padre
                                                    nuevaFila("DESCRIPCION") = ProductoPadre.Producto
                                                    nuevaFila("PRECIO_UNITARIO") = params.Precio
                                                    nuevaFila("IDLINEA") = params.Idlinea
                                                    nuevaFila("LINEA") = itemRowLineas.Item("linea")
                                                    btn2doProducto.Visible = True
                                                    TBDscto2doProductoLista.Rows.Add(nuevaFila)
                                                    TBDscto2doProductoLista.AcceptChanges()
                                                End If
                                            Next
                                        Next
                                    Next
                                Next
                            End If
                        Next

                        ' Rows accumulate across calls, and the loops can add the same pairing
                        ' more than once, so the table is reduced to distinct rows over these nine
                        ' columns, which are the only ones the copy keeps. The old table instance
                        ' is emptied and the field then points to the new copy, so anything still
                        ' holding the old instance sees it empty.
                        Dim view As New DataView(Me.TBDscto2doProductoLista)
                        Dim dtfinal As DataTable = view.ToTable(True, "CODIGO_PRODUCTO", "DESCRIPCION", "PRECIO_UNITARIO", "IDLINEA", "LINEA", "CODIGO_PRODUCTO2", "DESCRIPCION2", "LISTA_PRECIO", "PRECIO_OFERTA")
                        Me.TBDscto2doProductoLista.Clear()
                        Me.TBDscto2doProductoLista = dtfinal
                    End If
                End If

            Next
        End If


        ' Global discounts are built only while estadoDsctGlobal is True, and any added row sets
        ' it to False. After a call that adds rows, this section is skipped until the flag is set
        ' back elsewhere. Each row carries idmotor, TipoDescuento, IDPERSONA, Descuento and an
        ' importe_descuento of 0.
        If estadoDsctGlobal = True Then
            'uSAMOS EL DSCTO GLOBAL COMO DSCTO DE CUMPLEAÑOS, BASADO EN LA TABLA TBDSCTOGLOBAL

            For Each fil As DataRow In TBDsctoGlobalCumpleanio.Rows

                ' Birthday rows are copied field by field from TBDsctoGlobalCumpleanio; the
                ' combo's visibility follows EstadoDescuentoPreferencial.
                Dim fil2 As DataRow
                fil2 = TBDsctoGlobal.NewRow

                fil2("idmotor") = fil("idmotor")
                fil2("TipoDescuento") = fil("TipoDescuento")
                fil2("IDPERSONA") = fil("IDPERSONA")
                fil2("Descuento") = fil("Descuento")
                fil2("importe_descuento") = 0.0

                TBDsctoGlobal.Rows.Add(fil2)
                estadoDsctGlobal = False


                If EstadoDescuentoPreferencial = True Then
                    cbDescuentosGlobales.Visible = True
                Else
                    cbDescuentosGlobales.Visible = False
                End If

            Next

            'USAMOS EL DSCTO GLOBAL COMO DSCTO DEL MO

            For Each iMotor As MotorPromociones_BE In PromocionesActivasTMP
                If iMotor.TIPO_PROMOCION = "Descuento Global" Then

                    ' Customer rows are added only when Aux_Codigo is in the promotion's DNI list,
                    ' one row per CantidadTickes entry with ESTADO True and the same IDMOTOR. Each
                    ' carries the discount from that customer's DNI entry. With CantidadTickes
                    ' Nothing, no customer row is added.
                    For Each iCliente As MotorPromocionesDNI_BE In iMotor.DNI
                        If iCliente.IDPERSONA = Aux_Codigo Then
                            If CantidadTickes Is Nothing Then
                            Else
                                For Each itemCantidadTicket As MotorPromociones_BE In CantidadTickes

                                    If itemCantidadTicket.ESTADO = True And itemCantidadTicket.IDMOTOR = iMotor.IDMOTOR Then
                                        Dim fil2 As DataRow
                                        fil2 = TBDsctoGlobal.NewRow
                                        fil2("idmotor") = iMotor.IDMOTOR '@IDMOTOR,@TipoDescuento,@IDPERSONA,@Descuento
                                        fil2("TipoDescuento") = iMotor.GLOSA
                                        fil2("IDPERSONA") = iCliente.IDPERSONA
                                        fil2("Descuento") = iCliente.DESCUENTO
                                        fil2("importe_descuento") = 0.0
                                        TBDsctoGlobal.Rows.Add(fil2)
                                        estadoDsctGlobal = False

                                        If EstadoDescuentoPreferencial = True Then
                                            cbDescuentosGlobales.Visible = True
                                        Else
                                            cbDescuentosGlobales.Visible = False
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next

                    ' Generic-voucher rows use IDPERSONA 0 and the promotion's own percentage, and
                    ' they make cbDescuentosGlobales visible without checking
                    ' EstadoDescuentoPreferencial.
                    If iMotor.PARAMETROS.FLAG_GLOBAL = "S" And iMotor.PARAMETROS.FLAG_VALE_GENERICO = "S" Then
                        Dim fil2 As DataRow
                        fil2 = TBDsctoGlobal.NewRow
                        fil2("idmotor") = iMotor.IDMOTOR '@IDMOTOR,@TipoDescuento,@IDPERSONA,@Descuento
                        fil2("TipoDescuento") = iMotor.GLOSA
                        fil2("IDPERSONA") = 0
                        fil2("Descuento") = iMotor.PORC_DESCUENTO_MINIMO
                        fil2("importe_descuento") = 0.0
                        fil2("codigo_vale_generico") = iMotor.PARAMETROS.CODIGO_VALE_GENERICO
                        TBDsctoGlobal.Rows.Add(fil2)
                        estadoDsctGlobal = False
                        cbDescuentosGlobales.Visible = True
                    End If

                    ' Agreement rows are added only for the promotion already selected in
                    ' cbDescuentosGlobales, one per CONVENIO entry, with the agreement's RUC in
                    ' IDPERSONA.
                    If iMotor.PARAMETROS.FLAG_CONVENIOS = "S" And iMotor.IDMOTOR = cbDescuentosGlobales.EditValue And cbDescuentosGlobales.EditValue <> 0 Then
                        For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                            Dim fil2 As DataRow
                            fil2 = TBDsctoGlobal.NewRow

                            fil2("idmotor") = iMotor.IDMOTOR '@IDMOTOR,@TipoDescuento,@IDPERSONA,@Descuento
                            fil2("TipoDescuento") = iMotor.GLOSA
                            fil2("IDPERSONA") = ItemConvenio.RUC
                            fil2("Descuento") = ItemConvenio.DESCUENTO
                            fil2("importe_descuento") = 0.0

                            TBDsctoGlobal.Rows.Add(fil2)
                            estadoDsctGlobal = False

                            'UTILIZANDO EL DSCTO PREFERENCIAL CN LAS OPCIONES DE AUTORIZADOR.
                            If EstadoDescuentoPreferencial = True Then
                                cbDescuentosGlobales.Visible = True
                            Else
                                cbDescuentosGlobales.Visible = False
                            End If


                        Next
                    End If


                    'SI EXISTE DESCUENTO DEL MISMO VARIOS TIPOS

                    If estadoDsctGlobalConvenios = True Then

                        'PARAMETROS DEBEN DE ESTAR BLOQUEADOS
                        If iMotor.PARAMETROS.FLAG_CONVENIOS = "S" Then

                            ' While estadoDsctGlobalConvenios is True, TablaGlobalConvenio is
                            ' cleared and refilled from this promotion's CONVENIO list. The flag
                            ' drops after the first row, so later promotions leave the table
                            ' alone. A promotion with an empty CONVENIO list still clears the
                            ' table but keeps the flag True, so the next agreement promotion
                            ' refills it.
                            TablaGlobalConvenio.Clear()

                            For Each ItemConvenio As MotorPromocionesConvenio_BE In iMotor.CONVENIO
                                Dim fil2 As DataRow
                                fil2 = TablaGlobalConvenio.NewRow

                                fil2("idmotor") = iMotor.IDMOTOR '@IDMOTOR,@TipoDescuento,@IDPERSONA,@Descuento
                                fil2("TipoDescuento") = iMotor.GLOSA
                                fil2("IDPERSONA") = ItemConvenio.RUC
                                fil2("Descuento") = ItemConvenio.DESCUENTO
                                fil2("importe_descuento") = 0.0
                                fil2("codigo_vale_generico") = ""

                                TablaGlobalConvenio.Rows.Add(fil2)
                                estadoDsctGlobalConvenios = False


                                'UTILIZANDO EL DSCTO PREFERENCIAL CN LAS OPCIONES DE AUTORIZADOR.
                                If EstadoDescuentoPreferencial = True Then
                                    cbDescuentosGlobales.Visible = True
                                Else
                                    cbDescuentosGlobales.Visible = False
                                End If

                            Next

                        End If

                    End If


                End If
            Next


            ' estadoDsctGlobal being False here means at least one row was added in this call, so
            ' TBDsctoGlobal is not empty and CopyToDataTable, which needs a row, can run.
            ' DataRowComparer.Default compares all column values, so repeated rows collapse in
            ' tmpTBDsctoGlobal while TBDsctoGlobal keeps them.
            If estadoDsctGlobal = False Then
                'EN TBDSCTOGLOBAL, QUITAR REPETIDOS Y ENTONCES ENVIAR A LA TABLA TEMPORAL QUE USA EL RESTO DEL PROGRAMA.

                'Crear Tabla temporal sin duplicados, para no afectar el reso del programa
                tmpTBDsctoGlobal = TBDsctoGlobal.AsEnumerable().Distinct(DataRowComparer.Default).CopyToDataTable()
            End If

        End If

        ' The result reflects only the first two passes; the second-product and global-discount
        ' work leaves it untouched.
        Return descuentoProcesado
    End Function
End Class
