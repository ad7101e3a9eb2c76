' Code-behind for the purchase-document reception edit form that moves a reception through its
' workflow: process it into a provision and voucher, reject it, reverse it, or resend it.
' Processing and resending first run the same header, number, exchange-rate, detail and detraction
' checks, then save the form through Grabar_Documento_Recepcion and
' Documento_Recepcion_BL.Actualiza. Each action gathers user input through a Mensaje_Confirmacion
' confirmation, with a Tran_Periodo or Motivo_Referencia dialog before or after it, and treats Tag
' "1" as acceptance. The form fields _Id_Registro, IdProvision and IdVoucher are shared by these
' actions and gate the reversal, printing and journal-entry views.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports System.Configuration

Imports DevExpress.XtraReports.UI

Partial Public Class Tran_Documento_Recepcion_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Procesar"

    ''' <summary>
    ''' Validates the reception, asks for the accounting period and a confirmation, then updates the
    ''' reception and creates its provision through Provision_BL.Nuevo; any failed check shows an
    ''' alert and returns without saving.
    ''' </summary>
    Public Sub Procesar()
        Try

            ' Commits the grid row still being edited into TB and refreshes the labels, so the
            ' checks below see the latest detail values.
            GridView2.UpdateCurrentRow()
            Actualizar_Labels()

            txtGlosa.Focus()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            If CStr(txtNumeroDocumento.EditValue) = "" Or txtNumeroDocumento.Text = "0000000" Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Documento", "error", My.Resources.problema)
                txtNumeroDocumento.Focus()
                Exit Sub
            End If

            ' A missing or zero exchange rate stops processing before anything is saved.
            If txtTipoCambio.EditValue = Nothing Or txtTipoCambio.EditValue = 0.0 Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
                txtTipoCambio.Focus()
                Exit Sub
            End If


            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar la Recepccion del Doc. Compra", "error", My.Resources.problema)
                Exit Sub
            End If

            ' Each detail row needs a nonzero importe or no_afecto; one row with both at 0.0
            ' rejects the whole document.
            For Each row As DataRow In TB.Rows

                If row("importe") = 0.0 And row("no_afecto") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe o el monto no afecto", "error", My.Resources.problema)
                    Exit Sub
                End If

            Next

            Dim Length As Integer
            ' The lookup key is the number alone when the series is empty, otherwise series and
            ' number joined by a dash, e.g. "F001" and "0000123" give "F001-0000123"; records with
            ' codigo_estado '05' are excluded by the filter.
            Length = TelviZo.BusinessLogic.Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, busDocumento.Codigo, IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text), "a.codigo_estado<>'05'")

            ' The returned value is compared with _Id_Registro as a record id: a new reception (id
            ' 0) rejects any match, and an edited one passes only if the match is itself, e.g.
            ' editing 15 with 15 returned passes, with 22 returned it is rejected.
            If Length > 0 Then
                If _Id_Registro = 0 Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                Else
                    If _Id_Registro <> Length Then
                        AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                        txtNumeroDocumento.Focus()
                        Exit Sub
                    End If
                End If
            End If

            ' Rows flagged flag_detraccion='S' are only allowed when the detraction option is
            ' checked.
            If chDetraccion.Checked = False Then

                Dim LE_Det_Acc() = TB.Select("flag_detraccion='S'")

                If LE_Det_Acc.Length > 0 Then
                    AlertControl1.Show(Me, "Error", "La(s) Partidad(s) ingresadas estan sujetas a Detraccion, ingrese el monto de Detraccion", "error", My.Resources.problema)
                    Exit Sub
                End If

            End If

            ' The period dialog is prefilled with the year and month of the emission date and the
            ' purchase-book code from app settings; the user may change the period and
            ' observation, which are read back below.
            Dim Frm As New Tran_Periodo With {.Anio_Contable = CDate(deFechaEmision.EditValue).Year, .Mes_Contable = CDate(deFechaEmision.EditValue).Month, .Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compra"), .Fecha = deFechaEmision.EditValue, .Obs = txtGlosa.EditValue}
            Frm.ShowDialog()

            If Frm.Tag = "1" Then

                Dim Obs As String = ""

                Dim Anio As Integer = Frm.Anio_Contable
                Dim Mes As Integer = Frm.Mes_Contable

                Obs = Frm.Obs

                Dim Msg As Mensaje_Confirmacion

                Msg = New Mensaje_Confirmacion With {.Titulo = "Procesar la Recepccion del Doc. Compra", .Mensaje = "¿Desea Procesar la Recepccion del Doc. Compra?"}
                Msg.ShowDialog()

                If Msg.Tag = "1" Then

                    If Msg.Respuesta = True Then
                        ' Grabar_Documento_Recepcion runs right before BE is passed to Actualiza,
                        ' and Grabar_Provision runs right before BE_Prov and BE_Vou go to Nuevo;
                        ' keep each pair in this order.
                        Grabar_Documento_Recepcion()

                        If TelviZo.BusinessLogic.Documento_Recepcion_BL.Actualiza(BE) = True Then

                            Grabar_Provision(Anio, Mes, Obs)

                            Dim Cod = TelviZo.BusinessLogic.Provision_BL.Nuevo(BE_Prov, IdAuditoria, BE_Vou)

                            ' Nuevo must return a positive code for success; 0 or less shows the
                            ' failure alert.
                            If Cod > 0 Then

                                AlertControl1.Show(Me, "Procesado", "Se proceso la Recepccion del Doc. Compra", "Ok", My.Resources.ok)

                                Dim Edicion_Usuario As New Tran_Documento_Recepcion_Programacion_Edit

                                ' Once processed, the process and reject buttons are hidden and
                                ' Inicio reloads the form for the new state.
                                btnProcesar.Visible = False
                                btnRechazar.Visible = False

                                Inicio()

                            Else

                                AlertControl1.Show(Me, "Error", "No se proceso la Recepccion del Doc. Compra", "error", My.Resources.problema)

                            End If

                        Else

                            AlertControl1.Show(Me, "Error", "No se proceso la Recepccion del Doc. Compra", "error", My.Resources.problema)

                        End If

                    End If

                End If

            End If

        Catch ex As Exception
            ' Any exception ends in the same generic support alert, with ex.Message passed as the
            ' alert's third argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Rechazar"
    ''' <summary>
    ''' Rejects the reception after a confirmation and a free-text comment from Motivo_Referencia,
    ''' sent to Documento_Recepcion_BL.Rechaza together with the record and audit ids.
    ''' </summary>
    Public Sub Rechazar()

        Try

            Dim Msg As Mensaje_Confirmacion

            Msg = New Mensaje_Confirmacion With {.Titulo = "Rechazar la Recepccion del Doc. Compra", .Mensaje = "¿Desea Rechazar la Recepccion del Doc. Compra?"}
            Msg.ShowDialog()

            If Msg.Tag = "1" Then

                If Msg.Respuesta = True Then

                    Dim Frm As Motivo_Referencia
                    ' PWD is set to False for this comment dialog.
                    Frm = New Motivo_Referencia With {.Titulo = "Comentario", .PWD = False}
                    Frm.ShowDialog()

                    If Frm.Tag = "1" Then

                        If TelviZo.BusinessLogic.Documento_Recepcion_BL.Rechaza(_Id_Registro, Frm.Referencia, IdAuditoria) Then

                            AlertControl1.Show(Me, "Rechazado", "Se rechazo la Recepccion del Doc. Compra", "Ok", My.Resources.ok)

                            Me.Close()

                            Dim Edicion_Usuario As New Tran_Documento_Recepcion_Programacion_Edit

                        Else

                            AlertControl1.Show(Me, "Error", "No se rechazo la Recepccion del Doc. Compra", "error", My.Resources.problema)

                        End If

                    End If

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
#End Region

#Region "Extornar"
    ''' <summary>
    ''' Reverses a processed reception only when every precondition holds; if any fails, the method
    ''' ends with no message.
    ''' </summary>
    Public Sub Extornar()

        Try
            ' VB's And evaluates both sides, so the movements query runs even when IdProvision is
            ' 0; the reversal needs a provision with no movements recorded against it.
            If IdProvision > 0 And TelviZo.BusinessLogic.Provision_BL.Listar_Todos_Movimientos(IdProvision).Rows.Count = 0 Then
                BE_Prov = TelviZo.BusinessLogic.Provision_BL.Obtener_Cabecera(IdProvision)

                ' The stored provision header must exist and be neither annulled nor cancelled
                ' (Anulado and Cancelado not "S").
                If BE_Prov.IdProvision > 0 And BE_Prov.Anulado <> "S" And BE_Prov.Cancelado <> "S" Then

                    ' The period shown in spAnio and cbMes must not be closed for the purchase
                    ' book configured in app settings.
                    If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(spAnio.EditValue, cbMes.EditValue, ConfigurationManager.AppSettings("codigo_libro_compra")) <> "S" Then

                        Dim Msg As Mensaje_Confirmacion

                        Msg = New Mensaje_Confirmacion With {.Titulo = "Extornar la Recepccion del Doc. Compra", .Mensaje = "¿Desea Extornar la Recepccion del Doc. Compra?"}
                        Msg.ShowDialog()

                        If Msg.Tag = "1" Then

                            If Msg.Respuesta = True Then

                                ' Extorna receives the reception, audit, provision and voucher ids
                                ' together.
                                If TelviZo.BusinessLogic.Documento_Recepcion_BL.Extorna(_Id_Registro, IdAuditoria, IdProvision, IdVoucher) Then

                                    AlertControl1.Show(Me, "Extornado", "Se extorno la Recepccion del Doc. Compra", "Ok", My.Resources.ok)

                                    Me.Close()

                                    Dim Edicion_Usuario As New Tran_Documento_Recepcion_Programacion_Edit

                                Else

                                    AlertControl1.Show(Me, "Error", "No se extorno la Recepccion del Doc. Compra", "error", My.Resources.problema)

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
#End Region

#Region "ReEnviar"
    ''' <summary>
    ''' Resends a reception: repeats the validations of Procesar, but skips the period dialog and
    ''' asks for a comment, then saves the document and calls ReEnvia.
    ''' </summary>
    Public Sub ReEnviar()
        Try

            GridView2.UpdateCurrentRow()
            Actualizar_Labels()

            txtGlosa.Focus()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            If CStr(txtNumeroDocumento.EditValue) = "" Or txtNumeroDocumento.Text = "0000000" Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Documento", "error", My.Resources.problema)
                txtNumeroDocumento.Focus()
                Exit Sub
            End If

            If txtTipoCambio.EditValue = Nothing Or txtTipoCambio.EditValue = 0.0 Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
                txtTipoCambio.Focus()
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar la Recepccion del Doc. Compra", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each row As DataRow In TB.Rows

                If row("importe") = 0.0 And row("no_afecto") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe o el monto no afecto", "error", My.Resources.problema)
                    Exit Sub
                End If

            Next

            Dim Length As Integer
            ' Same duplicate-number rule as in Procesar: the number is taken as free only when no
            ' match is returned or the match is this record.
            Length = TelviZo.BusinessLogic.Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, busDocumento.Codigo, IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text), "a.codigo_estado<>'05'")

            If Length > 0 Then
                If _Id_Registro = 0 Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                Else
                    If _Id_Registro <> Length Then
                        AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                        txtNumeroDocumento.Focus()
                        Exit Sub
                    End If
                End If
            End If

            If chDetraccion.Checked = False Then

                Dim LE_Det_Acc() = TB.Select("flag_detraccion='S'")

                If LE_Det_Acc.Length > 0 Then
                    AlertControl1.Show(Me, "Error", "La(s) Partidad(s) ingresadas estan sujetas a Detraccion, ingrese el monto de Detraccion", "error", My.Resources.problema)
                    Exit Sub
                End If

            End If

            Dim Msg As Mensaje_Confirmacion
            Msg = New Mensaje_Confirmacion With {.Titulo = "Re-Enviar la Recepccion del Doc. Compra", .Mensaje = "¿Desea Re-Enviar la Recepccion del Doc. Compra?"}
            Msg.ShowDialog()

            If Msg.Tag = "1" Then

                If Msg.Respuesta = True Then

                    Dim Frm As Motivo_Referencia
                    Frm = New Motivo_Referencia With {.Titulo = "Comentario", .PWD = False}
                    Frm.ShowDialog()

                    If Frm.Tag = "1" Then

                        ' The document is saved and updated before ReEnvia; when Actualiza fails,
                        ' ReEnvia is not called and the failure alert is shown.
                        Grabar_Documento_Recepcion()
                        If TelviZo.BusinessLogic.Documento_Recepcion_BL.Actualiza(BE) = True Then

                            If TelviZo.BusinessLogic.Documento_Recepcion_BL.ReEnvia(_Id_Registro, IdAuditoria, Frm.Referencia) Then

                                AlertControl1.Show(Me, "Re-Enviado", "Se re-envio la Recepccion del Doc. Compra", "Ok", My.Resources.ok)

                                Me.Close()

                            Else

                                AlertControl1.Show(Me, "Error", "No se re-envio la Recepccion del Doc. Compra", "error", My.Resources.problema)

                            End If

                        Else

                            AlertControl1.Show(Me, "Error", "No se re-envio la Recepccion del Doc. Compra", "error", My.Resources.problema)

                        End If

                    End If

                End If

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Proveedor"
    Public Sub Proveedor()

    End Sub
#End Region

#Region "Imprimir"
    ''' <summary>
    ''' Previews the voucher report, only when the reception, provision and voucher ids are all
    ''' positive.
    ''' </summary>
    Public Sub Imprimir()

        Try

            If _Id_Registro > 0 And IdProvision > 0 And IdVoucher > 0 Then

                Dim Ds As New DataSet
                Ds = Rpt_Contabilidad_BL.Listar_Voucher(IdVoucher)

                Dim Rpt As New Reportes.Win.Rpt_Voucher

                ' The report's own connection string is set to General.Conexion, and the voucher
                ' dataset is assigned as its data source.
                Rpt.SqlConnection1.ConnectionString = General.Conexion
                Rpt.DataSource = Ds

                Rpt.ShowPreview()

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
#End Region

#Region "Ver_Asiento"
    ''' <summary>
    ''' Opens the journal entry for IdVoucher in an MDI child, or focuses it if it is already open.
    ''' </summary>
    Public Sub Ver_Asiento()

        If _Id_Registro > 0 And IdProvision > 0 And IdVoucher > 0 Then

            ' Windows are matched by Tag "ASIENTO-" plus the voucher id, e.g. voucher 57 gives
            ' "ASIENTO-57", so the same entry opens only once; the lookup goes through MdiParent,
            ' so this form is expected to be an MDI child.
            For Each frmHijo As Form In Me.MdiParent.MdiChildren()
                If frmHijo.Tag = "ASIENTO-" + CStr(IdVoucher) Then
                    frmHijo.Focus()
                    Exit Sub
                End If
            Next

            ' The voucher editor gets the period from spAnio and cbMes, the purchase-book code
            ' from app settings, and the same Tag used in the search above.
            Dim Frm As New Tran_Voucher_Edit() With {.Id_Registro = IdVoucher, .Anio_Contable = spAnio.EditValue, .Mes_Contable = cbMes.EditValue, .Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_compra"), .Tag = "ASIENTO-" + CStr(IdVoucher), .MdiParent = Me.MdiParent}
            Frm.Show()

        End If

    End Sub
#End Region

#Region "Tasa_IGV"
    ''' <summary>
    ''' Loads the tasa_igv parameter for the given year and month into cbIGV; errors show the
    ''' generic support alert.
    ''' </summary>
    Public Sub Tasa_IGV(Anio As Integer, Mes As Integer)
        Try
            cbIGV.EditValue = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

End Class
