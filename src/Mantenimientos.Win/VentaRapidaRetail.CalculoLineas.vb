' Recalculates the lines of the quick retail sale form and routes typed search text into the
' shared search control. UcLetras_OK passes the on-screen keyboard text to busGeneral, configured
' by whichever of the product, customer or seller toggles is checked. Actualizar and
' ActualizarUnitarias find lines by codigo_producto in Tabla or TablaUnitaria and rewrite their
' discount columns from porc_descuento_editado, cbConvenios, rgPagaCon and the "redondea_igv_pos"
' app setting. They then split importe_subtotal into IGV and taxable base, after the footer
' discount in txtDsctoPrecio or txtDsctoPorc. Both set the shared stockFinal flag and refit the
' GridView2 columns.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports Utilitarios
Imports System.Configuration
Imports Notificaciones
Imports PrintingReportingServices
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data


Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Procedimiento Privados"

#Region "Controles Acciones"

    ''' <summary>
    ''' The checked toggle decides the search type and whether adding or editing is allowed. The
    ''' typed text is copied into busGeneral's popup, which is then opened, and the keyboard is
    ''' hidden. The product branch leaves busGeneral.Filtro as it was; the customer and seller
    ''' branches clear it.
    ''' </summary>
    Private Sub UcLetras_OK(ByVal Valor As String) Handles UcLetras.OK
        If btnProducto.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.productos_full
            busGeneral.Agregar = False
            busGeneral.Editar = False
            busGeneral.Flag_Sede_Central = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnCliente.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.cliente
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = True
            busGeneral.Editar = True
            busGeneral.Flag_Sede_Central = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        ElseIf btnVendedor.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.vendedor
            busGeneral.Filtro = Nothing
            busGeneral.Agregar = False
            busGeneral.Editar = False
            busGeneral.Flag_Sede_Central = False
            busGeneral.popTexto.EditValue = UcLetras.EditValue
            busGeneral.popTexto.ShowPopup()
            UcLetras.Visible = False
        Else
            ' Reached when none of the three toggles is checked. This is the only branch that sets
            ' Flag_Sede_Central to True, and it searches with type ninguno.
            If Not btnProducto.Checked And Not btnCliente.Checked And Not btnVendedor.Checked Then
                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ninguno
                busGeneral.Filtro = Nothing
                busGeneral.Agregar = False
                busGeneral.Editar = False
                busGeneral.Flag_Sede_Central = True
                busGeneral.popTexto.EditValue = UcLetras.EditValue
                busGeneral.popTexto.ShowPopup()
                UcLetras.Visible = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Closing the keyboard hides it and makes the same Validar_Panel_Producto(False, 0) call that
    ''' Actualizar makes after a fixed-amount discount.
    ''' </summary>
    Private Sub UcLetras_Salir(ByVal Valor As String) Handles UcLetras.Salir
        UcLetras.Visible = False
        Validar_Panel_Producto(False, 0)
    End Sub
    Private Sub cbDecimal_Popup(sender As Object, e As EventArgs)

    End Sub
    Private Sub UcDecimal_OK(ByVal Valor As String)

    End Sub
    Private Sub UcDecimal_Salir(ByVal Valor As String)

    End Sub

    Private Sub btnEditarCliente_Click(sender As Object, e As EventArgs) Handles btnEditarCliente.Click
        Cliente()

    End Sub

#End Region

#Region "Controles Captura"
    ''' <summary>
    ''' When porc_descuento_editado is negative or an agreement is selected in cbConvenios, the
    ''' line's discount is delegated to ProcesaCodigoProducto2 and then ProcesaCodigoProducto, with
    ''' EstadoCalcularPromocionMxN set first. Otherwise the price is reset from Precio and the
    ''' discount is reset here.
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)
        Dim Row As DataRow

        For Each Row In Tabla.Rows
            If Row.Item("codigo_producto") = codigo_producto Then
                If porc_descuento_editado < 0 Or cbConvenios.EditValue <> 0 Then
                    EstadoCalcularPromocionMxN = True
                    ProcesaCodigoProducto2(Row)
                    ProcesaCodigoProducto(Row)
                Else
                    ' Non-donation or discountable lines take porc_descuento1 as their discount,
                    ' so with Precio 50 and porc_descuento1 10, descuento1 and ImporteDscto become
                    ' 5. Other lines get zero discount and the "PRODUCTO SIN SCTO" label.
                    If Row.Item("flag_donacion") = "N" Or Row.Item("flag_dscto") = "S" Then
                        Row.Item("precio_unitario") = Row.Item("Precio")
                        Row.Item("precio_unitario_real") = Row.Item("Precio")
                        Row.Item("porc_descuento") = Row.Item("porc_descuento1")
                        Row.Item("descuento1") = Row.Item("porc_descuento1") / 100 * Row.Item("Precio")
                        Row.Item("ImporteDscto") = Row.Item("porc_descuento1") / 100 * Row.Item("Precio")
                        Row.Item("glosa_descuento1") = ""
                    Else
                        Row.Item("precio_unitario") = Row.Item("Precio")
                        Row.Item("precio_unitario_real") = Row.Item("Precio")
                        Row.Item("porc_descuento") = 0
                        Row.Item("descuento1") = 0
                        Row.Item("ImporteDscto") = 0
                        Row.Item("glosa_descuento1") = "PRODUCTO SIN SCTO"
                        Row.Item("glosa_descuento") = "PRODUCTO SIN SCTO"

                    End If


                End If

                ' With the rounding setting "S", the subtotal uses porc_descuento1 and is rounded
                ' to 2 decimals, away from zero, and the rgPagaCon handling is skipped. Example: 3
                ' × (10.99 − 5% of 10.99) = 31.3215, which becomes 31.32.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Row.Item("importe_subtotal") = Math.Round(Row.Item("cantidad") * (Row.Item("precio_unitario") - (Row.Item("porc_descuento1") / 100 * Row.Item("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                Else
                    ' Payment option "V" wipes every discount column and labels the line as the
                    ' automatic bonus promotion. Any other option takes a positive edited
                    ' percentage, saves it to porc_descuento_back, and then keeps that saved value
                    ' only on non-donation or discountable lines.
                    If rgPagaCon.Visible = True Then

                        If rgPagaCon.EditValue = "V" Then
                            Row.Item("porc_descuento") = 0
                            Row.Item("descuento1") = 0
                            Row.Item("descuento2") = 0
                            Row.Item("porc_descuento1") = 0
                            Row.Item("porc_descuento2") = 0
                            Row.Item("glosa_descuento") = "PROMOCIÓN BONO AUTOMÁTICO"
                        Else

                            If porc_descuento_editado > 0 Then
                                Row.Item("porc_descuento") = porc_descuento_editado
                                Row.Item("porc_descuento_back") = porc_descuento_editado
                            Else
                                Row.Item("porc_descuento") = Row.Item("porc_descuento_back")
                            End If

                            If Row.Item("flag_donacion") = "N" Or Row.Item("flag_dscto") = "S" Then
                                Row.Item("porc_descuento") = Row.Item("porc_descuento_back")
                            Else
                                Row.Item("porc_descuento") = 0
                            End If
                        End If
                    End If

                    ' Chooses the discount column for the unrounded subtotal. porc_descuento is
                    ' used when an agreement is selected and a subtotal already exists, or when
                    ' porc_descuento_editado is negative. Otherwise porc_descuento1 is used.
                    If cbConvenios.EditValue = 0 Or IsDBNull(Row.Item("importe_subtotal")) Then
                        If porc_descuento_editado < 0 Then
                            Row.Item("importe_subtotal") = Row.Item("cantidad") * (Row.Item("precio_unitario") - (Row.Item("porc_descuento") / 100 * Row.Item("precio_unitario")))
                        Else
                            Row.Item("importe_subtotal") = Row.Item("cantidad") * (Row.Item("precio_unitario") - (Row.Item("porc_descuento1") / 100 * Row.Item("precio_unitario")))
                        End If
                    Else
                        Row.Item("importe_subtotal") = Row.Item("cantidad") * (Row.Item("precio_unitario") - (Row.Item("porc_descuento") / 100 * Row.Item("precio_unitario")))
                    End If
                End If


                ' Tax-exempt lines carry the whole subtotal as total_inafecto and get no IGV.
                If Row.Item("flag_inafecto") = "S" Then
                    Row.Item("importe_impuesto") = 0.0
                    Row.Item("total_afecto") = 0.0
                    Row.Item("total_inafecto") = Row.Item("importe_subtotal")
                Else

                    ' IGV is treated as included in the subtotal, so tax = gross − gross / (1 +
                    ' IGV/100). With IGV 18 and a subtotal of 118, the net is 100 and the tax is
                    ' 18. The rounded form first subtracts the row's current total_inafecto, which
                    ' is only set to zero at the end of this branch.
                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        Row.Item("importe_impuesto") = Math.Round((Row.Item("importe_subtotal") - Row.Item("total_inafecto")) - ((Row.Item("importe_subtotal") - Row.Item("total_inafecto")) / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                    Else
                        Row.Item("importe_impuesto") = Row.Item("importe_subtotal") - (Row.Item("importe_subtotal") / (1 + (IGV / 100)))
                    End If

                    Dim suma As Decimal = 0

                    ' The taxable base applies the footer discount: a fixed amount when
                    ' Flag_Dscto_Precio is "S", otherwise a percentage of the subtotal. Example: a
                    ' subtotal of 118 with txtDsctoPorc 10 gives suma 106.2 and total_afecto 106.2
                    ' / 1.18 = 90.
                    If Flag_Dscto_Precio = "S" Then
                        suma = Row.Item("importe_subtotal") - txtDsctoPrecio.EditValue
                    Else
                        suma = Row.Item("importe_subtotal") - (txtDsctoPorc.EditValue) / 100 * Row.Item("importe_subtotal")
                    End If

                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        Row.Item("total_afecto") = Math.Round(suma / (1 + (IGV / 100)), 2, MidpointRounding.AwayFromZero)
                    Else
                        Row.Item("total_afecto") = suma / (1 + (IGV / 100))
                    End If
                    Row.Item("total_inafecto") = 0.0
                End If

                ' stock shows what remains after this line. stockFinal becomes False when nothing
                ' would remain, e.g. stock_fecha 5 and cantidad 5.
                Row.Item("importe_total") = Row.Item("importe_subtotal")
                Row.Item("stock") = Row.Item("stock_fecha") - Row.Item("cantidad")
                stockFinal = IIf(Row.Item("stock_fecha") - Row.Item("cantidad") <= 0, False, True)
                If txtDsctoPrecio.EditValue <> 0.0 Then
                    Validar_Panel_Producto(False, 0)
                End If
                ' Only the first row matching the code is recalculated.
                Exit For
            End If
        Next
        ' Runs whether or not a row matched.
        GridView2.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Same tax and stock calculation over TablaUnitaria, without the promotion delegation or the
    ''' price reset. There is no Exit For, so every row with the code is recalculated and stockFinal
    ''' reflects the last one. The subtotal uses porc_descuento1 in both modes.
    ''' </summary>
    Public Sub ActualizarUnitarias(ByVal codigo_producto As String)
        Dim Row As DataRow
        For Each Row In TablaUnitaria.Rows
            If Row.Item("codigo_producto") = codigo_producto Then

                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Row.Item("importe_subtotal") = Math.Round(Row.Item("cantidad") * (Row.Item("precio_unitario") - (Row.Item("porc_descuento1") / 100 * Row.Item("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                Else
                    If rgPagaCon.Visible = True Then

                        ' Option "V" clears porc_descuento1 here, so the subtotal below becomes
                        ' cantidad × precio_unitario. Other options leave porc_descuento equal to
                        ' porc_descuento_back.
                        If rgPagaCon.EditValue = "V" Then
                            Row.Item("porc_descuento") = 0
                            Row.Item("porc_descuento1") = 0
                        Else
                            If porc_descuento_editado > 0 Then
                                Row.Item("porc_descuento") = porc_descuento_editado
                                Row.Item("porc_descuento_back") = porc_descuento_editado
                            Else
                                Row.Item("porc_descuento") = Row.Item("porc_descuento_back")
                            End If
                            Row.Item("porc_descuento") = Row.Item("porc_descuento_back")
                        End If
                    End If
                    Row.Item("importe_subtotal") = Row.Item("cantidad") * (Row.Item("precio_unitario") - (Row.Item("porc_descuento1") / 100 * Row.Item("precio_unitario")))
                End If

                If Row.Item("flag_inafecto") = "S" Then
                    Row.Item("importe_impuesto") = 0.0
                    Row.Item("total_afecto") = 0.0
                    Row.Item("total_inafecto") = Row.Item("importe_subtotal")
                Else

                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        ' Unlike Actualizar, the rounded tax here is computed on the full subtotal
                        ' without subtracting total_inafecto.
                        Row.Item("importe_impuesto") = Math.Round(Row.Item("importe_subtotal") - (Row.Item("importe_subtotal") / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                    Else
                        Row.Item("importe_impuesto") = Row.Item("importe_subtotal") - (Row.Item("importe_subtotal") / (1 + (IGV / 100)))
                    End If

                    Dim suma As Decimal = 0

                    If Flag_Dscto_Precio = "S" Then
                        suma = Row.Item("importe_subtotal") - txtDsctoPrecio.EditValue
                    Else
                        suma = Row.Item("importe_subtotal") - (txtDsctoPorc.EditValue) / 100 * Row.Item("importe_subtotal")
                    End If

                    If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        Row.Item("total_afecto") = Math.Round(suma / (1 + (IGV / 100)), 2, MidpointRounding.AwayFromZero)
                    Else
                        Row.Item("total_afecto") = suma / (1 + (IGV / 100))
                    End If
                    Row.Item("total_inafecto") = 0.0
                End If

                Row.Item("importe_total") = Row.Item("importe_subtotal")
                Row.Item("stock") = Row.Item("stock_fecha") - Row.Item("cantidad")
                stockFinal = IIf(Row.Item("stock_fecha") - Row.Item("cantidad") <= 0, False, True)
                ' A nonzero fixed-amount discount triggers the panel call once for each matching
                ' row.
                If txtDsctoPrecio.EditValue <> 0.0 Then
                    Validar_Panel_Producto(False, 0)
                End If

            End If

        Next
        GridView2.BestFitColumns()

    End Sub

#Region "Funciones"
    ''' <summary>
    ''' Returns a new table holding dt's rows in the order given by criterio, written in
    ''' DataView.Sort syntax such as "col ASC". The source table's row order is left unchanged.
    ''' </summary>
    Private Function SortedDataTable(ByVal dt As DataTable, ByVal criterio As String) As DataTable
        Dim dataView As New DataView(dt)

        dataView.Sort = criterio
        Return dataView.ToTable()
    End Function

#End Region

#End Region

#End Region

End Class
