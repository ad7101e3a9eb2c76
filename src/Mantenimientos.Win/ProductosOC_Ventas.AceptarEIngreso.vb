' Handles the receiving grid of a purchase-order detail form. Ticking a row's ok cell fills or
' clears its quantity to receive, and two toolbar buttons check the ticked rows before acting.
' Accept closes the form with Tag set to 1 and the chosen rows left in Filas. The income button
' calls ingresoAlmacen once every ticked row has a nonzero quantity.
Imports Utilitarios

Imports TelviZo.BusinessEntities


Imports Reportes.Win
Imports SPM.Configuracion

Imports SPM.Logica
Imports Mantenimientos.Win.DialogosFacturar_NA

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Speech.Synthesis
Imports Notificaciones
Imports System.Drawing.Drawing2D
Imports SPM
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.Utils

Imports SPM.Parameter

Partial Public Class ProductosOC_Ventas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView1_CellValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanging
        Dim restar As Decimal = 0.0
        Dim totalRecibido As Decimal = 0.0


        If e.Column.FieldName = "ok" Then
            ' Sums the quantity already received and the quantity now pending. Ticking is refused
            ' when this sum reaches the ordered cantidad: for example, cantidad 10,
            ' cantidad_atendida 10 and recepcionar 0 give 10, so the tick is denied.
            totalRecibido = gvDetalle.GetFocusedRowCellValue("recepcionar") + gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
            If CBool(e.Value) Then
                If totalRecibido >= gvDetalle.GetFocusedRowCellValue("cantidad") Then
                    AlertControl1.Show(Me, "Proceso denegado",
                              "No puede ingresar una cantidad mayor a lo comprado",
                              , My.Resources.problema)
                    gvDetalle.SetFocusedRowCellValue("recepcionar", 0)
                    gvDetalle.SetFocusedRowCellValue("ok", False)
                    gvDetalle.SetFocusedValue(False)
                    gvDetalle.ShowEditor()
                    gvDetalle.UpdateCurrentRow()
                    gvDetalle.RefreshData()

                    Exit Sub
                End If
            End If


            If CBool(e.Value) Then
                gvDetalle.SetFocusedValue(e.Value)
                restar = 0.0
                ' Ticking proposes the whole outstanding balance: cantidad 10 with
                ' cantidad_atendida 4 gives recepcionar 6 and porRecepcionar 0.
                gvDetalle.SetFocusedRowCellValue("recepcionar", gvDetalle.GetFocusedRowCellValue("cantidad") - gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))
                gvDetalle.SetFocusedRowCellValue("porRecepcionar", restar)

            Else
                gvDetalle.SetFocusedValue(e.Value)
                ' Unticking moves that balance back to porRecepcionar (6 in the same example) and
                ' zeroes recepcionar.
                restar = gvDetalle.GetFocusedRowCellValue("cantidad") - gvDetalle.GetFocusedRowCellValue("cantidad_atendida")
                gvDetalle.SetFocusedRowCellValue("recepcionar", 0)
                gvDetalle.SetFocusedRowCellValue("porRecepcionar", restar)
            End If

            gvDetalle.UpdateCurrentRow()
            editor = False
        End If

    End Sub

    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' CBool(1) is True, so the filter keeps only rows whose ok is True and that still carry a
        ' nonzero quantity.
        Filas = TBDet.Select("ok='" & CBool(1) & "' and recepcionar<>0")
        If Filas.Length = 0 Then
            AlertControl1.Show(Me, "Proceso denegado",
                              "Debes elegido al menos un producto",
                              , My.Resources.problema)
        Else
            ' Tag 1 marks the form as accepted for whoever opened it; closing by any other path
            ' leaves Tag untouched.
            Me.Tag = 1
            Me.Close()
        End If
    End Sub

    Private Sub btnGeneraIngreso_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGeneraIngreso.ItemClick
        cboProveedor.Focus()
        If TBDet.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una OC", _
   , My.Resources.problema) : Exit Sub
        End If
        Dim r As DataRow
        Dim filasMarcadas As DataRow()
        filasMarcadas = TBDet.Select("ok='" & CBool(1) & "'")
        Dim i As Integer = 0
        ' Stops at the first ticked row with a zero quantity and names its product code. This
        ' means ingresoAlmacen runs only when every ticked row has a quantity.
        While i < filasMarcadas.Length
            r = filasMarcadas(i)
            If r.Item("recepcionar") = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una cantidad mayor a 0 para el código " & r.Item("codigo_producto") & ".", _
      , My.Resources.problema) : Exit Sub
            End If
            i += 1
        End While
        ingresoAlmacen()
    End Sub

End Class
