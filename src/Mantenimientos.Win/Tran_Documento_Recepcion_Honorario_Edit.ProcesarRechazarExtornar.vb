' Drives the state changes of a received fee document from this edit form: processing, rejecting,
' reversing, re-sending, and viewing or printing its voucher. Procesar and ReEnviar validate the
' header, reject a duplicate document number and save the form into BE through
' Grabar_Documento_Recepcion before calling Documento_Recepcion_BL. Procesar then creates the
' provision and voucher through Provision_BL. Every action waits for a Mensaje_Confirmacion where
' Tag "1" and Respuesta True both mean go ahead. The actions share the form fields _Id_Registro,
' idprovision, IdVoucher and IdAuditoria. Failures and exceptions appear as AlertControl1 alerts
' and are not rethrown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Reportes.Win
Imports Utilitarios.Win.Utilitarios
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls

Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Procesar()
        Try
            ' This runs before Validar_Cabecera, so whatever it computes is already in place when
            ' the header is checked.
            Calcular_Cuarta_Categoria()
            txtGlosa.Focus()
            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            Dim NumRep As Integer
            ' The document key is "series-number" when a series is entered, otherwise just the
            ' number; for example, series E001 and number 45 give "E001-45". Records with
            ' codigo_estado '05' are filtered out, so they never count as duplicates.
            NumRep = Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, busDocumento.Codigo, IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text), "a.codigo_estado<>'05'")

            ' A new record (_Id_Registro = 0) is rejected on any match. An existing record is
            ' rejected only when the match is a different record: editing id 12 passes when NumRep
            ' is 12 and fails when it is 15.
            If NumRep > 0 Then

                If _Id_Registro = 0 Then

                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                Else
                    If _Id_Registro <> NumRep Then

                        AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                        txtNumeroDocumento.Focus()
                        Exit Sub

                    End If

                End If

            End If

            ' The period dialog is prefilled from the emission date, so a March emission date
            ' proposes Mes_Contable 3. The book code comes from the same app setting that Extornar
            ' and Ver_Asiento use.
            Dim periodo As Tran_Periodo = New Tran_Periodo
            periodo.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            periodo.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            periodo.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_honorario")
            periodo.Fecha = deFechaEmision.EditValue
            periodo.Obs = txtGlosa.EditValue
            periodo.ShowDialog()

            ' Year, month and gloss are read back from the dialog because the user may have
            ' changed them there.
            If periodo.Tag = "1" Then

                Dim xglosa As String = ""

                Dim anioContable As Integer = periodo.Anio_Contable
                Dim mes0 As Integer = periodo.Mes_Contable
                xglosa = periodo.Obs

                Dim objConfirmacion As New Mensaje_Confirmacion()
                objConfirmacion.Titulo = "Procesar la Recepccion del Doc. Honorario"
                objConfirmacion.Mensaje = "¿Desea Procesar la Recepccion del Doc. Honorario?"

                objConfirmacion.ShowDialog()

                If objConfirmacion.Tag = "1" Then

                    Dim bOptionSelected As Boolean = objConfirmacion.Respuesta

                    If bOptionSelected Then


                        ' Grabar_Documento_Recepcion must fill BE before Actualiza saves it. The
                        ' provision is built only after that update succeeds.
                        Grabar_Documento_Recepcion()

                        If Documento_Recepcion_BL.Actualiza(BE) Then


                            ' The period and gloss chosen in the dialog go into Grabar_Provision,
                            ' which prepares BE_Prov and BE_Vou for Provision_BL.Nuevo. Nuevo's
                            ' result counts as success only when it is above zero.
                            Grabar_Provision(anioContable, mes0, xglosa)

                            Dim Id As Integer = 0
                            Id = Provision_BL.Nuevo(BE_Prov, IdAuditoria, BE_Vou)
                            If Id > 0 Then
                                AlertControl1.Show(Me, "Procesado", "Se proceso la Recepccion del Doc. Honorario", "Ok", My.Resources.ok)
                                ' Hiding both buttons stops the same document from being processed
                                ' or rejected again from this open form.
                                btnProcesar.Visible = False
                                btnRechazar.Visible = False

                                Inicio()

                            Else
                                AlertControl1.Show(Me, "Error", "No se proceso la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se proceso la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                        End If


                    End If

                End If

            End If

        Catch ex As Exception
            ' ex.Message is passed as the alert's fourth argument, so it is shown next to the
            ' generic support message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Needs two dialogs in a row: the yes/no confirmation, then Motivo_Referencia to collect a
    ''' comment. The comment's Referencia goes to Rechaza as the reason, and the form closes on
    ''' success.
    ''' </summary>
    Public Sub Rechazar()
        Try
            Dim objConfirmacion As New Mensaje_Confirmacion()
            objConfirmacion.Titulo = "Rechazar la Recepccion del Doc. Honorario"
            objConfirmacion.Mensaje = "¿Desea Rechazar la Recepccion del Doc. Honorario?"
            objConfirmacion.ShowDialog()

            If objConfirmacion.Tag = "1" Then

                Dim bOptionSelected As Boolean = objConfirmacion.Respuesta

                If bOptionSelected Then

                    Dim objConfirmacion1 As New Motivo_Referencia()

                    objConfirmacion1.Titulo = "Comentario"
                    ' PWD = False is set on the Motivo_Referencia dialog, as in ReEnviar.
                    objConfirmacion1.PWD = False
                    objConfirmacion1.ShowDialog()

                    If objConfirmacion1.Tag = "1" Then

                        If Documento_Recepcion_BL.Rechaza(_Id_Registro, objConfirmacion1.Referencia, IdAuditoria) Then
                            AlertControl1.Show(Me, "Rechazado", "Se rechazo la Recepccion del Doc. Honorario", "Ok", My.Resources.ok)

                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se rechazo la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                        End If

                    End If

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Extornar()
        Try

            ' A reversal needs an existing provision with no movement rows. VB's And does not
            ' short-circuit, so Listar_Todos_Movimientos is called even when idprovision is 0. If
            ' this check or any check below fails, the method ends without an alert.
            If idprovision > 0 And Provision_BL.Listar_Todos_Movimientos(idprovision).Rows.Count = 0 Then

                BE_Prov = Provision_BL.Obtener_Cabecera(idprovision)

                ' The provision header is reloaded into BE_Prov so its current Anulado and
                ' Cancelado flags are tested, not values the form may be holding.
                If BE_Prov.IdProvision > 0 And BE_Prov.Anulado <> "S" And BE_Prov.Cancelado <> "S" Then


                    ' Here the period comes from the spAnio and cbMes controls, not from the
                    ' emission date used in Procesar. A period marked "S" (closed) blocks the
                    ' reversal.
                    If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(spAnio.EditValue, cbMes.EditValue, ConfigurationManager.AppSettings("codigo_libro_honorario")) <> "S" Then

                        Dim objConfirmacion As New Mensaje_Confirmacion()
                        objConfirmacion.Titulo = "Extornar la Recepccion del Doc. Honorario"
                        objConfirmacion.Mensaje = "¿Desea Extornar la Recepccion del Doc. Honorario?"
                        objConfirmacion.ShowDialog()

                        If objConfirmacion.Tag = "1" Then

                            Dim bOptionSelected As Boolean = objConfirmacion.Respuesta

                            If bOptionSelected Then

                                ' The receipt, provision and voucher ids all go to Extorna
                                ' together.
                                If Documento_Recepcion_BL.Extorna(_Id_Registro, IdAuditoria, idprovision, IdVoucher) Then

                                    AlertControl1.Show(Me, "Extornado", "Se extorno la Recepccion del Doc. Honorario", "Ok", My.Resources.ok)

                                    Me.Close()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se extorno la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                                End If

                            End If

                        End If

                    End If

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same calculation, header validation and duplicate-number check as Procesar, but
    ''' asks for no accounting period and creates no provision.
    ''' </summary>
    Public Sub ReEnviar()
        Try
            Call Calcular_Cuarta_Categoria()
            txtGlosa.Focus()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            Dim NumRep As Integer
            NumRep = Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, busDocumento.Codigo, IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text), "a.codigo_estado<>'05'")

            If NumRep > 0 Then

                If _Id_Registro = 0 Then

                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                Else
                    If _Id_Registro <> NumRep Then

                        AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                        txtNumeroDocumento.Focus()
                        Exit Sub

                    End If

                End If

            End If

            Dim objConfirmacion As New Mensaje_Confirmacion()
            objConfirmacion.Titulo = "Re-Enviar la Recepccion del Doc. Honorario"
            objConfirmacion.Mensaje = "¿Desea Re-Enviar la Recepccion del Doc. Honorario?"
            objConfirmacion.ShowDialog()

            If objConfirmacion.Tag = "1" Then

                Dim bOptionSelected As Boolean = objConfirmacion.Respuesta

                If bOptionSelected Then

                    Dim objConfirmacion1 As New Motivo_Referencia()

                    objConfirmacion1.Titulo = "Comentario"
                    objConfirmacion1.PWD = False
                    objConfirmacion1.ShowDialog()

                    If objConfirmacion1.Tag = "1" Then

                        ' The edits are saved through Actualiza before ReEnvia, so the re-sent
                        ' record carries the form's current data. If that save fails, ReEnvia is
                        ' not called.
                        Grabar_Documento_Recepcion()

                        If Documento_Recepcion_BL.Actualiza(BE) Then

                            ' The comment from Motivo_Referencia is passed as the re-send note.
                            If Documento_Recepcion_BL.ReEnvia(_Id_Registro, IdAuditoria, objConfirmacion1.Referencia) Then

                                AlertControl1.Show(Me, "Re-Enviado", "Se re-envio la Recepccion del Doc. Honorario", "Ok", My.Resources.ok)

                                Me.Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se re-envio la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se re-envio la Recepccion del Doc. Honorario", "error", My.Resources.problema)

                        End If

                    End If

                End If

            End If


        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try


    End Sub
    ''' <summary>
    ''' Opens the supplier editor in new-record mode (Id_Registro 0), preset to a natural person.
    ''' Nothing is read back from it after it closes.
    ''' </summary>
    Public Sub Proveedor()
        Dim nuevo As Man_Proveedor_Edit

        nuevo = New Man_Proveedor_Edit
        nuevo.Id_Registro = 0
        nuevo.Persona_Natural = True
        nuevo.ShowDialog()
    End Sub
    Public Sub Imprimir()
        Try

            ' Printing is possible only when the receipt, provision and voucher ids are all
            ' positive, which Procesar's success path brings about.
            If _Id_Registro > 0 And idprovision > 0 And IdVoucher > 0 Then

                Dim dtsDatos As New DataSet
                dtsDatos = Rpt_Contabilidad_BL.Listar_Voucher(IdVoucher)
                Dim Reporte As Reportes.Win.Rpt_Voucher = New Reportes.Win.Rpt_Voucher()
                ' The report's own connection is pointed at General.Conexion, and the dataset from
                ' Listar_Voucher is its data source.
                Reporte.SqlConnection1.ConnectionString = General.Conexion
                Reporte.DataSource = dtsDatos
                Reporte.ShowPreview()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Ver_Asiento()
        ' Same guard as Imprimir: without a voucher there is no entry to show, and the method does
        ' nothing.
        If _Id_Registro > 0 And idprovision > 0 And IdVoucher > 0 Then

            Dim nuevo As Tran_Voucher_Edit

            nuevo = New Tran_Voucher_Edit
            nuevo.Id_Registro = IdVoucher
            ' Year and month come from the form's period controls, and the book code comes from
            ' the fee-book app setting, matching Extornar.
            nuevo.Anio_Contable = spAnio.EditValue
            nuevo.Mes_Contable = cbMes.EditValue
            nuevo.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_honorario")
            ' The tag combines a fixed prefix with the voucher id; for example, IdVoucher 87 gives
            ' "ASIENTO-87".
            nuevo.Tag = "ASIENTO" & "-" & IdVoucher
            nuevo.ShowDialog()

        End If

    End Sub

End Class
