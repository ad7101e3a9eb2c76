' Loads and saves a credit: detail documents in TB, and the letters (cuotas) that repay it in
' TB_Cuota. Inicio fills the form, taking the new-credit path when _Id_Registro is zero and
' otherwise reloading the stored header, details and letters and locking edits where the record's
' state requires it. Grabar commits pending grid edits, validates the header, detail rows and
' letter rows, and asks for confirmation. It then calls Grabar_Credito and passes BE, BE_Prov_Mov,
' BE_Vou, BE_Doc and BE_Doc_Mov to Credito_BL to create or update the credit. After a successful
' save it calls Inicio again, so the title, buttons and grids match the saved record, and then
' offers the voucher print.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Builds the whole form from _Id_Registro. Grabar also calls it after each save. Any exception
    ''' is shown in an alert and is not raised.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()

            cbMoneda.Properties.DataSource = General_BL.Lista_CB_Monedas
            ' Default currency for a new credit; for an existing one it is replaced by
            ' BE.Codigo_Moneda further down.
            cbMoneda.EditValue = "01"

            ' The project controls are shown only when the setting is exactly "S"; any other value
            ' hides them.
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectos") = "S" Then
                lbProyecto.Visible = True
                busProyecto.Visible = True
                colProyecto.Visible = True
            Else
                lbProyecto.Visible = False
                busProyecto.Visible = False
                colProyecto.Visible = False
            End If

            If _Id_Registro = 0 Then
                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False
                btnCambiarDetalle.Enabled = False
                deFechaEmision.EditValue = Now
                Me.Text = "Credito"

                ' Listing with id 0 and then clearing the rows leaves empty tables that keep the
                ' columns the grids and the save checks read, such as importe, documento and
                ' fecha_vence.
                TB = Credito_BL.Listar_Todos_Detalles(0)
                TB_Cuota = Credito_BL.Listar_Todos_Cuotas(0)

                TB.Rows.Clear()
                TB_Cuota.Rows.Clear()

                busAuxiliar.Focus()
            Else

                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True
                btnCambiarDetalle.Enabled = True

                ' The header is read first because IdVoucher is needed later for the window title
                ' and the print dialog.
                BE = Credito_BL.Obtener_Cabecera(_Id_Registro)
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria

                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtGlosa.EditValue = BE.Glosa
                ' A project id of zero or less leaves the project finder unset.
                If BE.IdProyecto > 0 Then busProyecto.Codigo = BE.IdProyecto
                deFechaEmision.EditValue = BE.Fecha

                cbMoneda.EditValue = BE.Codigo_Moneda
                busAuxiliar.Codigo = BE.IdPersona

                TB = Credito_BL.Listar_Todos_Detalles(_Id_Registro)
                ' The frequency is kept in the letters: the first falls that many days after the credit. It is set
                ' before the letters are taken in and counted (the count asks for it, and a count below theirs drops some).
                Dim Cuotas As DataTable = Credito_BL.Listar_Todos_Cuotas(_Id_Registro)
                If Cuotas.Rows.Count > 0 Then spFrecuencia.EditValue = Cuotas.Rows(0)("dias")
                TB_Cuota = Cuotas
                ' The letter count shown is the number of loaded rows, e.g. three stored letters
                ' set the count to 3.
                spCuota.EditValue = TB_Cuota.Rows.Count

                ' The voucher number is padded to five digits, e.g. voucher 42 gives "Credito (#
                ' 00042)".
                Me.Text = "Credito (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("00000") & ")"

                If BE.Codigo_Estado = "05" Then
                    Me.Text = Me.Text + " - Anulado"
                End If

                ' The period is checked with the year and month of the emission date against the
                ' letters book code from configuration.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar")) = "S" Then
                    Me.Text = Me.Text + " - Periodo Cerrado"
                    btnCambiarDetalle.Enabled = False
                End If

                If Documento_Transaccion_BL.Contar_Registro_Movimientos(0, Id_Registro) > 0 Then
                    Me.Text = Me.Text + " - Letra(s) con movimiento(s)"
                End If

                ' Any one of the three title conditions (state "05", a closed period, letters with
                ' movements) blocks saving, deleting and new entry. Each condition is queried
                ' again here.
                If BE.Codigo_Estado = "05" Or Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar")) = "S" Or Documento_Transaccion_BL.Contar_Registro_Movimientos(0, Id_Registro) > 0 Then
                    btnEliminar.Enabled = False
                    btnGrabar.Enabled = False
                    btnNoRegistrado.Enabled = False
                    btnNuevo.Enabled = False
                End If

                busAuxiliar.Focus()

                ' For a stored credit these header fields stay locked even when saving is still
                ' enabled.
                txtTipoCambio.Enabled = False
                cbMoneda.Enabled = False
                busProyecto.Enabled = False
                deFechaEmision.Enabled = False

            End If

            ' The grids are bound after both paths so they show whichever TB and TB_Cuota tables
            ' Inicio just built.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            GridControl2.DataSource = TB_Cuota
            GridView1.BestFitColumns()

            Actualizar_Labels()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Each check below shows an alert and leaves without saving, so nothing is written unless all
    ''' checks pass in order.
    ''' </summary>
    Public Sub Grabar()
        Try
            ' Pushes a cell still being edited in the detail grid into TB before the tables are
            ' committed and Actualizar_Labels runs.
            GridView2.UpdateCurrentRow()
            TB.AcceptChanges()
            TB_Cuota.AcceptChanges()
            txtGlosa.Focus()
            Actualizar_Labels()

            ' Uses the same closed-period test as Inicio, so a credit dated in a closed month
            ' cannot be saved.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar")) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If

            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            For Each Fila As DataRow In TB.Rows
                ' Any detail row with a zero amount stops the save.
                If Fila.Item("importe") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe del Documento a Cobrar", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            If Format(txtTotal.EditValue, "n") <= 0 Then
                AlertControl1.Show(Me, "Error", "El Importe Total del Credito debe ser mayor a cero", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each Fila As DataRow In TB_Cuota.Rows
                If Fila.Item("importe") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe de la Cuota", "error", My.Resources.problema)
                    Exit Sub
                End If

                If Trim(Fila.Item("documento")) = "" Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Documento de la Cuota", "error", My.Resources.problema)
                    Exit Sub
                End If

                ' Only the date parts are compared, so a letter due on the credit's own day
                ' passes.
                If CDate(Fila.Item("fecha_vence")).Date < CDate(deFechaEmision.EditValue).Date Then
                    AlertControl1.Show(Me, "Error", "La Fecha de Vencimiento de la Letra no puede ser menor a la Fecha del Credito", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim Total_cuota As Decimal = 0
            For Each Fila As DataRow In TB_Cuota.Rows
                Total_cuota = Total_cuota + Fila.Item("importe")
            Next
            ' Both sides are compared as "n"-formatted text, so they only have to match as
            ' displayed. For a total of 1000, letters of 333.33, 333.33 and 333.34 pass, while
            ' three letters of 333.33 (999.99) fail.
            If Not Format(txtTotal.EditValue, "n") = Format(Total_cuota, "n") Then
                AlertControl1.Show(Me, "Error", "Importe de la(s) Cuota(s) no cuadra con el Importe total del Credito", "error", My.Resources.problema)
                Exit Sub
            End If

            Using YesNo As New Mensaje_Confirmacion
            YesNo.Titulo = "Credito"
            YesNo.Mensaje = "¿Desea Grabar el Credito?"
            YesNo.ShowDialog()
            ' Saving needs both a Tag of "1" and a true Respuesta from the confirmation dialog.
            If YesNo.Tag = "1" Then
                Dim glo_QueHago As Boolean = YesNo.Respuesta
                If glo_QueHago Then
                    Grabar_Credito()

                    ' An unbalanced entry blocks the save only when flag_asiento_auto_descuadrado
                    ' is "N"; with any other value it is saved anyway.
                    If BE_Vou.Asiento_Descuadrado <> "" And System.Configuration.ConfigurationManager.AppSettings("flag_asiento_auto_descuadrado") = "N" Then
                        AlertControl1.Show(Me, "Error", BE_Vou.Asiento_Descuadrado, "error", My.Resources.problema)
                        Exit Sub
                    End If

                    ' A zero id creates the credit; any other id updates the stored one.
                    If _Id_Registro = 0 Then
                        Dim IdGrabo As Integer = Credito_BL.Nuevo(BE, BE_Prov_Mov, BE_Vou, BE_Doc, BE_Doc_Mov)
                        If IdGrabo > 0 Then 'Nuevo Registro Ok
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el Credito", "Ok", My.Resources.ok)

                            If _Padre.Visible Then _Padre.Actualizar()

                            ' The new id is stored before Inicio runs, so the reload takes the
                            ' existing-credit path and reads the fresh IdVoucher.
                            _Id_Registro = IdGrabo
                            Me.Tag = "CREDITO-" & _Id_Registro

                            Inicio()

                            Using VI As New Tran_Voucher_Imprimir
                            VI.IdRegistro = IdVoucher
                            VI.Anio_Contable = CDate(deFechaEmision.EditValue).Year
                            VI.Mes_Contable = CDate(deFechaEmision.EditValue).Month
                            VI.Codigo_Libro = System.Configuration.ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar")
                            VI.Flag_Imprimir = True
                            VI.ShowDialog()
                            ' A Tag of "1" from the print dialog prints the credit; any other
                            ' result closes this form.
                            If VI.Tag = "1" Then
                                Imprimir()
                            Else
                                Me.Close()
                            End If
                            End Using

                        Else 'Registro Error
                            AlertControl1.Show(Me, "Error", "No se grabo el Credito", "error", My.Resources.problema)
                        End If
                    Else 'Actualizar

                        ' Updating keeps the current id and then follows the same reload-and-print
                        ' steps as a new credit.
                        If Credito_BL.Actualiza(BE, BE_Prov_Mov, BE_Vou, BE_Doc, BE_Doc_Mov) Then
                            AlertControl1.Show(Me, "Credito Actualizado", "Se actualizo el Credito", "Ok", My.Resources.ok)
                            If _Padre.Visible Then _Padre.Actualizar()
                            Inicio()

                            Using VI As New Tran_Voucher_Imprimir
                            VI.IdRegistro = IdVoucher
                            VI.Anio_Contable = CDate(deFechaEmision.EditValue).Year
                            VI.Mes_Contable = CDate(deFechaEmision.EditValue).Month
                            VI.Codigo_Libro = System.Configuration.ConfigurationManager.AppSettings("codigo_libro_letra_x_cobrar")
                            VI.Flag_Imprimir = True
                            VI.ShowDialog()
                            If VI.Tag = "1" Then
                                Imprimir()
                            Else
                                Me.Close()
                            End If
                            End Using

                        Else 'Registro Error
                            AlertControl1.Show(Me, "Error", "No se actualizo el Credito", "error", My.Resources.problema)
                        End If


                    End If
                End If
            End If
            End Using
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
