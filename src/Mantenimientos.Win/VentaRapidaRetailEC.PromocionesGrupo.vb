' Applies "Descuento 3Grupos" promotions to the sale's unit table. PromocionesXGrupo works on a
' copy of TablaUnitaria and numbers its rows from the dearest down. For each such promotion in
' PromocionesActivas it marks the rows the promotion covers, then gives a percentage discount to
' marked rows in trios, then in pairs, then singly. It may add a "Grupo" choice to
' RadioGroupPromociones, and at the end it puts the copy back into TablaUnitaria. Rows still open
' to a discount must have glosa_descuento_GRUPO set to an empty string, since every pass filters
' on that.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Controls

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' descuento_GRUPO ends up holding the net unit price after the percentage, not the amount
    ''' taken off, and P_GRUPO keeps the price before it.
    ''' </summary>
    Sub PromocionesXGrupo()
        TablaUnitariaGrupo = TablaUnitaria.Clone
        ' Copy brings over both the rows and their data, and it replaces the empty Clone result,
        ' so all later edits touch this working table until the final assignment.
        TablaUnitariaGrupo = TablaUnitaria.Copy
        Dim secuencia As Integer = 0
        ' Rows are ordered by price descending, with ties broken by product code, and given a
        ' two-digit SECUENCIA (3 becomes "03"). Later passes sort by SECUENCIA, so groups are
        ' filled from the most expensive items first.
        For Each row As DataRow In TablaUnitariaGrupo.Select(" ", "PRECIO_UNITARIO DESC, CODIGO_PRODUCTO ASC")
            secuencia += 1
            row("secuencia") = String.Format("{0:00}", secuencia)
        Next
        ' PRO_GRUPO marks are never cleared in this loop. Rows marked by one promotion stay marked
        ' for the promotions after it, and Item keeps counting across them.
        For Each Datos As MotorPromociones_BE In PromocionesActivas
            If Datos.TIPO_PROMOCION = "Descuento 3Grupos" Then
                For Each rowG As DataRow In TablaUnitariaGrupo.Rows
                    ' Rows are marked only when the table has at least two rows, so a one-row sale
                    ' never qualifies.
                    If TablaUnitariaGrupo.Rows.Count > 1 Then
                        ' With categories and seasons, the row's line must be among the
                        ' promotion's lines and one of its three group ids, paired with its
                        ' characteristic description, must match a listed characteristic.
                        If Datos.PARAMETROS.FLAG_CATEGORIAS = "S" And Datos.PARAMETROS.FLAG_TEMPORADAS = "S" Then
                            For Each CATEGORIASLINEAS As MotorPromocionesCategoriasLineas_BE In Datos.CATEGORIASLINEAS
                                If CATEGORIASLINEAS.IDLINEA = rowG("IDLINEA") Then
                                    If Datos.CARACTERISTICAS.Any(Function(x) (x.IDCARACTERISTICA = rowG("idgrupo1") And x.IDVALORCARACTERISTICA = rowG("descripcion_caracteristica")) Or
                                               (x.IDCARACTERISTICA = rowG("idgrupo2") And x.IDVALORCARACTERISTICA = rowG("descripcion_caracteristica")) Or
                                               (x.IDCARACTERISTICA = rowG("idgrupo3") And x.IDVALORCARACTERISTICA = rowG("descripcion_caracteristica"))) Then
                                        rowG("PRO_GRUPO") = "SI"
                                        Exit For
                                    End If
                                End If
                            Next
                        End If
                        ' With categories only, a matching line is enough.
                        If Datos.PARAMETROS.FLAG_CATEGORIAS = "S" And Datos.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                            For Each CATEGORIASLINEAS As MotorPromocionesCategoriasLineas_BE In Datos.CATEGORIASLINEAS
                                If CATEGORIASLINEAS.IDLINEA = rowG("IDLINEA") Then
                                    rowG("PRO_GRUPO") = "SI"
                                    Exit For
                                End If
                            Next
                        End If

                        ' With a product list only, the match is made on CODIGO_PADRE, not
                        ' CODIGO_PRODUCTO.
                        If Datos.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" And Datos.PARAMETROS.FLAG_CATEGORIAS = "N" And Datos.PARAMETROS.FLAG_TEMPORADAS = "N" Then
                            For Each PRODUCTO As MotorPromocionesProductos_BE In Datos.PRODUCTO

                                If PRODUCTO.CODIGO_PRODUCTO = rowG("CODIGO_PADRE") Then
                                    rowG("PRO_GRUPO") = "SI"
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Next

                Dim contador As Integer = 0
                For Each filaP As DataRow In TablaUnitariaGrupo.Select(" PRO_GRUPO='SI' ", "SECUENCIA ASC")
                    contador += 1
                Next
                ' The Grupo option is offered only when at least two rows are marked.
                If contador > 1 Then
                    RadioGroupPromociones.Properties.Items.Add(New RadioGroupItem("Grupo", "Grupo"))
                    RadioGroupPromociones.Visible = True
                End If

                Dim filas As DataRow()
                Dim filasS As DataRow()
                Dim filasG As DataRow()
                Dim Costo As Decimal
                Dim Item As Integer
                Dim CostoNS As Decimal
                Dim CostoG3 As Decimal

                'Promocion de Grupos 

                For Each GRUPO As MotorPromocionesGrupo_BE In Datos.GRUPO
                    ' If GRUPO has several entries, the last one's percentages win. If it has
                    ' none, these keep the values from the previous promotion, or zero for the
                    ' first.
                    Costo = GRUPO.GRUPO1
                    CostoNS = GRUPO.GRUPO2
                    CostoG3 = GRUPO.GRUPO3
                Next
                ''DESCUENTA AL GRUPO3
                If CostoG3 > 0 Then
                    ' Take five marked rows, 01 to 05, with all three percentages set. Rows 01–03
                    ' become group 1, rows 04 and 05 become pair 2 in the next pass, and the
                    ' single pass finds nothing left.
                    filasG = TablaUnitariaGrupo.Select(" PRO_GRUPO='SI' AND glosa_descuento_GRUPO='' ", "SECUENCIA ASC")
                    For Each filaG As DataRow In filasG
                        ' filasG was selected before the loop, so this check skips rows that were
                        ' already discounted as partners of an earlier row.
                        If filaG("glosa_descuento_GRUPO") = "" Then
                            ' The partners are the next undiscounted marked rows by SECUENCIA. If
                            ' fewer than two remain, nothing is written, and the row is left for
                            ' the pair or single passes.
                            filas = TablaUnitariaGrupo.Select(" PRO_GRUPO='SI'  AND glosa_descuento_GRUPO='' and SECUENCIA NOT IN('" & filaG("SECUENCIA") & "')  ", "SECUENCIA ASC")
                            For Each Fila1 As DataRow In filas
                                filasS = TablaUnitariaGrupo.Select(" PRO_GRUPO='SI'  AND glosa_descuento_GRUPO='' and SECUENCIA NOT IN('" & filaG("SECUENCIA") & "','" & Fila1("SECUENCIA") & "')  ", "SECUENCIA ASC")
                                For Each Fila2 As DataRow In filasS
                                    Item = Item + 1
                                    filaG("idmotor_GRUPO") = Datos.IDMOTOR
                                    filaG("P_GRUPO") = (filaG("precio_unitario"))
                                    filaG("proc_descuento_GRUPO") = CostoG3
                                    ' A price of 50 with CostoG3 at 30 gives 50 - 15 = 35.
                                    filaG("descuento_GRUPO") = (filaG("precio_unitario")) - ((filaG("precio_unitario")) * (CostoG3 / 100))
                                    ' All three rows share one Item number in the glosa, which
                                    ' ties them together as one group.
                                    filaG("glosa_descuento_GRUPO") = Datos.GLOSA & " - " & Item
                                    Fila1("idmotor_GRUPO") = Datos.IDMOTOR
                                    Fila1("P_GRUPO") = (Fila1("precio_unitario"))
                                    Fila1("proc_descuento_GRUPO") = CostoG3
                                    Fila1("descuento_GRUPO") = (Fila1("precio_unitario")) - ((Fila1("precio_unitario")) * (CostoG3 / 100))
                                    Fila1("glosa_descuento_GRUPO") = Datos.GLOSA & " - " & Item
                                    Fila2("idmotor_GRUPO") = Datos.IDMOTOR
                                    Fila2("P_GRUPO") = (Fila2("precio_unitario"))
                                    Fila2("proc_descuento_GRUPO") = CostoG3
                                    Fila2("descuento_GRUPO") = (Fila2("precio_unitario")) - ((Fila2("precio_unitario")) * (CostoG3 / 100))
                                    Fila2("glosa_descuento_GRUPO") = Datos.GLOSA & " - " & Item
                                    ' Only the first partner combination is used, so each outer
                                    ' row forms at most one trio.
                                    Exit For
                                Next
                                Exit For
                            Next
                        End If
                    Next
                End If

                ''DESCUENTA AL GRUPO2
                If CostoNS > 0 Then
                    ' The pair pass only sees rows the trio pass left without a glosa.
                    filasG = TablaUnitariaGrupo.Select(" PRO_GRUPO='SI' AND glosa_descuento_GRUPO='' ", "SECUENCIA ASC")
                    For Each filaG As DataRow In filasG
                        If filaG("glosa_descuento_GRUPO") = "" Then
                            ' The partner is the next undiscounted marked row. A lone leftover row
                            ' gets nothing here and falls to the single pass.
                            filasS = TablaUnitariaGrupo.Select(" PRO_GRUPO='SI'  AND glosa_descuento_GRUPO='' and SECUENCIA NOT IN('" & filaG("SECUENCIA") & "')", "SECUENCIA ASC")
                            For Each Fila1 As DataRow In filasS
                                Item = Item + 1
                                filaG("idmotor_GRUPO") = Datos.IDMOTOR
                                filaG("P_GRUPO") = (filaG("precio_unitario"))
                                filaG("proc_descuento_GRUPO") = CostoNS
                                filaG("descuento_GRUPO") = (filaG("precio_unitario")) - ((filaG("precio_unitario")) * (CostoNS / 100))
                                filaG("glosa_descuento_GRUPO") = Datos.GLOSA & " - " & Item
                                Fila1("idmotor_GRUPO") = Datos.IDMOTOR
                                Fila1("P_GRUPO") = (Fila1("precio_unitario"))
                                Fila1("proc_descuento_GRUPO") = CostoNS
                                Fila1("descuento_GRUPO") = (Fila1("precio_unitario")) - ((Fila1("precio_unitario")) * (CostoNS / 100))
                                Fila1("glosa_descuento_GRUPO") = Datos.GLOSA & " - " & Item
                                Exit For
                            Next
                        End If
                    Next
                End If

                ''DESCUENTA AL GRUPO1
                If Costo > 0 Then
                    ' Each row still undiscounted here gets the GRUPO1 percentage alone, with its
                    ' own Item number.
                    filasG = TablaUnitariaGrupo.Select(" PRO_GRUPO='SI' AND glosa_descuento_GRUPO='' ", "SECUENCIA ASC")
                    For Each filaG As DataRow In filasG
                        If filaG("glosa_descuento_GRUPO") = "" Then
                            Item = Item + 1
                            filaG("idmotor_GRUPO") = Datos.IDMOTOR
                            filaG("P_GRUPO") = (filaG("precio_unitario"))
                            filaG("proc_descuento_GRUPO") = Costo
                            filaG("descuento_GRUPO") = (filaG("precio_unitario")) - ((filaG("precio_unitario")) * (Costo / 100))
                            filaG("glosa_descuento_GRUPO") = Datos.GLOSA & " - " & Item
                        End If
                    Next
                End If
            End If
        Next
        ' Both fields now refer to the same table, so code that reads TablaUnitaria afterwards
        ' sees the marks and discounts.
        TablaUnitaria = TablaUnitariaGrupo
    End Sub

End Class
