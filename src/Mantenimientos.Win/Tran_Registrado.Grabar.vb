' Finishes a background data load, confirms the user's choice of documents, exports the visible
' grid and opens audit details for the form. TB_P and TB_C hold payable and receivable documents:
' TB_P feeds the first tab and BandedGridView1, and TB_C feeds the second tab and BandedGridView2.
' Actualizar_Fin binds them once loading ends. Grabar stores the ticked rows in _Filas_P and
' _Filas_C and closes the form with Tag set to "1".
Imports DevExpress.XtraBars

Partial Public Class Tran_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Undoes the busy state by hiding the bar item and re-enabling the buttons. Grids are bound
    ''' only when Msje_Error is empty, so a failed load leaves the previous grid contents in place
    ''' and reports the stored message instead.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True

        If Msje_Error = "" Then
            ' TB_P goes to GridControl2 while BandedGridView1 is fitted, the same view that Grabar
            ' and Exportar read for the payable documents.
            Me.GridControl2.DataSource = TB_P
            BandedGridView1.BestFitColumns()
            Me.GridControl1.DataSource = TB_C
            BandedGridView2.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        End If
    End Sub

    Sub Grabar()
        Try
            ' Commits any pending edit in the focused row first, so a checkbox the user just
            ' ticked is already in TB_P or TB_C before the Select filters run.
            BandedGridView1.UpdateCurrentRow()
            BandedGridView2.UpdateCurrentRow()
            If BandedGridView1.RowCount = 0 And BandedGridView2.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
            Else
                If XtraTabPage1.PageVisible = True And XtraTabPage2.PageVisible = True Then
                    ' The Boolean concatenates to the text "True", giving the filter ok='True',
                    ' which picks the rows whose ok column is ticked.
                    _Filas_P = TB_P.Select("ok='" & True & "'")
                    _Filas_C = TB_C.Select("ok='" & True & "'")
                    ' With both tabs visible, one ticked row on either tab is enough to accept.
                    ' For example, 0 payable and 2 receivable still closes the form.
                    If _Filas_P.Length = 0 And _Filas_C.Length = 0 Then
                        AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                        Return
                    End If
                    ' Tag "1" is set only on this path, so any other way of closing leaves the
                    ' form untagged.
                    Me.Tag = "1"
                    Me.Close()

                ElseIf XtraTabPage1.PageVisible Then
                    _Filas_P = TB_P.Select("ok='" & True & "'")
                    If _Filas_P.Length = 0 Then
                        AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                        Return
                    End If
                    Me.Tag = "1"
                    Me.Close()

                ElseIf XtraTabPage2.PageVisible Then
                    _Filas_C = TB_C.Select("ok='" & True & "'")
                    If _Filas_C.Length = 0 Then
                        AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                        Return
                    End If

                    Me.Tag = "1"
                    Me.Close()

                End If
            End If

        Catch Ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Exportar()
        If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            ' GetTempFileName returns the path of a new temporary file. Appending the suffix gives
            ' a different path that ends in .xls, and Process.Start then opens that file with
            ' whatever program is associated with .xls.
            Dim tmp_name As String = My.Computer.FileSystem.GetTempFileName & "_Documentos_X_Pagar.xls"
            BandedGridView1.ExportToXls(tmp_name)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(tmp_name)

        ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

            Dim tmp_name2 As String = My.Computer.FileSystem.GetTempFileName & "_Documentos_X_Cobrar.xls"
            BandedGridView2.ExportToXls(tmp_name2)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(tmp_name2)
        End If
    End Sub

    Sub Auditoria()

        If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' The row is checked by idprovision or idtransaccion, but the dialog receives
            ' idauditoria. Actualizar is called once the dialog closes.
            If BandedGridView1.GetFocusedRowCellValue("idprovision") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
                frm.ShowDialog()
                frm.Dispose()
                Me.Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If BandedGridView2.GetFocusedRowCellValue("idtransaccion") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = BandedGridView2.GetFocusedRowCellValue("idauditoria")
                frm.ShowDialog()
                frm.Dispose()
                Me.Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

End Class
