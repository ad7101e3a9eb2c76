' Handles the movement form's toolbar, menu and field events, and implements row deletion and grid
' export to Excel. Clicks go to Eliminar, Recepcionar and Imprimir. A change of emission date
' fetches an exchange rate for new records and rechecks the period and warehouse locks once the
' form has finished initializing. Eliminar removes the focused product's rows from TB after
' confirmation. Exportar writes GridView1 to a temporary .xls file named by _Codigo_Documento and
' then opens it.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub menuEliminar1_Click(sender As Object, e As EventArgs) Handles menuEliminar1.Click
        Eliminar()
    End Sub

    Private Sub btnRepcepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRepcepcionar.ItemClick
        Recepcionar()
    End Sub

    Private Sub txtNumeroDocumento_Validated(sender As Object, e As EventArgs)
        ' Pads the numeric value to six digits, so 42 becomes "000042".
        txtNumeroDocumentoFactura.Text = Format(CInt(txtNumeroDocumentoFactura.EditValue), "000000")
    End Sub

    Private Sub txtSerieDocumento_Validated(sender As Object, e As EventArgs)
        ' Only non-empty series are reformatted, padded to three digits, so 7 becomes "007".
        If txtSerieDocumentoFactura.EditValue <> "" Then
            txtSerieDocumentoFactura.Text = Format(CInt(txtSerieDocumentoFactura.EditValue), "000")
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir("N")
    End Sub


    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' The rate is fetched only for a new record (_IdRegistro = 0) and only when the date
        ' really differs from the previous value.
        If _IdRegistro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            Tipo_Cambio("02", CDate(deFechaEmision.EditValue))
        End If

        ' These checks are skipped while the form is still initializing, so they run only on later
        ' date changes.
        If Not Me.IsInitializing Then
            validaPeriodo()
            validaBloqueoAlmacen()
        End If

    End Sub

#Region "funciones y procedimientos making"

    Public Sub Eliminar()
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            ' Items that came in with a purchase order (idorden > 0) cannot be removed here.
            If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede Eliminar un item que ingreso con Orden de Compra.", "", My.Resources.problema)
                Exit Sub
            End If

            ' A consignment flag on the document blocks deletion of any of its items.
            If BE.Flag_consignacion = "S" Then
                AlertControl1.Show(Me, "Denegado", "No puede Eliminar un item relacionada a una consignación.", "", My.Resources.problema)
                Exit Sub
            End If


            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Eliminar"
            frm.Mensaje = "¿Esta seguro de eliminar el Producto: " & GridView1.GetFocusedRowCellValue("producto") & "?"
            frm.ShowDialog()

            ' Deletion needs both a Tag of "1" and an affirmative Respuesta from the dialog.
            If frm.Tag = "1" Then
                If frm.Respuesta = True Then
                    Dim nom_producto As String = GridView1.GetFocusedRowCellValue("producto")
                    Dim dr As DataRow
                    ' Every TB row with the focused product code is deleted, so repeated lines of
                    ' the same product go together.
                    For Each dr In TB.Select("codigo_producto='" & GridView1.GetFocusedRowCellValue("codigo_producto") & "'")
                        dr.Delete()
                    Next

                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Producto: " & nom_producto, "ok", My.Resources.ok)
                End If
            End If
            frm.Dispose()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Commits the deletions so the deleted rows leave TB. This runs after a cancel or an empty
        ' selection too, but not after the early denials.
        TB.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub

    Public Sub Exportar()
        Dim strName As String = ""

        If _Codigo_Documento = "007" Then
            ' The suffix is appended to a random name in the temporary folder, so the export writes
            ' to a new path there.
            strName = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "Parte de Entrada.xls"
        ElseIf _Codigo_Documento = "008" Then
            strName = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "Parte de Salida.xls"
        ElseIf _Codigo_Documento = "005" Then
            strName = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "Guia de Remision.xls"
        End If

        GridView1.ExportToXls(strName)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the shell associates with .xls.
        Process.Start(strName)

    End Sub

#End Region

End Class
