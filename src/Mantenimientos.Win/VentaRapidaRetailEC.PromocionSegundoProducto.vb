' Applies "Descuento 2do Producto" promotions to the form's line-item table by working on a full
' copy of TablaUnitaria and putting the copy back at the end. A first pass numbers the rows,
' clears the PRO2DO marker columns and, for each such promotion in PromocionesActivas, marks the
' rows whose line, product code or characteristics fit the promotion's first-item or second-item
' lists. A second pass, again promotion by promotion, walks the marked rows in order and pairs
' each unused first item with the next unused row that qualifies as its second item. For each pair
' it writes the promotion id, the percentages, the amounts in descuento_2DO and a numbered gloss
' into both rows. The first pairing in a call also adds and shows a radio option in
' RadioGroupPromociones.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math
Imports System.Data
Imports System.Security.Cryptography
Imports Utilitarios.Util
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevExpress.XtraGauges
Imports DevExpress.XtraGauges.Core
Imports DevExpress.Utils

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Needs PromocionesActivas and TablaUnitaria to be loaded first. The table must have the
    ''' columns secuencia, PRO2DO, PRO2DO_1, PRO2DO_2, P2DO, precio_unitario, IDLINEA, CODIGO_PADRE,
    ''' CARACTERISTICA1 to CARACTERISTICA5 and the *_2DO result columns, because each one is read or
    ''' written by name.
    ''' </summary>
    Sub Promociones2doProducto()

        ' Set when a pair is written. It is reset whenever a candidate second item fails to pair.
        Dim Existente2do As Boolean = False
        ' Local to the call, so the radio item is added at most once each time this method runs.
        Dim RadioAgregado2do As Boolean = False

        TablaUnitaria2doProducto = TablaUnitaria.Clone
        ' Copy brings both the schema and the rows. The working table is what replaces
        ' TablaUnitaria at the end, so all marks and discounts land in it.
        TablaUnitaria2doProducto = TablaUnitaria.Copy

        'Icorrelativo
        Dim icorrelativo As Integer
        ' Rows are numbered 1..n in their current order. Because the numbers start at 1, the seed
        ' "0" in iSecuenciaGA never excludes a real row.
        icorrelativo = 0
        For Each rowsecuencia As DataRow In TablaUnitaria2doProducto.Rows
            icorrelativo = icorrelativo + 1
            rowsecuencia("secuencia") = icorrelativo
        Next

        ' The table was copied from the previous call's result, so old OK marks would carry over
        ' without this reset.
        For Each dr As DataRow In TablaUnitaria2doProducto.Rows
            dr("PRO2DO") = "NO"
            dr("PRO2DO_1") = "NO"
            dr("PRO2DO_2") = "NO"
        Next

        ' Each matching promotion first resets P2DO on every row and then adds its own marks.
        ' The marks of every matching promotion survive into the pairing pass.
        For Each p As MotorPromociones_BE In PromocionesActivas
            ' Only this promotion type marks rows. PRO2DO_1 flags a possible first item, PRO2DO_2
            ' a possible second item, and PRO2DO either role. One row can hold both roles.
            If p.TIPO_PROMOCION = "Descuento 2do Producto" Then

                ' Both roles are matched by product line. Flag combinations that fit none of the
                ' branches below mark no rows.
                If p.PARAMETROS.FLAG_CATEGORIAS = "S" And p.PARAMETROS.FLAG_CATEGORIAS2 = "S" And p.PARAMETROS.FLAG_TEMPORADAS = "N" And (p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then

                    For Each dr As DataRow In TablaUnitaria2doProducto.Rows
                        dr("P2DO") = dr("precio_unitario")

                        For Each l In p.CATEGORIASLINEAS
                            ' The line comparison is loose and late-bound, because dr("IDLINEA")
                            ' is an Object.
                            If l.IDLINEA = dr("IDLINEA") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_1") = "OK"
                                Exit For
                            End If
                        Next

                        For Each l In p.CATEGORIASLINEAS2
                            If l.IDLINEA = dr("IDLINEA") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next
                    Next

                ElseIf p.PARAMETROS.FLAG_CATEGORIAS = "S" And p.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And p.PARAMETROS.FLAG_TEMPORADAS = "N" And (p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then

                    For Each dr As DataRow In TablaUnitaria2doProducto.Rows
                        dr("P2DO") = dr("precio_unitario")

                        For Each l In p.CATEGORIASLINEAS
                            If l.IDLINEA = dr("IDLINEA") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_1") = "OK"
                                Exit For
                            End If
                        Next

                        For Each prod2 In p.PRODUCTO2
                            If prod2.CODIGO_PRODUCTO = dr("CODIGO_PADRE") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next
                    Next

                ElseIf p.PARAMETROS.FLAG_CATEGORIAS = "S" And p.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And p.PARAMETROS.FLAG_TEMPORADAS = "N" And p.PARAMETROS.FLAG_GRATIS = "S" Then
                    For Each dr As DataRow In TablaUnitaria2doProducto.Rows
                        dr("P2DO") = dr("precio_unitario")

                        For Each l In p.CATEGORIASLINEAS
                            If l.IDLINEA = dr("IDLINEA") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_1") = "OK"
                                Exit For
                            End If
                        Next

                        For Each prod2 In p.PRODUCTO2
                            If prod2.CODIGO_PRODUCTO = dr("CODIGO_PADRE") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next
                    Next

                ElseIf p.PARAMETROS.FLAG_CATEGORIAS = "S" And p.PARAMETROS.FLAG_CATEGORIAS2 = "S" And p.PARAMETROS.FLAG_TEMPORADAS = "S" And (p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then

                    For Each dr As DataRow In TablaUnitaria2doProducto.Rows
                        dr("P2DO") = dr("precio_unitario")

                        For Each l In p.CATEGORIASLINEAS

                            If l.IDLINEA = dr("IDLINEA") And p.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                ' If the line matches but no characteristic does, there is no Exit
                                ' For, so the remaining lines are still tried.
                                If p.CARACTERISTICAS.Any(Function(nom) nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA1") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA2") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA3") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA4") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA5")) Then
                                    dr("PRO2DO") = "OK"
                                    dr("PRO2DO_1") = "OK"
                                    Exit For
                                End If

                            End If
                        Next

                        For Each l In p.CATEGORIASLINEAS2

                            If l.IDLINEA = dr("IDLINEA") And p.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_2") = "OK"
                                Exit For

                            End If
                        Next
                    Next

                ElseIf p.PARAMETROS.FLAG_CATEGORIAS = "S" And p.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And p.PARAMETROS.FLAG_TEMPORADAS = "S" And (p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or p.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then

                    For Each dr As DataRow In TablaUnitaria2doProducto.Rows
                        dr("P2DO") = dr("precio_unitario")

                        For Each l In p.CATEGORIASLINEAS

                            If l.IDLINEA = dr("IDLINEA") Then
                                If p.CARACTERISTICAS.Any(Function(nom) nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA1") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA2") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA3") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA4") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA5")) Then
                                    dr("PRO2DO") = "OK"
                                    dr("PRO2DO_1") = "OK"
                                    Exit For
                                End If
                            End If
                        Next

                        For Each prod2 In p.PRODUCTO2
                            If prod2.CODIGO_PRODUCTO = dr("CODIGO_PADRE") Then
                                dr("PRO2DO") = "OK"
                                dr("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next
                    Next
                End If
            End If
        Next


        ' Comma-separated list of SECUENCIA values already used as first or second items. It feeds
        ' the NOT IN filter of Select and the string search below.
        Dim iSecuenciaGA As String = "0"
        Dim Consecutivo As Integer = 0
        Dim Existente As Boolean = False
        Dim TransaccionCompleta As Boolean = False
        ' Both values persist across candidates and are overwritten by whichever matching loop
        ' below ran last.
        Dim precioOfertaSegundo As Decimal = 0.0
        Dim porcentajeDescuentoSegundo As Decimal = 0.0

        ' Promotions are paired in the order of PromocionesActivas. Because iSecuenciaGA is reset
        ' per promotion, a later promotion can revisit rows that are already paired, but it
        ' replaces their values only if the test on proc_descuento_2DO_Motor passes.
        For Each pr As MotorPromociones_BE In PromocionesActivas
            If pr.TIPO_PROMOCION = "Descuento 2do Producto" Then
                'PARECE SER ESTA. OJO. OJO.
                iSecuenciaGA = "0"
                ' Numbers the pairs within one promotion for the gloss suffix, for example
                ' GLOSA-1, GLOSA-2.
                Consecutivo = 0

                ' Select evaluates the filter once, with the list as it stands here. Rows that are
                ' paired later in this loop are still in the snapshot, which is why the check on
                ' the next line is needed.
                For Each dr As DataRow In TablaUnitaria2doProducto.Select("PRO2DO='OK' and SECUENCIA NOT IN (" & iSecuenciaGA & ")  ") 'OJO OJO OJO CUIDADO.
                    ' Example with rows 1 to 4 all OK: row 1 becomes the first item and row 2 its
                    ' pair, so the list is "0,1,2". Row 2 is then skipped because ",0,1,2,"
                    ' contains ",2,". Row 3 is tried next against row 4.
                    If ("," & iSecuenciaGA & ",").IndexOf("," & dr("SECUENCIA").ToString() & ",") < 0 Then

                        ' The first item is recorded even if no pair is found, so it is never
                        ' offered later as a second item under this promotion.
                        iSecuenciaGA = iSecuenciaGA & "," & dr("SECUENCIA")

                        'UNA COINCIDENCIA. NO HAY DUDA.
                        For Each dr2do As DataRow In TablaUnitaria2doProducto.Select("PRO2DO='OK' and SECUENCIA NOT IN (" & iSecuenciaGA & ")")
                            ' Existente only tells whether dr fits the first-item lines. It is
                            ' recomputed for every candidate because the branches below clear it.
                            If pr.PARAMETROS.FLAG_CATEGORIAS = "S" And pr.PARAMETROS.FLAG_TEMPORADAS = "N" Then

                                For Each l In pr.CATEGORIASLINEAS
                                    If dr("IDLINEA") = l.IDLINEA Then
                                        Existente = True
                                        Exit For
                                    End If
                                Next
                            End If

                            If pr.PARAMETROS.FLAG_CATEGORIAS = "S" And pr.PARAMETROS.FLAG_TEMPORADAS = "S" Then

                                For Each l In pr.CATEGORIASLINEAS
                                    If dr("IDLINEA") = l.IDLINEA AndAlso pr.CARACTERISTICAS.Any(Function(nom) nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA1") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA2") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA3") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA4") OrElse nom.NOMBRE_CARACTERISTICA = dr("CARACTERISTICA5")) Then
                                        Existente = True
                                        Exit For
                                    End If
                                Next
                            End If

                            ' The four second-item checks are independent. If several apply, the
                            ' last match sets the discount and offer price.
                            If pr.PARAMETROS.FLAG_CATEGORIAS2 = "S" And pr.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                                For Each l2 In pr.CATEGORIASLINEAS2
                                    If dr2do("IDLINEA") = l2.IDLINEA Then
                                        TransaccionCompleta = True
                                        porcentajeDescuentoSegundo = l2.DESCUENTO
                                        precioOfertaSegundo = l2.PRECIO_OFERTA
                                        Exit For
                                    End If
                                Next
                            End If

                            If pr.PARAMETROS.FLAG_CATEGORIAS2 = "S" And pr.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                For Each l2 In pr.CATEGORIASLINEAS2
                                    If dr2do("IDLINEA") = l2.IDLINEA AndAlso pr.CARACTERISTICAS.Any(Function(nom) nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA1") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA2") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA3") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA4") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA5")) Then
                                        TransaccionCompleta = True
                                        porcentajeDescuentoSegundo = l2.DESCUENTO
                                        precioOfertaSegundo = l2.PRECIO_OFERTA
                                        Exit For

                                    End If
                                Next
                            End If

                            If pr.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And pr.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                                For Each l2 In pr.PRODUCTO2
                                    If dr2do("CODIGO_PADRE") = l2.CODIGO_PRODUCTO Then
                                        TransaccionCompleta = True
                                        porcentajeDescuentoSegundo = l2.DESCUENTO
                                        precioOfertaSegundo = l2.PRECIO_OFERTA
                                        Exit For
                                    End If
                                Next
                            End If

                            If pr.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And pr.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                For Each l2 In pr.PRODUCTO2
                                    If dr2do("CODIGO_PADRE") = l2.CODIGO_PRODUCTO AndAlso pr.CARACTERISTICAS.Any(Function(nom) nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA1") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA2") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA3") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA4") OrElse nom.NOMBRE_CARACTERISTICA = dr2do("CARACTERISTICA5")) Then '06072022
                                        TransaccionCompleta = True
                                        porcentajeDescuentoSegundo = l2.DESCUENTO
                                        precioOfertaSegundo = l2.PRECIO_OFERTA
                                        Exit For
                                    End If
                                Next
                            End If

                            ' A pair needs dr to qualify as a first item and dr2do as a second
                            ' item under the same promotion.
                            If Existente = True And TransaccionCompleta = True Then 'Existe Promo Y Tambien 2DO PRODUCTO PARA VERIFICAR 
                                If pr.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" Then

                                    ' Converts the offer price into a percentage. For example, a
                                    ' second price of 20 with an offer of 15 gives 100 - 1500 / 20
                                    ' = 25. The second item's price must be non-zero for this
                                    ' division.
                                    porcentajeDescuentoSegundo = 100 - (((precioOfertaSegundo) * 100) / (dr2do("precio_unitario")))

                                ElseIf pr.PARAMETROS.FLAG_GRATIS = "S" Then
                                    ' This simplifies to p2 / (p1 + p2) × 100. With p1 = 30 and p2
                                    ' = 10 it gives 25. The same 25% comes back as the reduction
                                    ' on each row, because 30 becomes 22.5 and 10 becomes 7.5.
                                    porcentajeDescuentoSegundo = 100 - ((dr("precio_unitario") * (dr("precio_unitario") / (dr("precio_unitario") + dr2do("precio_unitario")))) / dr("precio_unitario") * 100)
                                End If

                                ' Both rows must currently hold a strictly lower percentage, so on
                                ' a tie the earlier promotion keeps the pair.
                                If dr("proc_descuento_2DO_Motor") < porcentajeDescuentoSegundo And dr2do("proc_descuento_2DO_Motor") < porcentajeDescuentoSegundo Then
                                    'ACTUALIZAR TABLA
                                    Consecutivo = Consecutivo + 1
                                    ' Adding the second item's sequence excludes it from later
                                    ' candidate selections and makes the outer loop skip it.
                                    iSecuenciaGA = iSecuenciaGA & "," & dr2do("SECUENCIA")

                                    If pr.PARAMETROS.FLAG_GRATIS = "S" Then
                                        dr("idmotor_2DO") = pr.IDMOTOR
                                        dr("proc_descuento_2DO") = porcentajeDescuentoSegundo 'Agregado 13022025

                                        dr("proc_descuento_2DO_Motor") = porcentajeDescuentoSegundo
                                        ' For p1 = 30 and p2 = 10 this gives 30 × 0.75 = 22.5.
                                        ' Together with the second row's 7.5, the pair adds up to
                                        ' the first item's price.
                                        dr("descuento_2DO") = dr("precio_unitario") * (dr("precio_unitario") / (dr("precio_unitario") + dr2do("precio_unitario")))
                                        dr("glosa_descuento_2DO") = pr.GLOSA & "-" & Consecutivo
                                    Else
                                        dr("idmotor_2DO") = pr.IDMOTOR
                                        ' Outside the free case the first item is charged in
                                        ' full, so no percentage is shown for it. The Motor
                                        ' column still records porcentajeDescuentoSegundo for later comparisons.
                                        dr("proc_descuento_2DO") = 0
                                        dr("proc_descuento_2DO_Motor") = porcentajeDescuentoSegundo
                                        ' descuento_2DO here is the full unit price, matching the
                                        ' zero percentage shown for this row.
                                        dr("descuento_2DO") = dr("precio_unitario")
                                        dr("glosa_descuento_2DO") = pr.GLOSA & " - " & Consecutivo
                                    End If

                                    dr2do("idmotor_2DO") = pr.IDMOTOR
                                    If pr.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Then
                                        dr2do("proc_descuento_2DO") = porcentajeDescuentoSegundo
                                        dr2do("proc_descuento_2DO_Motor") = porcentajeDescuentoSegundo
                                        ' For a price of 40 at 50%, this stores 40 - 20 = 20.
                                        dr2do("descuento_2DO") = dr2do("precio_unitario") - (dr2do("precio_unitario") * (porcentajeDescuentoSegundo / 100))

                                    ElseIf pr.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" Then
                                        dr2do("proc_descuento_2DO") = porcentajeDescuentoSegundo
                                        dr2do("proc_descuento_2DO_Motor") = porcentajeDescuentoSegundo
                                        ' Stores the offer price itself; the percentage computed
                                        ' earlier is kept only for display and comparison.
                                        dr2do("descuento_2DO") = precioOfertaSegundo

                                    ElseIf pr.PARAMETROS.FLAG_GRATIS = "S" Then
                                        dr2do("proc_descuento_2DO") = porcentajeDescuentoSegundo
                                        dr2do("proc_descuento_2DO_Motor") = porcentajeDescuentoSegundo
                                        ' Uses the first item's price split in proportion to the
                                        ' second item's share, which gives 7.5 in the 30 and 10
                                        ' example.
                                        dr2do("descuento_2DO") = dr("precio_unitario") * (dr2do("precio_unitario") / (dr("precio_unitario") + dr2do("precio_unitario")))
                                    End If
                                    dr2do("glosa_descuento_2DO") = pr.GLOSA & "-" & Consecutivo

                                    Existente2do = True

                                    ' The first pairing in the call adds the option and shows the
                                    ' group.
                                    If RadioAgregado2do = False Then 'Agregando Inicial En Radio Group. 
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Dsc 2do Pro", "Dsc 2do Pro"))
                                        RadioGroupPromociones.Visible = True
                                        RadioAgregado2do = True
                                    End If

                                    ' Clears the flags so the next first item starts fresh. Exit
                                    ' For then ends the candidate search for this dr.
                                    Existente = False
                                    TransaccionCompleta = False
                                    Exit For

                                Else
                                    ' The percentage test failed, so the next candidate is tried
                                    ' with cleared flags.
                                    Existente = False
                                    TransaccionCompleta = False
                                    Existente2do = False
                                End If
                            Else
                                ' dr or dr2do did not qualify, so the flags are cleared and the
                                ' next candidate is tried.
                                Existente = False
                                TransaccionCompleta = False
                                Existente2do = False

                            End If

                            If Existente2do = True Then
                                Exit For
                            End If

                        Next
                    End If

                Next
            End If
        Next


        ' Replaces the form's table reference with the working copy, so the PRO2DO marks and *_2DO
        ' columns are what the next call copies from.
        TablaUnitaria = TablaUnitaria2doProducto

    End Sub

End Class
