' Routes menu and toolbar clicks on the part edit form to deletion, receipt and printing, and
' keeps invoice fields and date-dependent checks in step. Deletion and export both work on
' GridView1 and its backing table TB. Deleting removes every TB row that shares the focused
' product code, then commits and refits the grid. Changing the emission date on an unsaved record
' reloads an exchange rate, and outside initialization repeats the period and warehouse-lock
' checks.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraReports.UI
Imports Reportes.Win
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub menuEliminar1_Click(sender As Object, e As EventArgs) Handles menuEliminar1.Click
        Eliminar()
    End Sub

    Private Sub btnRepcepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRepcepcionar.ItemClick
        Recepcionar()
    End Sub

    Private Sub txtNumeroDocumento_Validated(sender As Object, e As EventArgs)
        ' Pads the invoice number to six digits, so 42 becomes "000042"; text that CInt cannot
        ' convert raises an exception.
        txtNumeroDocumentoFactura.Text = Format(CInt(txtNumeroDocumentoFactura.EditValue), "000000")
    End Sub

    Private Sub txtSerieDocumento_Validated(sender As Object, e As EventArgs)
        ' An empty series is left untouched; otherwise 7 becomes "007".
        If txtSerieDocumentoFactura.EditValue <> "" Then
            txtSerieDocumentoFactura.Text = Format(CInt(txtSerieDocumentoFactura.EditValue), "000")
        End If
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir("N")
    End Sub

    Private Sub deFechaEmision_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaEmision.EditValueChanged
        ' Runs only for an unsaved record (_IdRegistro = 0) and only when the date actually
        ' changed.
        If _IdRegistro = 0 And deFechaEmision.EditValue <> deFechaEmision.OldEditValue Then
            Tipo_Cambio("02", CDate(deFechaEmision.EditValue))
        End If

        If Not IsInitializing Then
            validaPeriodo()
            validaBloqueoAlmacen()
        End If
    End Sub

    Public Sub Eliminar()
        Dim obj As Mensaje_Confirmacion
        Dim Fila As DataRow
        Dim Filas As DataRow()
        Dim _nombre As String

        ' An empty product code means no usable row is focused, so the error alert is shown
        ' instead.
        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            ' Items from a purchase order or on a consignment part are protected and return before
            ' any confirmation.
            If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
                AlertControl1.Show(Me, "Denegado", "No puede Eliminar un item que ingreso con Orden de Compra.", "", My.Resources.problema)
                Exit Sub
            End If

            If BE.Flag_consignacion = "S" Then
                AlertControl1.Show(Me, "Denegado", "No puede Eliminar un item relacionada a una consignación.", "", My.Resources.problema)
                Exit Sub
            End If

            obj = New Mensaje_Confirmacion
            obj.Titulo = "Eliminar"
            obj.Mensaje = "¿Esta seguro de eliminar el Producto: " & GridView1.GetFocusedRowCellValue("producto") & "?"
            obj.ShowDialog()

            ' Deletion needs both a Tag of "1" and an affirmative Respuesta from the dialog.
            If obj.Tag = "1" Then
                If obj.Respuesta = True Then
                    _nombre = GridView1.GetFocusedRowCellValue("producto")

                    ' Apostrophes are doubled so a code containing one still forms a valid filter,
                    ' and all rows with that code are deleted together.
                    Filas = TB.Select("codigo_producto='" & Replace(GridView1.GetFocusedRowCellValue("codigo_producto") & "", "'", "''") & "'")
                    For Each Fila In Filas
                        Fila.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminando", "Se elimino el Producto: " & _nombre, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' Commits deletions so they leave TB instead of remaining as Deleted rows; this also runs
        ' after a cancel or the error alert.
        TB.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub

    Public Sub Exportar()
        Dim Ruta As String
        Ruta = ""
        ' Appends a document-specific name to a new temp file path; any code other than 007, 008
        ' or 005 leaves Ruta empty.
        If _Codigo_Documento = "007" Then
            Ruta = My.Computer.FileSystem.GetTempFileName & "Parte de Entrada.xls"
        Else
            If _Codigo_Documento = "008" Then
                Ruta = My.Computer.FileSystem.GetTempFileName & "Parte de Salida.xls"
            Else
                If _Codigo_Documento = "005" Then
                    Ruta = My.Computer.FileSystem.GetTempFileName & "Guia de Remision.xls"
                End If
            End If
        End If
        GridView1.ExportToXls(Ruta)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever application is associated with .xls.
        Diagnostics.Process.Start(Ruta)
    End Sub

End Class
