' Loads two document tables from a shared filter, lets the user tick rows, and closes with Tag "1"
' once at least one ticked row is found. Actualizar_Inicio fills TB_P and/or TB_C and stores any
' failure in Msje_Error instead of showing it. Actualizar_Fin then re-enables the bar buttons and
' binds both tables only when Msje_Error is empty. Grabar keeps the ticked rows in _Filas_P and
' _Filas_C. Export, audit and mark-all act on the selected tab: XtraTabPage1 uses BandedGridView1,
' XtraTabPage2 uses BandedGridView2.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Actualizar_Inicio()

        ' Cleared first so an error left from an earlier load does not stop Actualizar_Fin from
        ' binding the new data.
        Msje_Error = ""

        Try

            ' _ACuentaSaldo picks what loads: 0 loads both tables, 1 to 3 only TB_P, 4 to 6 only
            ' TB_C, and the values for one table differ only in which boolean argument is True.
            ' Any other value loads nothing. A table that is not reloaded keeps its previous rows.
            If _ACuentaSaldo = 0 Then
                ' Rows whose flag_retencion, flag_bloqueo, flag_por_aprobar or flag_bloqueo_pago
                ' is 'S' are excluded, with NULL counted as 'N'. A non-empty rgMoneda adds a
                ' quoted codigo_moneda condition, and an empty one adds nothing.
                TB_P = Provision_BL.Listar_Todos_Cabecera(0, 0, _Filtro_P & " " & Filtro_Auxiliar_P & " " & Saldo_P & " AND ISNULL(b.flag_retencion,'N')<>'S' AND ISNULL(c.flag_bloqueo,'N')<>'S' AND ISNULL(a.flag_por_aprobar,'N')<>'S' AND ISNULL(a.flag_bloqueo_pago,'N')<>'S' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " ", False, True, False, True, False, Nothing)
                ' Documents with codigo_documento '006' are left out. Filtro_Auxiliar_C comes
                ' last, after the currency clause, while Filtro_Auxiliar_P comes before Saldo_P.
                TB_C = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, _Filtro_C & " " & Saldo_C & " AND a.codigo_documento<>'006' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " " & Filtro_Auxiliar_C, Nothing, False, True, False, True, False)
            ElseIf _ACuentaSaldo = 1 Then
                TB_P = Provision_BL.Listar_Todos_Cabecera(0, 0, _Filtro_P & " " & Filtro_Auxiliar_P & " " & Saldo_P & " AND ISNULL(b.flag_retencion,'N')<>'S' AND ISNULL(c.flag_bloqueo,'N')<>'S' AND ISNULL(a.flag_por_aprobar,'N')<>'S' AND ISNULL(a.flag_bloqueo_pago,'N')<>'S' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " ", False, True, False, True, False, Nothing)
            ElseIf _ACuentaSaldo = 2 Then
                TB_P = Provision_BL.Listar_Todos_Cabecera(0, 0, _Filtro_P & " " & Filtro_Auxiliar_P & " " & Saldo_P & " AND ISNULL(b.flag_retencion,'N')<>'S' AND ISNULL(c.flag_bloqueo,'N')<>'S' AND ISNULL(a.flag_por_aprobar,'N')<>'S' AND ISNULL(a.flag_bloqueo_pago,'N')<>'S' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " ", True, False, False, True, False, Nothing)
            ElseIf _ACuentaSaldo = 3 Then
                TB_P = Provision_BL.Listar_Todos_Cabecera(0, 0, _Filtro_P & " " & Filtro_Auxiliar_P & " " & Saldo_P & " AND ISNULL(b.flag_retencion,'N')<>'S' AND ISNULL(c.flag_bloqueo,'N')<>'S' AND ISNULL(a.flag_por_aprobar,'N')<>'S' AND ISNULL(a.flag_bloqueo_pago,'N')<>'S' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " ", False, False, True, True, False, Nothing)
            ElseIf _ACuentaSaldo = 4 Then
                TB_C = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, _Filtro_C & " " & Saldo_C & " AND a.codigo_documento<>'006' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " " & Filtro_Auxiliar_C, Nothing, False, True, False, True, False)
            ElseIf _ACuentaSaldo = 5 Then
                TB_C = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, _Filtro_C & " " & Saldo_C & " AND a.codigo_documento<>'006' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " " & Filtro_Auxiliar_C, Nothing, True, False, False, True, False)
            ElseIf _ACuentaSaldo = 6 Then
                TB_C = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, _Filtro_C & " " & Saldo_C & " AND a.codigo_documento<>'006' " & IIf(rgMoneda.EditValue <> "", "AND a.codigo_moneda='" & rgMoneda.EditValue & "'", "") & " " & Filtro_Auxiliar_C, Nothing, False, False, True, True, False)
            End If

        Catch ex As Exception
            ' Only the message is kept, so Actualizar_Fin can show it and skip binding.
            Msje_Error = ex.Message
        End Try

    End Sub

    Public Sub Actualizar_Fin()

        ' The buttons are re-enabled before the error check, so they work again even after a
        ' failed load.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnGrabar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnMarcarTodo.Enabled = True
        btnDesMarcarTodo.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        ' The grids are bound crosswise: TB_P goes to GridControl2 and TB_C to GridControl1.
        GridControl2.DataSource = TB_P
        BandedGridView1.BestFitColumns()

        GridControl1.DataSource = TB_C
        BandedGridView2.BestFitColumns()

    End Sub

    Public Sub Grabar()

        Try

            ' Commits a pending cell edit, such as a checkbox just ticked, into the DataTable, so
            ' the Select calls below see it.
            BandedGridView1.UpdateCurrentRow()
            BandedGridView2.UpdateCurrentRow()

            ' When both views show no rows, there is nothing to pick and the form stays open.
            If BandedGridView1.RowCount = 0 And BandedGridView2.RowCount = 0 Then
                AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Only the tables of visible tabs are read. A hidden tab's _Filas array keeps whatever
            ' it held before.
            If XtraTabPage1.PageVisible And XtraTabPage2.PageVisible Then

                ' The filter text becomes ok='True', which matches the ticked rows.
                _Filas_P = TB_P.Select("ok='" & True & "'")
                _Filas_C = TB_C.Select("ok='" & True & "'")

                ' With both tabs visible, one ticked row on either tab is enough to accept.
                If _Filas_P.Length = 0 And _Filas_C.Length = 0 Then
                    AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                    Exit Sub
                End If

                ' Tag "1" marks the selection as accepted. The selected rows stay in the _Filas
                ' fields after the form closes.
                Me.Tag = "1"
                Me.Close()

            Else

                If XtraTabPage1.PageVisible Then

                    _Filas_P = TB_P.Select("ok='" & True & "'")

                    If _Filas_P.Length = 0 Then
                        AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                        Exit Sub
                    End If

                    Me.Tag = "1"
                    Me.Close()

                ElseIf XtraTabPage2.PageVisible Then

                    _Filas_C = TB_C.Select("ok='" & True & "'")

                    If _Filas_C.Length = 0 Then
                        AlertControl1.Show(Me, "Error", "No ha elegido ningun documento", "error", My.Resources.problema)
                        Exit Sub
                    End If

                    Me.Tag = "1"
                    Me.Close()

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Exportar()
        Dim xRuta1, xRuta2 As String

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            ' A random file name plus a suffix gives a fresh .xls path in the temp folder.
            ' Process.Start then opens it with the program registered for .xls.
            xRuta1 = System.IO.Path.Combine(System.IO.Path.GetTempPath, System.IO.Path.GetRandomFileName & "_Documentos_X_Pagar.xls")
            BandedGridView1.ExportToXls(xRuta1)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(xRuta1)

        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

            xRuta2 = System.IO.Path.Combine(System.IO.Path.GetTempPath, System.IO.Path.GetRandomFileName & "_Documentos_X_Cobrar.xls")
            BandedGridView2.ExportToXls(xRuta2)

            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(xRuta2)

        End If

    End Sub

    Public Sub Auditoria()
        Dim _frm As Ver_Auditoria
        Dim _frm2 As Ver_Auditoria

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' A row counts as selected when its idprovision is positive, but the audit form
            ' receives idauditoria. No reload follows the dialog.
            If BandedGridView1.GetFocusedRowCellValue("idprovision") > 0 Then

                _frm = New Ver_Auditoria
                _frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
                _frm.ShowDialog()

            Else

                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            ' Same check as the first tab, using idtransaccion and then idauditoria.
            If BandedGridView2.GetFocusedRowCellValue("idtransaccion") > 0 Then

                _frm2 = New Ver_Auditoria
                _frm2.Id_Registro = BandedGridView2.GetFocusedRowCellValue("idauditoria")
                _frm2.ShowDialog()

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Marcar_Todo()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' Each row handle from 0 to RowCount - 1 is focused in turn, set and committed, so
            ' only rows the view currently shows are changed. Rows hidden by a filter keep their
            ' tick. RefreshData redraws once at the end.
            For i As Integer = 0 To BandedGridView1.RowCount - 1
                BandedGridView1.FocusedRowHandle = i
                BandedGridView1.SetFocusedRowCellValue("ok", True)
                BandedGridView1.UpdateCurrentRow()
            Next
            BandedGridView1.RefreshData()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            For i As Integer = 0 To BandedGridView2.RowCount - 1
                BandedGridView2.FocusedRowHandle = i
                BandedGridView2.SetFocusedRowCellValue("ok", True)
                BandedGridView2.UpdateCurrentRow()
            Next
            BandedGridView2.RefreshData()
        End If
    End Sub

    Public Sub DesMarcar_Todo()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' Same pass as Marcar_Todo, writing False instead of True.
            For i As Integer = 0 To BandedGridView1.RowCount - 1
                BandedGridView1.FocusedRowHandle = i
                BandedGridView1.SetFocusedRowCellValue("ok", False)
                BandedGridView1.UpdateCurrentRow()
            Next
            BandedGridView1.RefreshData()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            For i As Integer = 0 To BandedGridView2.RowCount - 1
                BandedGridView2.FocusedRowHandle = i
                BandedGridView2.SetFocusedRowCellValue("ok", False)
                BandedGridView2.UpdateCurrentRow()
            Next
            BandedGridView2.RefreshData()
        End If
    End Sub

End Class
