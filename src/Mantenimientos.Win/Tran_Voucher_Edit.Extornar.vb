' Builds a reversal of the voucher loaded in the form by swapping each detail row's debit and
' credit side and saving the result as a new voucher. Extornar validates the header, the detail
' rows and the balance, asks for the target period and a confirmation, then passes BE to
' Voucher_BL.Nuevo after Grabar_Voucher runs with the chosen year, month and note.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class Tran_Voucher_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Extornar()
        Try
            ' Only a record that already has an id can be reversed; otherwise the method does
            ' nothing.
            If _Id_Registro > 0 Then
                ' Commits any pending grid edit so TB includes it before the totals and checks.
                GridView2.UpdateCurrentRow()

                If Not Validar_Cabecera() Then Exit Sub

                If TB.Rows.Count = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese los Detalles para realizar el Asiento", "error", My.Resources.problema)
                    Exit Sub
                End If

                Actualizar_Labels()

                Dim TotalSoles As Decimal = 0
                Dim TotalDolares As Decimal = 0

                For Each dr As DataRow In TB.Rows
                    TotalSoles += dr.Item("importe_soles")
                    TotalDolares += dr.Item("importe_dolares")
                Next

                ' Rejects only when both totals are zero or less, so 0 soles and 100 dollars
                ' passes.
                If TotalSoles <= 0 And TotalDolares <= 0 Then
                    AlertControl1.Show(Me, "Error", "El Importe Total del Asiento debe ser mayor a cero", "error", My.Resources.problema)
                    Exit Sub
                End If

                ' Both balances must be exactly zero, so Actualizar_Labels has to run before this
                ' check.
                If txtSaldoSoles.EditValue <> 0.0 Or txtSaldoDolares.EditValue <> 0.0 Then
                    AlertControl1.Show(Me, "Error", "El Asiento esta descuadrado", "error", My.Resources.problema)
                    Exit Sub
                End If

                Dim f As New Tran_Periodo
                f.Anio_Contable = spAnio.EditValue
                f.Mes_Contable = cbMes.EditValue
                f.Codigo_Libro = cbLibro.EditValue
                f.Obs = txtConcepto.EditValue
                f.Fecha = deFechaEmision.EditValue
                f.ShowDialog()

                ' Any Tag other than "1" on either dialog ends the method without saving.
                If f.Tag = "1" Then

                    Dim M As New Mensaje_Confirmacion
                    M.Titulo = "Generar Extorno"
                    M.Mensaje = "¿Desea generar el Extorno del Asiento Contable?"
                    M.ShowDialog()

                    If M.Tag = "1" Then
                        If M.Respuesta Then

                            ' Rows with any other dh value stay unchanged; a debit of 150 becomes
                            ' a credit of 150, mirroring the original entry.
                            For Each dr As DataRow In TB.Rows
                                If dr.Item("dh") = "D" Then
                                    dr.Item("dh") = "H"
                                ElseIf dr.Item("dh") = "H" Then
                                    dr.Item("dh") = "D"
                                End If

                            Next
                            TB.AcceptChanges()

                            Grabar_Voucher(f.Anio_Contable, f.Mes_Contable, f.Obs)
                            Dim resultado As Integer = Voucher_BL.Nuevo(BE)

                            If resultado > 0 Then
                                AlertControl1.Show(Me, "Nuevo Registro", "Se genero el Extorno del Asiento", "Ok", My.Resources.ok)
                                ' The form switches to the new voucher; an id of 57 sets Tag to
                                ' "ASIENTO-57".
                                _Id_Registro = resultado
                                If _Padre.Visible Then
                                    _Padre.Actualizar()
                                End If
                                Me.Tag = "ASIENTO-" + _Id_Registro.ToString

                                Inicio()
                            Else
                                AlertControl1.Show(Me, "Error", "No se genero el Extorno del Asiento", "error", My.Resources.problema)
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' The exception message goes in as the alert's fourth argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
