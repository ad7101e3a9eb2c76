' Adds products chosen in a selection dialog to the request lines in TB, and splits each line
' across cost centers as rows in TB_Dist. Distribution rows with a positive porcentaje get that
' share of the line's quantity and amount. Rows with a zero porcentaje share the line's amount in
' proportion to their peso. Line totals are recomputed before the split, because the split reads
' importe_total. The document totals are recomputed afterwards. The dialog's last settings are
' kept in form fields so that the next opening is preloaded with them.
Imports Utilitarios
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports Reportes.Win
Imports Notificaciones

Partial Public Class Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Producto()
        Dim c As Double
        Dim f As New SolicitudProducto()
        Dim odr() As DataRow
        f.Flag_Partida = False
        f.deEntrega.EditValue = fecha_entrega
        f.cboAlmacen.Codigo = codigo_almacen
        f.txtCentroCosto.EditValue = centro_costo

        f.txtFlitro.EditValue = filtro_busqueda
        f.cboPartida.Codigo = Partida
        f.Cuenta_contable = Cuenta_contable
        f.txtCentroCosto.Focus()
        f.CentroCosto = CentroCosto
        f.Tipo_compra = Tipo_compra
        f.Idcategoria = Idcategoria
        f.Idlinea = Idlinea
        f.ShowDialog()
        ' A Tag of "1" marks an accepted selection. Filas holds the chosen products and FilasCC
        ' holds the cost-center split entered in the dialog.
        If f.Tag = "1" Then
            For Each dr As DataRow In f.Filas
                ' A product already requested for the same warehouse has its quantity increased
                ' instead of getting a second line.
                odr = TB.Select("codigo_producto='" & dr.Item("codigo_producto") & "' and idalmacen=" & f.cboAlmacen.Codigo)
                If odr.Length > 0 Then
                    For Each row As DataRow In odr

                        ' A selected quantity of zero counts as one, so an existing 4 becomes 5.
                        If dr.Item("cantidad") = 0 Then c = 1 Else c = dr.Item("cantidad")
                        row("cantidad_solicitada") = row("cantidad_solicitada") + c
                        ' Actualizar runs before the loop below so that the percentage shares use
                        ' the new importe_total. It filters by product code only, so lines for
                        ' that product in any warehouse are recomputed.
                        Actualizar(row("codigo_producto").ToString())
                        For Each rp As DataRow In TB_Dist.Select("codigo_producto='" & row("codigo_producto") & "' and idalmacen='" & row("idalmacen") & "' and porcentaje>0")
                            ' With a quantity of 10, a total of 500 and 30 percent, the row gets a
                            ' cantidad of 3 and an importe of 150.
                            rp("cantidad") = row("cantidad_solicitada") * (rp("porcentaje") / 100)
                            rp("importe") = row("importe_total") * (rp("porcentaje") / 100)
                        Next
                    Next
                Else
                    Dim drow As DataRow = TB.NewRow
                    If TB.Rows.Count = 0 Then
                        drow("secuencia") = 1
                    Else
                        ' The sequence is one more than that of the last row in table order, not
                        ' the highest value.
                        drow("secuencia") = TB.Rows(TB.Rows.Count - 1).Item("secuencia") + 1
                    End If
                    drow("codigo_producto") = dr("codigo_producto")
                    drow("descripcion_articulo") = dr("producto")
                    drow("marca") = ""
                    drow("flag_inafecto") = dr("flag_inafecto")
                    drow("obs_item") = ""
                    drow("codigo_unimed") = dr("codigo_unimed")
                    ' A DBNull quantity or price becomes 0. The total is price times quantity, so
                    ' 12.5 and 4 give 50.
                    drow("cantidad_solicitada") = IIf(IsDBNull(dr("cantidad")), 0, dr("cantidad"))
                    drow("precio_referencial") = IIf(IsDBNull(dr("importe")), 0, dr("importe"))
                    drow("importe_total") = IIf(IsDBNull(dr("importe")), 0, dr("importe")) * IIf(IsDBNull(dr("cantidad")), 0, dr("cantidad"))
                    drow("idalmacen") = f.cboAlmacen.Codigo
                    ' The abbreviation is read from the first row of the warehouse combo's table.
                    drow("abreviado") = f.cboAlmacen.Tabla.Rows(0)("abreviado")
                    drow("fecha_entrega") = f.deEntrega.EditValue
                    drow("centro_costo") = f.txtCentroCosto.EditValue
                    drow("codigo_barras") = dr("codigo_barras")


                    drow("codigo_barras") = dr("codigo_barras")
                    drow("codigo_estado") = "03"
                    drow("partida") = f.cboPartida.Codigo
                    drow("nombre_partida") = f.cboPartida.Descripcion
                    drow("tipo_compra") = f.Tipo_compra
                    ' Under the Cliente1 credential the account comes from the dialog. Otherwise
                    ' Tipo_compra picks the product's asset (1), expense (2) or cost (3) account,
                    ' and any other value leaves it empty.
                    Select Case CredencialSistema
                        Case eCredencial.Cliente1 : drow("cuenta") = f.Cuenta_contable
                        Case Else
                            Select Case f.Tipo_compra
                                Case 1 : drow("cuenta") = IIf(IsDBNull(dr("cuenta_activo")), "", (dr("cuenta_activo")))
                                Case 2 : drow("cuenta") = IIf(IsDBNull(dr("cuenta_gasto")), "", (dr("cuenta_gasto")))
                                Case 3 : drow("cuenta") = IIf(IsDBNull(dr("cuenta_costo")), "", (dr("cuenta_costo")))
                                Case Else : drow("cuenta") = ""
                            End Select
                    End Select

                    TB.Rows.Add(drow)
                    ' One distribution row is added per row of FilasCC, each with secuencia 1.
                    ' Rows with a zero percentage are left without a cantidad or importe here, and
                    ' the weight pass below fills in their importe.
                    For Each r As DataRow In f.FilasCC
                        Dim d As DataRow = TB_Dist.NewRow()
                        d("secuencia") = 1
                        d("codigo_producto") = dr("codigo_producto")
                        d("idalmacen") = f.cboAlmacen.Codigo
                        Dim por As Decimal = IIf(IsDBNull(r("porcentaje")), 0, r("porcentaje"))
                        If por > 0 Then
                            d("cantidad") = IIf(IsDBNull(dr("cantidad")), 0, dr("cantidad")) * (r("porcentaje") / 100)
                        End If
                        d("centro_costo") = r("centro_costo")
                        d("porcentaje") = IIf(IsDBNull(r("porcentaje")), 0, r("porcentaje"))
                        d("peso") = IIf(IsDBNull(r("peso")), 0, r("peso"))
                        If por > 0 Then
                            d("importe") = drow("importe_total") * (r("porcentaje") / 100)
                        End If
                        TB_Dist.Rows.Add(d)
                    Next
                End If
            Next
            TB_Dist.AcceptChanges()
            Dim TOTAL_FINAL, PESO_FINAL As Decimal
            PESO_FINAL = Nothing : TOTAL_FINAL = Nothing

            ' The weight pass runs over every line in TB, not only the lines added in this call.
            For Each row As DataRow In TB.Rows
                PESO_FINAL = Nothing : TOTAL_FINAL = Nothing
                For Each rowB As DataRow In TB_Dist.Select("codigo_producto='" & row("codigo_producto") & "' and idalmacen='" & row("idalmacen") & "' and porcentaje=0")
                    PESO_FINAL = PESO_FINAL + IIf(IsDBNull(rowB("peso")), 0, rowB("peso"))
                Next
                ' The total is taken from the line for the same product and warehouse.
                For Each rowT As DataRow In TB.Select("codigo_producto='" & row("codigo_producto") & "' and idalmacen=" & row("idalmacen"))
                    TOTAL_FINAL = rowT("importe_total")
                Next


                Dim TOTAL_INDIVIDUAL As Decimal
                ' For a total of 900 and zero-percentage weights of 2 and 1, the unit is 300, so
                ' the rows get 600 and 300. If the total or the weight sum is not positive, the
                ' unit is 0 and the rows get 0.
                If TOTAL_FINAL > 0 And PESO_FINAL > 0 Then
                    TOTAL_INDIVIDUAL = TOTAL_FINAL / PESO_FINAL
                Else
                    TOTAL_INDIVIDUAL = Nothing
                End If
                For Each row2 As DataRow In TB_Dist.Select("codigo_producto='" & row("codigo_producto") & "' and idalmacen='" & row("idalmacen") & "' and porcentaje=0")
                    ' Rows whose weight is DBNull keep their existing importe.
                    If Not IsDBNull(row2("peso")) Then
                        row2("importe") = TOTAL_INDIVIDUAL * IIf(IsDBNull(row2("peso")), 0, row2("peso"))
                    End If
                Next


            Next

            TB_Dist.AcceptChanges()
            Actualizar("")
            gvSolicitud.RefreshData()
            gvSolicitud.BestFitColumns()

            ' These values are copied back so that the next call preloads the dialog with them.
            CentroCosto = f.CentroCosto

            codigo_almacen = f.Codigo_almacen
            fecha_entrega = f.Fecha_entrega
            centro_costo = f.Centro_costo
            filtro_busqueda = f.Filtro_busqueda
            Partida = f.cboPartida.Codigo
            Cuenta_contable = f.Cuenta_contable
            Tipo_compra = f.Tipo_compra
            Idcategoria = f.Idcategoria
            Idlinea = f.Idlinea
        End If


        ' The labels are recomputed even when the dialog was cancelled.
        Actualizar_Labels()
        ' Tag is read before Dispose. After an accepted selection the dialog reopens through a
        ' recursive call, so several batches can be added in a row.
        Dim reabrir As Boolean = (f.Tag = 1)
        f.Dispose()
        If reabrir Then Call Producto()
    End Sub

    ''' <summary>
    ''' With an empty code every line is recomputed; otherwise only lines with that product code. A
    ''' positive price gives quantity times price (3 × 20 = 60). A zero or negative price gives 0. A
    ''' DBNull price is set to 0 along with the total.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)
        Dim _rows() As DataRow = TB.Select("codigo_producto='" & codigo_producto & "'")
        For Each row As DataRow In IIf(codigo_producto = "", TB.Rows, _rows)
            If Not IsDBNull(row("precio_referencial")) Then
                If row("precio_referencial") > 0 Then
                    row("importe_total") = (row("cantidad_solicitada") * (row("precio_referencial")))
                Else
                    row("importe_total") = 0
                End If
            Else
                row("precio_referencial") = 0
                row("importe_total") = 0
            End If
        Next

    End Sub

    ''' <summary>
    ''' Resets and re-sums the document figures from TB. SubTotal adds the stored totals, TotalPU
    ''' adds quantity times price, and Inafecto adds the totals of lines flagged "S".
    ''' </summary>
    Public Sub Actualizar_Labels()
        SubTotal = 0
        TotalPU = 0
        Impuesto = 0
        Descuento = 0
        Inafecto = 0
        Total = 0
        For Each row As DataRow In TB.Rows
            SubTotal = SubTotal + IIf(IsDBNull(row("importe_total")), 0, row("importe_total"))
            TotalPU = TotalPU + (row("cantidad_solicitada") * (row("precio_referencial")))
            If row("flag_inafecto") = "S" Then

                Impuesto = Impuesto + 0.0
                Inafecto = Inafecto + row("importe_total")
            Else
                Inafecto = Inafecto + 0.0
            End If
        Next
        ' This is nonzero only where a stored importe_total differs from quantity times price.
        Descuento = TotalPU - SubTotal
        ' This equals the taxable subtotal × IGV / 100, e.g. 200 at 18 gives 36. It is taken over
        ' the subtotal less the lines flagged as non-taxable.
        Impuesto = (SubTotal - Inafecto) * (1 + (IGV / 100)) - (SubTotal - Inafecto)
    End Sub
    ''' <summary>
    ''' Opens the distribution editor for the focused grid line and takes back the editor's table as
    ''' TB_Dist. With no product focused, an alert is shown instead.
    ''' </summary>
    Public Sub Distribucion()
        If gvSolicitud.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim f As New DistribucionCentroCosto()
            f.Codigo_Producto = gvSolicitud.GetFocusedRowCellValue("codigo_producto")
            f.Cantidad = gvSolicitud.GetFocusedRowCellValue("cantidad_solicitada")
            f.Importe = gvSolicitud.GetFocusedRowCellValue("importe_total")
            f.Idalmacen = gvSolicitud.GetFocusedRowCellValue("idalmacen")
            f.TB = TB_Dist
            f.ShowDialog()
            TB_Dist = f.TB
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Reads the warehouse, quantity and total from the focused grid row, so the code passed in
    ''' must be that row's product. Percentage rows are recomputed first, then the amount is split
    ''' over the zero-percentage rows by weight.
    ''' </summary>
    Public Sub actualizaDistribucion(ByVal codigo_producto As String)
        Dim idalmacen As Integer = gvSolicitud.GetFocusedRowCellValue("idalmacen")
        For Each row As DataRow In TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idalmacen & "'")

            Dim porcentaje As Decimal = IIf(IsDBNull(row("porcentaje")), 0, row("porcentaje"))
            If porcentaje > 0 Then
                row("cantidad") = gvSolicitud.GetFocusedRowCellValue("cantidad_solicitada") * (row("porcentaje") / 100)
                row("importe") = gvSolicitud.GetFocusedRowCellValue("importe_total") * (row("porcentaje") / 100)
            End If
        Next
        Dim TOTAL_FINAL, PESO_FINAL, TOTAL_INDIVIDUAL As Decimal
        TOTAL_FINAL = Nothing : PESO_FINAL = Nothing
        ' As in the split in Producto, this sums only the weights of rows with a zero percentage
        ' for the product and warehouse.
        For Each rowB As DataRow In TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idalmacen & "' and porcentaje=0")
            PESO_FINAL = PESO_FINAL + IIf(IsDBNull(rowB("peso")), 0, rowB("peso"))
        Next
        ' Nothing is 0 for a Decimal, so a zero weight sum gives a unit of 0.
        If PESO_FINAL = Nothing Then
            TOTAL_INDIVIDUAL = Nothing
        Else
            TOTAL_INDIVIDUAL = (gvSolicitud.GetFocusedRowCellValue("importe_total") / PESO_FINAL)
        End If
        For Each row2 As DataRow In TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idalmacen & "' and porcentaje=0")
            ' Only rows with a positive weight receive an amount.
            If row2("peso") > 0 Then
                row2("importe") = TOTAL_INDIVIDUAL * IIf(IsDBNull(row2("peso")), 0, row2("peso"))
            End If
        Next
        ' Commits the recalculated distribution rows as unchanged.
        TB_Dist.AcceptChanges()
    End Sub


End Class
