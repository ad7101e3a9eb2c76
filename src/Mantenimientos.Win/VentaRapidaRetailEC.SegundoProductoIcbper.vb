' Part of the quick-sale form: opens a discount-detail dialog on the second-product discount
' table, turns an object array into a one-row table, and provides two match tests for promotions
' and promotion products. It also toggles grid cell editors to read-only per row.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports Newtonsoft.Json
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btn2doProducto_Click(sender As Object, e As EventArgs) Handles btn2doProducto.Click
        Dim oDetalleDescuento As New DetalleDescuento
        oDetalleDescuento.Tabla = TBDscto2doProductoLista
        ' The dialog is shown modally, so Dispose runs only after it closes.
        oDetalleDescuento.ShowDialog()
        oDetalleDescuento.Dispose()
    End Sub

    ''' <summary>
    ''' Each element gets its own Object column; empty names are auto-named Column1, Column2 and so
    ''' on. For {5, "a"}, that gives two columns and one row (5, "a"), already accepted as
    ''' unchanged.
    ''' </summary>
    Public Shared Function GetDataTableFromArrayq(array As Object()) As DataTable
        Dim dt As DataTable = New DataTable()
        For i As Integer = 0 To array.Length - 1
            dt.Columns.Add(String.Empty, GetType(Object))
        Next
        dt.LoadDataRow(array, True)
        Return dt
    End Function

    Private Function Find(bk As MotorPromociones_BE) As Boolean
        ' True only when TIPO_PROMOCION equals none of the six listed types. `And` evaluates every
        ' comparison.
        If bk.TIPO_PROMOCION <> "Descuento Sobre Descuento" And bk.TIPO_PROMOCION <> "Descuento Global" And bk.TIPO_PROMOCION <> "Compre M pague N" And bk.TIPO_PROMOCION <> "Descuento Combos" And bk.TIPO_PROMOCION <> "Descuento Manual" And bk.TIPO_PROMOCION <> "Descuento 2do Producto" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function FindProducto(bk As MotorPromocionesProductos_BE, ByVal CodigoProducto As String) As Boolean
        ' A product matches only if its code is equal and it is flagged as whitelisted.
        If bk.CODIGO_PRODUCTO = CodigoProducto AndAlso bk.EsListaBlanca = True Then
            Return True
        Else
            Return False
        End If
    End Function


    Private Sub GridView2_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView2.CustomRowCellEdit
        ' Read-only is decided by the flag_icbper of the cell's own row, so only a value of "S"
        ' there locks the cell; any other value unlocks it.
        If GridView2.GetRowCellValue(e.RowHandle, "flag_icbper") = "S" Then
            e.RepositoryItem.ReadOnly = True
        Else
            e.RepositoryItem.ReadOnly = False
        End If
    End Sub
End Class
