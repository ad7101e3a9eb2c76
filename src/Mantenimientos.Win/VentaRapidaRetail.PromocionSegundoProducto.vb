' Applies "Descuento 2do Producto" promotions to the sale's unit-row table, working on a copy that
' replaces TablaUnitaria at the end. The first pass numbers each row in secuencia and marks it
' with PRO2DO, PRO2DO_1 and PRO2DO_2 when it fits the first-product or second-product side of any
' active promotion. The second pass, per promotion, pairs each marked row with the first unused
' marked row that completes the promotion. It then writes the rate, the resulting price, the motor
' id and a numbered label into both rows. The first successful pairing also adds a "Dsc 2do Pro"
' option to RadioGroupPromociones and shows it.
Imports System.Security.Cryptography
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic.RestComandero
Imports TelviZo.BusinessEntities.RestComandero

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs two passes over TablaUnitaria2doProducto: marking rows per promotion, then pairing
    ''' marked rows per promotion. All pairing state lives in locals declared before the second pass
    ''' and reset at fixed points, so the reset lines must stay where they are.
    ''' </summary>
    Public Sub Promociones2doProducto()
        Dim BanderaPromo As Boolean = False
        Dim Flag_Dscto_Asociados As Boolean = False

        ' Copy replaces the clone, so the working table has both schema and rows, and
        ' TablaUnitaria is left as it was until the final assignment.
        TablaUnitaria2doProducto = TablaUnitaria.Clone
        TablaUnitaria2doProducto = TablaUnitaria.Copy

        ' Numbers rows 1..n in secuencia, which the second pass uses as row identity inside "NOT
        ' IN" filters; starting at 1 lets the seed "0" match no row.
        Dim cont As Integer = 0
        For Each w As DataRow In TablaUnitaria2doProducto.Rows
            cont += 1
            w("secuencia") = cont
        Next

        ' Clears every mark first, so rows marked by an earlier call start unmarked.
        For Each w As DataRow In TablaUnitaria2doProducto.Rows
            w("PRO2DO") = "NO"
            w("PRO2DO_1") = "NO"
            w("PRO2DO_2") = "NO"
        Next

        ' Every matching promotion adds its own marks, so the pairing pass sees the marks of every
        ' matching promotion.
        For Each ListaPromocion In PromocionesActivas
            If ListaPromocion.TIPO_PROMOCION = "Descuento 2do Producto" Then

                '//// ------- PROMOCION PARA CATEGORIAS Y 2DA CATEGORIAS CON PRECIOS Y/O PRECIOS OFERTA ---- //
                If ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And
                    ListaPromocion.PARAMETROS.FLAG_CATEGORIAS2 = "S" And
                    ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" And
                    (ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then
                    ' Each marking branch sets P2DO to the unit price for every row it visits. A
                    ' row whose line is in CATEGORIASLINEAS gets PRO2DO_1, and one in
                    ' CATEGORIASLINEAS2 gets PRO2DO_2; one row can carry both marks.
                    For Each ListaTablaUnitaria As DataRow In TablaUnitaria2doProducto.Rows
                        ListaTablaUnitaria("P2DO") = ListaTablaUnitaria("precio_unitario")
                        ' Exit For stops at the first matching entry, since one match is enough to
                        ' mark the row.
                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_1") = "OK"
                                Exit For
                            End If
                        Next
                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS2
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next

                    Next

                    '//// ------- PROMOCION PARA CATEGORIAS Y LISTA PRODUCTOS 2DO CON PRECIOS Y/O PRECIOS OFERTA ---- //
                ElseIf ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And
                    ListaPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And
                    ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" And
                    (ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then
                    ' Same as above, but the second side is matched by product code (CODIGO_PADRE
                    ' against PRODUCTO2) instead of by line.
                    For Each ListaTablaUnitaria As DataRow In TablaUnitaria2doProducto.Rows
                        ListaTablaUnitaria("P2DO") = ListaTablaUnitaria("precio_unitario")
                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_1") = "OK"
                                Exit For
                            End If
                        Next

                        For Each ListaProd2 In ListaPromocion.PRODUCTO2
                            If ListaProd2.CODIGO_PRODUCTO = ListaTablaUnitaria("CODIGO_PADRE") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next

                    Next


                    '//// ------- PROMOCION PARA CATEGORIAS Y LISTA PRODUCTOS 2DO GRATIS ---- //
                ElseIf ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And
                    ListaPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And
                    ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" And
                    ListaPromocion.PARAMETROS.FLAG_GRATIS = "S" Then
                    ' Reached only when FLAG_LISTA_PRECIO_OFERTA is neither "L" nor "O", because
                    ' the branch before has the same other flags and catches those values.
                    For Each ListaTablaUnitaria As DataRow In TablaUnitaria2doProducto.Rows
                        ListaTablaUnitaria("P2DO") = ListaTablaUnitaria("precio_unitario")
                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_1") = "OK"
                                Exit For
                            End If
                        Next

                        For Each ListaProd2 In ListaPromocion.PRODUCTO2
                            If ListaProd2.CODIGO_PRODUCTO = ListaTablaUnitaria("CODIGO_PADRE") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next

                    Next
                    '//// ------- PROMOCION PARA CATEGORIAS Y 2DA CATEGORIAS CON PRECIOS Y/O PRECIOS OFERTA ---- //
                ElseIf ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And
                    ListaPromocion.PARAMETROS.FLAG_CATEGORIAS2 = "S" And
                    ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" And
                    (ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then
                    ' Season variant: the first side also needs a CARACTERISTICAS entry matching
                    ' both the row's codigo_caracteristica and its line. The second side here is
                    ' still matched by line alone. With FLAG_TEMPORADAS "S" and only FLAG_GRATIS
                    ' set, no branch matches, so such a promotion adds no marks.
                    For Each ListaTablaUnitaria As DataRow In TablaUnitaria2doProducto.Rows
                        ListaTablaUnitaria("P2DO") = ListaTablaUnitaria("precio_unitario")
                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                If ListaPromocion.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = ListaTablaUnitaria("codigo_caracteristica") And x.IDLINEA = ListaTablaUnitaria("IDLINEA")) Then
                                    ListaTablaUnitaria("PRO2DO") = "OK"
                                    ListaTablaUnitaria("PRO2DO_1") = "OK"
                                    Exit For
                                End If
                            End If
                        Next

                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS2
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next

                    Next

                    '//// ------- PROMOCION PARA CATEGORIAS Y LISTA 2DO PRODUCTO CON PRECIOS Y/O PRECIOS OFERTA ---- //
                ElseIf ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And
                    ListaPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And
                    ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" And
                    (ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Or ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O") Then
                    ' Season variant with a product list: the characteristic check applies to the
                    ' first side only, and the second side is matched by CODIGO_PADRE.
                    For Each ListaTablaUnitaria As DataRow In TablaUnitaria2doProducto.Rows
                        ListaTablaUnitaria("P2DO") = ListaTablaUnitaria("precio_unitario")
                        For Each ListaCatLin In ListaPromocion.CATEGORIASLINEAS
                            If ListaCatLin.IDLINEA = ListaTablaUnitaria("IDLINEA") Then
                                If ListaPromocion.CARACTERISTICAS.Any(Function(x) x.IDCARACTERISTICA = ListaTablaUnitaria("codigo_caracteristica") And x.IDLINEA = ListaTablaUnitaria("IDLINEA")) Then
                                    ListaTablaUnitaria("PRO2DO") = "OK"
                                    ListaTablaUnitaria("PRO2DO_1") = "OK"
                                    Exit For
                                End If
                            End If
                        Next

                        For Each ListaProd2 In ListaPromocion.PRODUCTO2
                            If ListaProd2.CODIGO_PRODUCTO = ListaTablaUnitaria("CODIGO_PADRE") Then
                                ListaTablaUnitaria("PRO2DO") = "OK"
                                ListaTablaUnitaria("PRO2DO_2") = "OK"
                                Exit For
                            End If
                        Next

                    Next

                End If
            End If
        Next

        ' Pairing state. Ultimalista is a comma list of consumed secuencia values, and
        ' CantidadDsc2DO numbers the pairs made by the current promotion. The rest carry the
        ' result of the first/second-product checks for the current x/y pair.
        Dim Ultimalista As String = "0", DscDesarrollado As Boolean = False, DescuentoProm2 As Boolean = False, Procent_Dscto2Pro As Decimal = 0
        Dim Precio_Promocion2 As Decimal = 0, CantidadDsc2DO As Integer = 0
        For Each ListaPromocion In PromocionesActivas
            If ListaPromocion.TIPO_PROMOCION = "Descuento 2do Producto" Then
                ' Reset per promotion, so rows paired by an earlier promotion can be paired again
                ' and are then judged by the rate test below.
                Ultimalista = "0"
                CantidadDsc2DO = 0
                ' The Select runs once, while the list is only "0", so every marked row is a
                ' candidate. The padded-comma IndexOf skips rows consumed as a second product
                ' after the Select ran. The padding keeps "1" from matching inside "11".
                For Each x As DataRow In TablaUnitaria2doProducto.Select("PRO2DO='OK' and SECUENCIA NOT IN (" & Ultimalista & ")  ")
                    If ("," & Ultimalista & ",").IndexOf("," & x.Item("SECUENCIA") & ",") < 0 Then
                        ' x joins the list before the partner search, so it cannot be its own
                        ' partner. A row that finds no partner also cannot later serve as a second
                        ' product for this promotion.
                        Ultimalista = Ultimalista & "," & x.Item("SECUENCIA")
                        ' Candidates for the second product are marked rows not yet consumed. Each
                        ' y re-runs the x checks because the flags are reset after every y.
                        For Each y As DataRow In TablaUnitaria2doProducto.Select("PRO2DO='OK' and SECUENCIA NOT IN (" & Ultimalista & ")")
                            ' Checks the first-product side only against CATEGORIASLINEAS, using
                            ' x's line.
                            If ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                                For Each z In ListaPromocion.CATEGORIASLINEAS
                                    If x("IDLINEA") = z.IDLINEA Then
                                        DscDesarrollado = True
                                        Exit For
                                    End If
                                Next
                            End If
                            If ListaPromocion.PARAMETROS.FLAG_CATEGORIAS = "S" And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                For Each z In ListaPromocion.CATEGORIASLINEAS
                                    If x("IDLINEA") = z.IDLINEA Then
                                        If ListaPromocion.CARACTERISTICAS.Any(Function(b) b.IDCARACTERISTICA = x("codigo_caracteristica") And b.IDLINEA = x("IDLINEA")) Then
                                            DscDesarrollado = True
                                            Exit For
                                        End If

                                    End If
                                Next
                            End If
                            ' Checks the second-product side on y. The matched entry supplies
                            ' DESCUENTO and PRECIO_OFERTA. If several flag blocks match, the later
                            ' block's values overwrite the earlier ones.
                            If ListaPromocion.PARAMETROS.FLAG_CATEGORIAS2 = "S" And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                                For Each z In ListaPromocion.CATEGORIASLINEAS2
                                    If y("IDLINEA") = z.IDLINEA Then
                                        DescuentoProm2 = True
                                        Procent_Dscto2Pro = z.DESCUENTO
                                        Precio_Promocion2 = z.PRECIO_OFERTA
                                        Exit For
                                    End If
                                Next
                            End If
                            If ListaPromocion.PARAMETROS.FLAG_CATEGORIAS2 = "S" And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                For Each z In ListaPromocion.CATEGORIASLINEAS2
                                    If y("IDLINEA") = z.IDLINEA Then
                                        If ListaPromocion.CARACTERISTICAS.Any(Function(b) b.IDCARACTERISTICA = y("codigo_caracteristica") And b.IDLINEA = y("IDLINEA")) Then
                                            DescuentoProm2 = True
                                            Procent_Dscto2Pro = z.DESCUENTO
                                            Precio_Promocion2 = z.PRECIO_OFERTA
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                            If ListaPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                                For Each z In ListaPromocion.PRODUCTO2
                                    If y("CODIGO_PADRE") = z.CODIGO_PRODUCTO Then
                                        DescuentoProm2 = True
                                        Procent_Dscto2Pro = z.DESCUENTO
                                        Precio_Promocion2 = z.PRECIO_OFERTA
                                        Exit For
                                    End If
                                Next
                            End If
                            If ListaPromocion.PARAMETROS.FLAG_LISTA_PRODUCTOS2 = "S" And ListaPromocion.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                                For Each z In ListaPromocion.PRODUCTO2
                                    If y("CODIGO_PADRE") = z.CODIGO_PRODUCTO Then
                                        ' This check compares only the characteristic id with y's
                                        ' CARACTERISTICA_2DO, without the line.
                                        If ListaPromocion.CARACTERISTICAS.Any(Function(b) b.IDCARACTERISTICA = y("CARACTERISTICA_2DO")) Then
                                            DescuentoProm2 = True
                                            Procent_Dscto2Pro = z.DESCUENTO
                                            Precio_Promocion2 = z.PRECIO_OFERTA
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                            ' For "L", the rate stays the configured DESCUENTO. The other two
                            ' cases derive it from prices.
                            If DscDesarrollado = True And DescuentoProm2 = True Then
                                If ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" Then
                                    ' The offer price as a percentage off y's price, e.g. y at 50
                                    ' with offer 40 gives 100 - 4000/50 = 20.
                                    Procent_Dscto2Pro = 100 - ((Precio_Promocion2 * 100) / y("precio_unitario"))
                                ElseIf ListaPromocion.PARAMETROS.FLAG_GRATIS = "S" Then
                                    ' This simplifies to y/(x+y)*100, e.g. x at 60 and y at 40
                                    ' gives 100 - 60 = 40.
                                    Procent_Dscto2Pro = 100 - (((x("precio_unitario") * (x("precio_unitario") / (x("precio_unitario") + y("precio_unitario")))) / x("precio_unitario")) * 100)
                                End If
                                ' Pairs only if the new rate beats the best rate already recorded
                                ' on both rows, so a pairing by an earlier promotion at an equal
                                ' or higher rate stays. A lower earlier rate is overwritten.
                                If x("proc_descuento_2DO_Motor") < Procent_Dscto2Pro And y("proc_descuento_2DO_Motor") < Procent_Dscto2Pro Then
                                    CantidadDsc2DO = CantidadDsc2DO + 1
                                    ' Consuming y keeps it out of later partner searches, and the
                                    ' IndexOf check skips it as a future x.
                                    Ultimalista = Ultimalista & "," & y("SECUENCIA")
                                    ' Free case: x's share of x's price is x*x/(x+y), e.g.
                                    ' 60*60/100 = 36.
                                    If ListaPromocion.PARAMETROS.FLAG_GRATIS = "S" Then
                                        x("idmotor_2DO") = ListaPromocion.IDMOTOR
                                        x("proc_descuento_2DO") = Procent_Dscto2Pro
                                        x("proc_descuento_2DO_Motor") = Procent_Dscto2Pro
                                        x("descuento_2DO") = x("precio_unitario") * (x("precio_unitario") / (x("precio_unitario") + y("precio_unitario")))
                                        x("glosa_descuento_2DO") = ListaPromocion.GLOSA & "-" & CantidadDsc2DO
                                    Else
                                        ' Non-free promotions leave x at its full price with
                                        ' proc_descuento_2DO 0. proc_descuento_2DO_Motor still
                                        ' records the rate so the comparison above can see it.
                                        x("idmotor_2DO") = ListaPromocion.IDMOTOR
                                        x("proc_descuento_2DO") = 0
                                        x("proc_descuento_2DO_Motor") = Procent_Dscto2Pro
                                        x("descuento_2DO") = x("precio_unitario")
                                        x("glosa_descuento_2DO") = ListaPromocion.GLOSA & "-" & CantidadDsc2DO
                                    End If
                                    y("idmotor_2DO") = ListaPromocion.IDMOTOR
                                    ' descuento_2DO holds the price to charge, not the amount
                                    ' taken off, e.g. "L" with y at 50 and rate 30 gives 50 - 15 =
                                    ' 35.
                                    If ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "L" Then
                                        y("proc_descuento_2DO") = Procent_Dscto2Pro
                                        y("proc_descuento_2DO_Motor") = Procent_Dscto2Pro
                                        y("descuento_2DO") = y("precio_unitario") - (y("precio_unitario") * (Procent_Dscto2Pro / 100))
                                    ElseIf ListaPromocion.PARAMETROS.FLAG_LISTA_PRECIO_OFERTA = "O" Then
                                        y("proc_descuento_2DO") = Procent_Dscto2Pro
                                        y("proc_descuento_2DO_Motor") = Procent_Dscto2Pro
                                        ' For "O", y's price to charge is the offer price itself.
                                        y("descuento_2DO") = Precio_Promocion2
                                    ElseIf ListaPromocion.PARAMETROS.FLAG_GRATIS = "S" Then
                                        y("proc_descuento_2DO") = Procent_Dscto2Pro
                                        y("proc_descuento_2DO_Motor") = Procent_Dscto2Pro
                                        ' Free case: y's share of x's price, e.g. 60*40/100 = 24.
                                        ' Together with x's 36, the pair totals 60, which is the
                                        ' price of x.
                                        y("descuento_2DO") = x("precio_unitario") * (y("precio_unitario") / (x("precio_unitario") + y("precio_unitario")))
                                    End If
                                    ' Both rows get the same numbered label, e.g. suffix "-1" for
                                    ' the promotion's first pair, which ties them together.
                                    y("glosa_descuento_2DO") = ListaPromocion.GLOSA & "-" & CantidadDsc2DO
                                    Flag_Dscto_Asociados = True

                                    ' BanderaPromo limits the radio item to one per call, however
                                    ' many pairs are made.
                                    If BanderaPromo = False Then
                                        RadioGroupPromociones.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem("Dsc 2do Pro", "Dsc 2do Pro"))
                                        RadioGroupPromociones.Visible = True
                                        BanderaPromo = True
                                    End If

                                    ' Clears the checks so the next x starts without this pair's
                                    ' results.
                                    DscDesarrollado = False : DescuentoProm2 = False

                                    ' x takes only the first qualifying partner and leaves the
                                    ' partner loop.
                                    Exit For
                                Else
                                    ' A pair that fails the rate test clears its checks before the
                                    ' next candidate y.
                                    DscDesarrollado = False : DescuentoProm2 = False : Flag_Dscto_Asociados = False
                                End If
                            Else
                                ' A pair where either side failed its check clears the flags the
                                ' same way.
                                DscDesarrollado = False : DescuentoProm2 = False : Flag_Dscto_Asociados = False
                            End If

                            If Flag_Dscto_Asociados = True Then
                                Exit For
                            End If
                        Next
                    End If
                Next

            End If
        Next
        ' The paired working table becomes the form's TablaUnitaria, so code that later reads that
        ' table sees the marks, rates, prices and labels.
        TablaUnitaria = TablaUnitaria2doProducto
    End Sub
End Class
