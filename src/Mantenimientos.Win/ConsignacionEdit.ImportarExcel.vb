' Imports spreadsheet rows into the consignment detail grid once the header passes validation. The
' handler opens an import dialog and merges rows that share a product code by summing their
' quantities. For each merged row it then reads stock in the selected warehouse, may reject rows
' above stock, and prices the row from the customer's price list. Accepted rows are appended to
' the form-level TB table bound to gcPrincipal. busCliente.Tabla must hold a row and BECanal must
' be set before this runs.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports System.Math
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Imports Reportes.Win
Imports Utilitarios.VariablesGlobales
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors


Partial Public Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Try
            If Validar_Cabecera() = False Then Return
            Dim frm As New Importar_Excel
            frm.flag_suma_cantidades = "S"
            frm.ShowDialog()
            ' A Tag of 1 means the dialog finished an import; any other value leaves the grid
            ' untouched.
            If frm.Tag = 1 Then
                Dim ListaPrecioDetalle As New DataTable
                ' If either the list or the price id is null, the import stops here before any row
                ' is added.
                If IsDBNull(busCliente.Tabla.Rows(0).Item("idlista")) Or IsDBNull(busCliente.Tabla.Rows(0).Item("idprecio")) Then
                    AlertControl1.Show(Me, "Denegado", "El Cliente no tiene una lista de precios definida, por favor verifique.", "", My.Resources.problema)
                    Exit Sub
                Else
                    ListaPrecioDetalle = ListaPrecio_BL.traerListaPreciosDetalleItem(CInt(busCliente.Tabla.Rows(0).Item("idlista")), CInt(busCliente.Tabla.Rows(0).Item("idprecio")), "")
                End If
                Dim TBNew As New DataTable
                Dim TBImport As New DataTable
                Dim rTBC As DataRow = Nothing
                Dim Contar As Integer
                Dim cant_total As Decimal

                TBImport = frm.Tabla.Clone
                TBImport = frm.Tabla.Copy
                ' TBNew starts with the imported columns but no rows, and receives one merged row
                ' per product code.
                TBNew = TBImport.Clone

                For Each TBCRow As DataRow In TBImport.Rows
                    ' A null code is filtered as an empty string. Example: rows A(2), B(1), A(3)
                    ' give A with 5 and B with 1. The second A row is skipped because Contar is 1.
                    Contar = (From c In TBNew.Select("codigo_producto='" & IIf(IsDBNull(TBCRow.Item("codigo_producto")), "", TBCRow.Item("codigo_producto")) & "'") Select c).Count
                    If Contar = 0 Then
                        Dim suma As Object = TBImport.Compute("sum(cantidad)", "codigo_producto='" & IIf(IsDBNull(TBCRow.Item("codigo_producto")), "", TBCRow.Item("codigo_producto")) & "'")
                        ' If the filter matches nothing, the sum is DBNull and the row keeps its
                        ' own quantity.
                        cant_total = If(IsDBNull(suma), CDec(TBCRow("cantidad")), CDec(suma))
                        TBCRow("cantidad") = cant_total
                        TBNew.ImportRow(TBCRow)
                    End If
                Next

                TBImport = TBNew.Copy

                For Each TBCRow As DataRow In TBImport.Rows

                    ' Val yields 0 for an empty warehouse, so stock is then neither read nor
                    ' checked.
                    If Val(busAlmacen.EditValue) > 0 Then
                        TBCRow("stock_fecha") = Kardex_BL.buscarStock(TBCRow("codigo_producto"), busAlmacen.EditValue)

                        ' Document code "007" skips the stock limit. A rejected row raises an
                        ' alert and is left out, while the loop goes on with the next row.
                        If Codigo_documento <> "007" Then
                            If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                                If TBCRow("cantidad") > TBCRow("stock_fecha") Then
                                    AlertControl1.Show(Me, "Denegado", "La cantidad del código " & TBCRow("codigo_producto") & " supera la cantidad disponible.", "", My.Resources.problema)
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    ' The price is looked up by codigo_padre when it holds a value, otherwise by
                    ' the row's own code.
                    Dim codigo_producto As String = ""
                    If Not IsDBNull(TBCRow("codigo_padre")) Then
                        If TBCRow("codigo_padre") <> Nothing Then
                            codigo_producto = TBCRow("codigo_padre")
                        Else
                            codigo_producto = TBCRow("codigo_producto")
                        End If
                    Else
                        codigo_producto = TBCRow("codigo_producto")
                    End If
                    ' A product with no match in the price list keeps price 0 and the channel
                    ' discount. If several rows match, the last one sets the price.
                    TBCRow("precio_unitario") = 0
                    TBCRow("porc_descuento") = BECanal.Porc_descuento
                    Dim row() As DataRow = ListaPrecioDetalle.Select("codigo_producto='" & codigo_producto & "'")

                    For x As Integer = 0 To row.Length - 1
                        rTBC = row(x)
                        TBCRow("precio_unitario") = rTBC("precio")
                        If BECanal.Porc_descuento > 0 Then
                            TBCRow("porc_descuento") = BECanal.Porc_descuento
                        Else
                            TBCRow("porc_descuento") = TBCRow("porc_descuento")
                        End If
                    Next
                    ' Rows are appended, so detail lines already in TB remain.
                    TB.ImportRow(TBCRow)
                Next
                Actualizar_Labels()
                TB.AcceptChanges()
                gcPrincipal.DataSource = TB
                gvPrincipal.BestFitColumns()

            End If

        Catch ex As Exception
            ' Rows already appended to TB before the exception stay in the table.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
