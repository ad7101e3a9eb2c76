' Runs the summary of sale receipts ("boletas") from the grid, and reloads the form whenever
' busDocumento raises Actualizado. The document type comes from Codigo_documento when it is set,
' otherwise from busDocumento's code. Only type "002" proceeds. Each row of TB marked ok is sent
' to Documento_Transaccion_BL.ResumenFacturaElectronica under its own series.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Tran_Documento_Venta
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnResumenBoleta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResumenBoleta.ItemClick
        Dim RucEmisor As String = System.Configuration.ConfigurationManager.AppSettings("RucEmisor")
        Dim SerieDocumento As String = String.Empty
        Dim row As DataRow
        ' An empty Codigo_documento means the type is taken from busDocumento.
        If Codigo_documento = "" Then

            If busDocumento.Codigo = "002" Then
                ' The focused row's idtransaccion must be positive, but it only gates the run. The
                ' rows processed are the checked ones in TB, not the focused row.
                If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then

                    ' The filter compares ok with the text CStr(True), so it keeps rows whose ok
                    ' value reads "True".
                    Dim boletas() As DataRow = TB.Select("ok='" & CStr(True) & "'")

                    For i As Integer = 0 To boletas.Length - 1
                        row = boletas(i)
                        ' A documento of "001" becomes the series "B001".
                        SerieDocumento = "B" + row("documento").ToString()
                        Documento_Transaccion_BL.ResumenFacturaElectronica(SerieDocumento)
                    Next

                    ' This confirmation is shown even when no row was checked, because the loop
                    ' may run zero times.
                    AlertControl1.Show(Me, "Confirmación",
                          "Resumen de Boletas procesada",
                           "", My.Resources.accept)
                Else
                    AlertControl1.Show(Me, "Denegado",
                              "No ha seleccionado ningun registro",
                               "Denegado", My.Resources.warning)
                End If
            Else
                AlertControl1.Show(Me, "Denegado",
                                  "Seleccione el Documento Boleta de Venta",
                                   "", My.Resources.warning)

            End If
        Else
            ' Any code other than "002" ends the handler with no message.
            If Codigo_documento = "002" Then
                If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then

                    Dim boletas() As DataRow = TB.Select("ok='" & CStr(True) & "'")


                    For i As Integer = 0 To boletas.Length - 1
                        row = boletas(i)
                        SerieDocumento = "B" + row("documento").ToString()
                        Documento_Transaccion_BL.ResumenFacturaElectronica(SerieDocumento)
                    Next

                    AlertControl1.Show(Me, "Éxito",
                            "Resumen de Boletas procesada",
                             "", My.Resources.accept)
                Else
                    AlertControl1.Show(Me, "Denegado",
                                                  "No ha seleccionado ningun registro",
                                                   "Denegado", My.Resources.warning)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' The Valor argument is ignored, so every update of busDocumento calls Actualizar.
    ''' </summary>
    Private Sub busDocumento_Actualizado(ByVal Valor As String) Handles busDocumento.Actualizado
        Actualizar()
    End Sub
End Class
