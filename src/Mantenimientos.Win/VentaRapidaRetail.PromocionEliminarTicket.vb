' Handles three steps of a quick sale on this form: finding which "buy M pay N" promotions apply
' to an item, removing a product line from the sale, and printing the sale's documents.
' ProcesaDescuento2 checks PromocionesActivas against params and returns a Descuento whose PRO_MxN
' flags, motor ids and glosas record each combo that passed. Eliminar edits the shared
' Tabla/TablaAgrupada and TBDscto2doProductoLista, then re-sorts the table, calls PromocionesMxN,
' rebinds GridControl1 and calls Actualizar for every remaining row. Ticket uses
' BE.Codigo_Documento, Tabla, Tabla_FPV and app settings to decide which tickets to print and
' whether to ask first.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports System
Imports System.Linq
Imports System.Collections.Generic
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports TelviZo.BusinessLogic.SeleccionarColumnas
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Popup
Imports Utilitarios

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

    ''' <summary>
    ''' Only promotions whose TIPO_PROMOCION is exactly "Compre M pague N" are looked at. For each
    ''' one that passes every enabled filter, the matching PRO_MxN flag is set to "OK" together with
    ''' its IDMOTOR and GLOSA. Later promotions overwrite values left by earlier ones. iditem is not
    ''' read here. With no active promotions, a fresh Descuento is returned unchanged.
    ''' </summary>
    Public Function ProcesaDescuento2(ByVal params As ParametrosDescuento, Optional ByVal iditem As Integer = 0) As Descuento
        ' ocaracteristica holds params in oq. Its Buscara, BuscaProducto, BuscaProductoListaNegra
        ' and BuscaMarca methods are the predicates handed to Any below.
        Dim ocaracteristica As New bo With {.oq = params}
        Dim Tipo_Promocion As New Descuento
        Dim PromocionesAplicar As New List(Of MotorPromociones_BE)
        ' PromocionesActivas may be Nothing or empty. The loop therefore runs over a separate
        ' list, which stays empty in that case.
        If Not IsNothing(PromocionesActivas) AndAlso PromocionesActivas.Count > 0 Then PromocionesAplicar.AddRange(PromocionesActivas)

        Try
            For Each promo In PromocionesAplicar
                If promo.TIPO_PROMOCION = "Compre M pague N" Then
                    Dim Aplicar_Descuento As Boolean = True
                    ' Each filter runs only when its flag is exactly "S" and no earlier filter has
                    ' rejected the promotion. Temporadas, categorias, lista de productos and marca
                    ' reject the promotion when none of their entries match.
                    If promo.PARAMETROS.FLAG_TEMPORADAS = "S" And Aplicar_Descuento Then
                        Dim Aplicar As Boolean = Not promo.CARACTERISTICAS.Any(AddressOf ocaracteristica.Buscara)
                        If Aplicar Then Aplicar_Descuento = False
                    End If

                    If promo.PARAMETROS.FLAG_CATEGORIAS = "S" And Aplicar_Descuento Then
                        Dim Aplicar As Boolean = Not promo.CATEGORIASLINEAS.Any(AddressOf ocaracteristica.Buscara)
                        If Aplicar Then Aplicar_Descuento = False
                    End If

                    If promo.PARAMETROS.FLAG_LISTA_PRODUCTOS = "S" And Aplicar_Descuento Then
                        Dim Aplicar As Boolean = Not promo.PRODUCTO.Any(AddressOf ocaracteristica.BuscaProducto)
                        If Aplicar Then Aplicar_Descuento = False
                    End If

                    If promo.PARAMETROS.FLAG_LISTA_NEGRA = "S" And Aplicar_Descuento Then
                        ' This is the inverse of the other filters: the promotion is rejected when
                        ' BuscaProductoListaNegra matches any PRODUCTO entry.
                        Dim Aplicar As Boolean = promo.PRODUCTO.Any(AddressOf ocaracteristica.BuscaProductoListaNegra)
                        If Aplicar Then Aplicar_Descuento = False
                    End If

                    If promo.PARAMETROS.FLAG_MARCA = "S" And Aplicar_Descuento Then
                        Dim Aplicar As Boolean = Not promo.MARCAS.Any(AddressOf ocaracteristica.BuscaMarca)
                        If Aplicar Then Aplicar_Descuento = False
                    End If

                    ' Example: CANTIDAD_COMPRA 3 with CANTIDAD_PAGO 2 sets PRO_3x2 to "OK",
                    ' idmotor_3x2 to IDMOTOR and glosa_descuento_3x2 to GLOSA. A CANTIDAD_COMPRA
                    ' other than 2, 3 or 4 sets only TIPO_PROMOCION.
                    If Aplicar_Descuento Then
                        Tipo_Promocion.TIPO_PROMOCION = promo.TIPO_PROMOCION
                        Dim cant_venta As Integer
                        Select Case promo.CANTIDAD_COMPRA
                            Case 2
                                cant_venta = promo.CANTIDAD_PAGO
                                If cant_venta = 1 Then
                                    Tipo_Promocion.PRO_2x1 = "OK"
                                    Tipo_Promocion.idmotor_2x1 = promo.IDMOTOR
                                    Tipo_Promocion.glosa_descuento_2x1 = promo.GLOSA
                                Else
                                    ' A buy-2 promotion that is not pay-1 marks every still-unset
                                    ' combo as "NO". Any "OK" left by an earlier promotion is
                                    ' kept.
                                    If Tipo_Promocion.PRO_2x1 <> "OK" Then Tipo_Promocion.PRO_2x1 = "NO"
                                    If Tipo_Promocion.PRO_3x1 <> "OK" Then Tipo_Promocion.PRO_3x1 = "NO"
                                    If Tipo_Promocion.PRO_3x2 <> "OK" Then Tipo_Promocion.PRO_3x2 = "NO"
                                    If Tipo_Promocion.PRO_4x1 <> "OK" Then Tipo_Promocion.PRO_4x1 = "NO"
                                    If Tipo_Promocion.PRO_4x2 <> "OK" Then Tipo_Promocion.PRO_4x2 = "NO"
                                    If Tipo_Promocion.PRO_4x3 <> "OK" Then Tipo_Promocion.PRO_4x3 = "NO"
                                End If
                            Case 3
                                Select Case promo.CANTIDAD_PAGO
                                    Case 1
                                        Tipo_Promocion.PRO_3x1 = "OK"
                                        Tipo_Promocion.idmotor_3x1 = promo.IDMOTOR
                                        Tipo_Promocion.glosa_descuento_3x1 = promo.GLOSA
                                    Case 2
                                        Tipo_Promocion.PRO_3x2 = "OK"
                                        Tipo_Promocion.idmotor_3x2 = promo.IDMOTOR
                                        Tipo_Promocion.glosa_descuento_3x2 = promo.GLOSA
                                    ' Unlike the buy-2 case, this overwrites the listed flags with
                                    ' "NO" even when an earlier promotion set them to "OK".
                                    ' PRO_2x1 is left as it is.
                                    Case Else
                                        Tipo_Promocion.PRO_3x1 = "NO"
                                        Tipo_Promocion.PRO_3x2 = "NO"
                                        Tipo_Promocion.PRO_4x1 = "NO"
                                        Tipo_Promocion.PRO_4x2 = "NO"
                                        Tipo_Promocion.PRO_4x3 = "NO"
                                End Select
                            Case 4
                                Select Case promo.CANTIDAD_PAGO
                                    Case 1
                                        Tipo_Promocion.PRO_4x1 = "OK"
                                        Tipo_Promocion.idmotor_4x1 = promo.IDMOTOR
                                        Tipo_Promocion.glosa_descuento_4x1 = promo.GLOSA
                                    Case 2
                                        Tipo_Promocion.PRO_4x2 = "OK"
                                        Tipo_Promocion.idmotor_4x2 = promo.IDMOTOR
                                        Tipo_Promocion.glosa_descuento_4x2 = promo.GLOSA
                                    Case 3
                                        Tipo_Promocion.PRO_4x3 = "OK"
                                        Tipo_Promocion.idmotor_4x3 = promo.IDMOTOR
                                        Tipo_Promocion.glosa_descuento_4x3 = promo.GLOSA
                                    ' This overwrites only the buy-4 flags with "NO", regardless
                                    ' of earlier "OK" values.
                                    Case Else
                                        Tipo_Promocion.PRO_4x1 = "NO"
                                        Tipo_Promocion.PRO_4x2 = "NO"
                                        Tipo_Promocion.PRO_4x3 = "NO"
                                End Select
                        End Select
                    Else
                        ' A rejected promotion leaves only its IDMOTOR, so this field ends up
                        ' holding the last rejected promotion's id.
                        Tipo_Promocion.IDMOTOR = promo.IDMOTOR
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
        ' If any step throws, the empty Catch ends the scan, and the flags set up to that point
        ' are returned.
        Return Tipo_Promocion

    End Function

    ''' <summary>
    ''' Removes the focused product line after confirmation, together with the rows tied to it
    ''' through codigo_amarre, then rebuilds the promotion state. The rebuild at the end runs on
    ''' every path, including a cancelled dialog and no selection.
    ''' </summary>
    Public Sub Eliminar()
        ' Works on TablaAgrupada through Tabla. Both names point to the same table again after the
        ' re-sort at the end.
        Tabla = TablaAgrupada
        Dim codigo_producto = ""

        ' If the focused row's codigo_producto is blank, the method skips straight to the error
        ' alert.
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            codigo_producto = GridView2.GetFocusedRowCellValue("codigo_producto")
            Dim eliminarProducto As New Mensaje_Confirmacion
            eliminarProducto.Titulo = "Eliminar"
            eliminarProducto.Mensaje = "Eliminar el Producto : " & GridView2.GetFocusedRowCellValue("producto")
            eliminarProducto.ShowDialog()
            ' A Tag of "1" marks that the dialog was answered. Rows are deleted only when
            ' Respuesta is True.
            If eliminarProducto.Tag = "1" Then
                If eliminarProducto.Respuesta = True Then
                    Dim afectados = New ArrayList
                    ' The name and codigo_padre are read now because the focused row is gone once
                    ' the deletion has run.
                    Dim codigoPadreEliminado = GridView2.GetFocusedRowCellValue("codigo_padre")
                    Dim productoEliminado = GridView2.GetFocusedRowCellValue("producto")
                    ' With flag_icbper "S", rows whose codigo_amarre equals this product's
                    ' codigo_producto are deleted first. The focused row itself is then removed
                    ' through the grid.
                    If GridView2.GetFocusedRowCellValue("flag_icbper") = "S" Then
                        For Each Colum_row As DataRow In Tabla.Select("codigo_amarre='" & codigo_producto & "'")
                            Colum_row.Delete()
                        Next
                        GridView2.DeleteSelectedRows()
                        Tabla.AcceptChanges()
                    Else
                        ' When flag_icbper is "N" and the row has a codigo_amarre, every row
                        ' sharing that codigo_amarre is deleted, the focused row among them.
                        If GridView2.GetFocusedRowCellValue("flag_icbper") = "N" And GridView2.GetFocusedRowCellValue("codigo_amarre") <> "" Then
                            For Each Colum_row As DataRow In Tabla.Select("codigo_amarre='" + GridView2.GetFocusedRowCellValue("codigo_amarre") + "'")
                                Colum_row.Delete()
                            Next
                            Tabla.AcceptChanges()
                        Else
                            GridView2.DeleteSelectedRows()
                            Tabla.AcceptChanges()
                        End If
                    End If

                    'Checando la lista de 2do Producto
                    Dim TBCopy As DataTable = TBDscto2doProductoLista.Copy
                    ' Walks backwards over a copy, so each RemoveAt(i) on the live table shifts
                    ' only rows that have already been checked. Indices in the copy therefore keep
                    ' matching the live table. Example: with matches at 1 and 3, index 3 is
                    ' removed first, and index 1 still points at the right row.
                    For i As Integer = TBCopy.Rows.Count - 1 To 0 Step -1
                        If TBCopy.Rows(i).Item("CODIGO_PRODUCTO") = codigoPadreEliminado Then
                            TBDscto2doProductoLista.Rows.RemoveAt(i)
                        End If
                    Next
                    ' When the last second-product entry is gone, the button is hidden and the
                    ' table is cleared.
                    If (TBDscto2doProductoLista.Rows.Count = 0) Then
                        btn2doProducto.Visible = False
                        TBDscto2doProductoLista.Clear()
                    End If
                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Producto: " & productoEliminado, "ok", My.Resources.ok)
                End If
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)

        End If

        ' Everything from here runs even when nothing was deleted. The table is sorted by
        ' precio_unitario descending and stored back in TablaAgrupada. PromocionesMxN is called
        ' before the grid is rebound to the sorted table.
        Tabla.AcceptChanges()
        Tabla = SortedDataTable(Tabla, "precio_unitario DESC")
        TablaAgrupada = Tabla
        PromocionesMxN()

        GridControl1.DataSource = Tabla

        ' vale_prom_aplicado is reset. Actualizar is then called once per remaining row with that
        ' row's codigo_producto.
        vale_prom_aplicado = False

        For Each Fila As DataRow In Tabla.Rows
            Actualizar(Fila.Item("codigo_producto"))
        Next

        Validar_Panel_Producto(False, 0)
        codigo_producto = ""
        ' codigo_amarre is the form-level member, not a local, and is cleared together with the
        ' local product code.
        codigo_amarre = ""
        LiberarMemoria.Liberar()
    End Sub


    ''' <summary>
    ''' Prints the documents for sale ID. With usuario_id "Q", each print is asked first, and
    ''' answering No passes False so the output goes to the file named by ruta_impresion_pos. Any
    ''' other usuario_id prints everything with True and asks nothing. After the main document come
    ''' a gift ticket, a credit-note ticket and a gift-card ticket, each only when the sale calls
    ''' for it.
    ''' </summary>
    Public Sub Ticket(ByVal ID As String)

        If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then

            ' Document "001" prints only when flag_no_ticket_ft_pos is not "S". In that case no
            ' main document is printed at all, but the extra tickets below are still checked.
            If BE.Codigo_Documento = "001" Then
                If System.Configuration.ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") <> "S" Then
                    Dim confirmar_impresion As New Mensaje_Confirmacion
                    confirmar_impresion.Titulo = "Imprimir"
                    confirmar_impresion.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                    confirmar_impresion.ShowDialog()
                    ' A Tag other than "1" means the dialog closed without an answer, and nothing
                    ' is printed.
                    If confirmar_impresion.Tag = "1" Then
                        If confirmar_impresion.Respuesta = True Then
                            Imprimir_Ticket(ID, True)
                        Else
                            Imprimir_Ticket(ID, False)
                        End If
                    End If
                End If
            Else
                ' With credencial set to "BELBETO", documents other than "001" go to the fiscal
                ' printer without a prompt.
                If System.Configuration.ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    Imprimir_Fiscal(ID)
                Else
                    Dim confirmar_impresion As New Mensaje_Confirmacion
                    confirmar_impresion.Titulo = "Imprimir"
                    confirmar_impresion.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                    confirmar_impresion.ShowDialog()
                    If confirmar_impresion.Tag = "1" Then
                        If confirmar_impresion.Respuesta = True Then
                            Imprimir_Ticket(ID, True)
                        Else
                            Imprimir_Ticket(ID, False)
                        End If
                    End If
                End If
            End If

            ' Sums cantidad_regalo over all sale rows. Any positive total offers a single gift
            ' ticket. Example: rows with 0, 2 and 1 give 3, so one gift ticket is offered.
            Dim cant_regalo_total As Integer
            For Each Fila As DataRow In Tabla.Rows
                cant_regalo_total = cant_regalo_total + Fila("cantidad_regalo")
            Next
            If cant_regalo_total > 0 Then
                Dim confirmar_impresion As New Mensaje_Confirmacion
                confirmar_impresion.Titulo = "Imprimir"
                confirmar_impresion.Mensaje = "Desea imprimir el Ticket de Regalo. Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                confirmar_impresion.ShowDialog()
                If confirmar_impresion.Tag = "1" Then
                    If confirmar_impresion.Respuesta = True Then
                        Imprimir_Ticket_Regalo(ID, True)
                    Else
                        Imprimir_Ticket_Regalo(ID, False)
                    End If
                End If
            End If

            ' Counts payments with codigo_forma_pagoventa "004" and a positive nc_diferencia. The
            ' count only decides whether the credit-note ticket prints, so two such payments still
            ' print it once.
            Dim facturas_nc_aplicar As Integer = 0

            For Each Fila_FPV As DataRow In Tabla_FPV.Rows
                If Fila_FPV("codigo_forma_pagoventa") = "004" And Fila_FPV("nc_diferencia") > 0.0 Then
                    facturas_nc_aplicar = facturas_nc_aplicar + 1
                End If
            Next
            If facturas_nc_aplicar > 0 Then
                Dim confirmar_impresion As New Mensaje_Confirmacion
                confirmar_impresion.Titulo = "Imprimir"
                confirmar_impresion.Mensaje = "Desea imprimir la Nota de Credito a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                confirmar_impresion.ShowDialog()
                If confirmar_impresion.Tag = "1" Then
                    If confirmar_impresion.Respuesta = True Then
                        Imprimir_Ticket_Nota_Credito_Aplicar(True)
                    Else
                        Imprimir_Ticket_Nota_Credito_Aplicar(False)
                    End If
                End If
            End If

            Dim facturas_gc_aplicar As Integer = 0
            For Each Fila_FPV As DataRow In Tabla_FPV.Rows
                ' The gift-card payment code comes from the codigo_gift_card_pos setting. A row
                ' counts only when its gift_diferencia is also positive.
                If Fila_FPV("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") And Fila_FPV("gift_diferencia") > 0.0 Then
                    facturas_gc_aplicar = facturas_gc_aplicar + 1
                End If
            Next
            If facturas_gc_aplicar > 0 Then
                Dim confirmar_impresion As New Mensaje_Confirmacion
                confirmar_impresion.Titulo = "Imprimir"
                confirmar_impresion.Mensaje = "Desea imprimir el Gift Card a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos")
                confirmar_impresion.ShowDialog()
                If confirmar_impresion.Tag = "1" Then
                    If confirmar_impresion.Respuesta = True Then
                        Imprimir_Ticket_Gift_Card_Aplicar(True)
                    Else
                        Imprimir_Ticket_Gift_Card_Aplicar(False)
                    End If
                End If
            End If
        Else
            ' Same order and conditions as the prompted branch, but every print passes True and
            ' nothing is asked.
            If BE.Codigo_Documento = "001" Then
                If System.Configuration.ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") <> "S" Then
                    Imprimir_Ticket(ID, True)
                End If
            Else
                If System.Configuration.ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    Imprimir_Fiscal(ID)
                Else
                    Imprimir_Ticket(ID, True)
                End If
            End If

            Dim cant_regalo_total As Integer
            For Each Fila As DataRow In Tabla.Rows
                cant_regalo_total = cant_regalo_total + Fila("cantidad_regalo")
            Next
            ' Any positive cantidad_regalo total prints one gift ticket without asking.
            If cant_regalo_total > 0 Then Imprimir_Ticket_Regalo(ID, True)

            Dim facturas_nc_aplicar As Integer = 0

            For Each Fila_FPV As DataRow In Tabla_FPV.Rows
                If Fila_FPV("codigo_forma_pagoventa") = "004" And Fila_FPV("nc_diferencia") > 0.0 Then
                    facturas_nc_aplicar = facturas_nc_aplicar + 1
                End If
            Next
            ' Prints the credit-note ticket once if any "004" payment has a positive
            ' nc_diferencia.
            If facturas_nc_aplicar > 0 Then Imprimir_Ticket_Nota_Credito_Aplicar(True)

            Dim facturas_gc_aplicar As Integer = 0
            For Each Fila_FPV As DataRow In Tabla_FPV.Rows
                If Fila_FPV("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") And Fila_FPV("gift_diferencia") > 0.0 Then
                    facturas_gc_aplicar = facturas_gc_aplicar + 1
                End If
            Next
            ' Prints the gift-card ticket once if any matching payment has a positive
            ' gift_diferencia.
            If facturas_gc_aplicar > 0 Then Imprimir_Ticket_Gift_Card_Aplicar(True)
        End If

    End Sub

End Class
