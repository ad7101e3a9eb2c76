' Holds the purchase-order form's lookup handlers, its print-and-email step and its approval step.
' Choosing a warehouse or supplier copies the delivery address or payment method from the first
' row of that lookup's table into the form. Imprimir merges form fields, supplier records and each
' detail row of TB into the report's template table, previews the report and then opens a draft
' Outlook message with the exported PDF. Aprobar reloads the stored header into BE before checking
' status, so a later Imprimir prints the approver from that reloaded record.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities.Definiciones
Partial Public Class Tran_Orden_Compra_Mini_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cboAlmacen_Actualizado(ByVal Valor As String) Handles cboAlmacen.Actualizado
        ' Only runs when a warehouse code is selected; the address comes from the first row of the
        ' lookup's table, so that table must hold the chosen warehouse there.
        If cboAlmacen.Codigo <> "" Then
            txtDireccionEntrega.EditValue = cboAlmacen.Tabla.Rows(0).Item("dirección")
        End If

    End Sub

    Private Sub busProveedor_Actualizado(ByVal Valor As String) Handles busProveedor.Actualizado
        If busProveedor.Codigo <> "" Then
            ' IsNumeric is False for DBNull and for non-numeric text, so a supplier without a
            ' usable payment code leaves the current payment method unchanged.
            If IsNumeric(busProveedor.Tabla.Rows(0).Item("codigo_forpag")) Then
                cboFormaPago.Codigo = busProveedor.Tabla.Rows(0).Item("codigo_forpag")
            End If
        End If
    End Sub

    Public Sub Imprimir()
        Try
            Dim item As Integer = 0
            Dim Resultado As New DataSet
            Dim CadenaAlmacen As String = ""
            Dim Almacen As String = ""
            ' The first table of the returned DataSet is the template that gets one new row per
            ' detail row; the report reads every column from it.
            Resultado = TelviZo.BusinessLogic.Rpt_Logistica_BL.Listar_Orden_Compra()

            Dim DT As New TelviZo.BusinessEntities.Persona_BE
            Dim Tabla_bancos As New DataTable
            DT = TelviZo.BusinessLogic.Persona_BL.Obtener(busProveedor.Codigo)
            ' Only bank accounts with flag_detraccion='N' are listed; the first one found is
            ' printed further down.
            Tabla_bancos = TelviZo.BusinessLogic.Persona_BL.Listar_Todos_Cuentas_Bancos(busProveedor.Codigo, "flag_detraccion='N'")

            Dim Tabla_Contactos As New DataTable
            Tabla_Contactos = TelviZo.BusinessLogic.Persona_BL.Listar_Todos_Contactos(busProveedor.Codigo, "", "S")

            ' Header values are repeated on every detail row, so the report can read them from any
            ' row.
            For Each R_DET As DataRow In TB.Rows
                Dim Nuevo As DataRow = Resultado.Tables(0).NewRow
                Nuevo("empresa") = Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                Nuevo("ruc") = Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                Nuevo("empresa_telefono") = Configuration.ConfigurationManager.AppSettings("telefono_empresa")
                Nuevo("empresa_direccion") = Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                ' The report shows the number padded to six digits (42 becomes 000042), while the
                ' email subject and approval messages use seven digits behind "001-"
                ' (001-0000042).
                Nuevo("documento") = Numero_Orden.ToString("000000")
                Nuevo("codigo_compra") = R_DET("codigo_compra")
                Nuevo("fecha") = deFechaEmision.EditValue
                Nuevo("fecha_entrega") = deFechaEntrega.EditValue
                Nuevo("tipo_compra") = IIf(rgLocalExterior.EditValue = "L", "Local", "Exterior")
                Nuevo("forma_pago") = cboFormaPago.Codigo
                Nuevo("condicion_pago") = txtCondicionPago.EditValue
                item = item + 1
                Nuevo("item") = item
                ' When the purchase code is blank or "NO DEFINIDO" the product's own code is
                ' printed instead of the purchase code.
                If Trim(R_DET("codigo_compra")) = "" Or R_DET("codigo_compra") = "NO DEFINIDO" Then
                    Nuevo("codigo_producto") = R_DET("codigo_producto")
                Else
                    Nuevo("codigo_producto") = R_DET("codigo_compra")
                End If
                Nuevo("producto") = R_DET("producto")
                ' The unit code is trimmed before the lookup; the loop keeps only the first match,
                ' and if nothing matches the "um" column is left unset.
                Dim UM() As DataRow = TB_UM.Select("codigo_unimed='" & Trim(R_DET("codigo_unimed")) & "'")
                For Each D As DataRow In UM
                    Nuevo("um") = D("abreviado")
                    Exit For
                Next
                Nuevo("cantidad") = R_DET("cantidad")
                Nuevo("obs_det") = R_DET("obs")

                ' Talratro rows carry boxes and bottles and take the stored total as the item
                ' subtotal. Others use price times quantity, so 12.50 × 4 = 50.00.
                If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Talratro Then
                    Nuevo("cajas") = R_DET("cajas")
                    Nuevo("botellas") = R_DET("botellas")
                    Nuevo("importe_subtotal_item") = R_DET("importe_total")
                Else
                    Nuevo("importe_subtotal_item") = R_DET("precio_unitario") * R_DET("cantidad")
                End If
                Nuevo("precio_unitario") = R_DET("precio_unitario")
                Nuevo("det_porc_descuento") = R_DET("porc_descuento")
                Nuevo("porc_impuesto") = IGV
                Nuevo("det_importe_total") = R_DET("importe_total")

                Nuevo("cab_importe_subtotal") = txtSubTotal.EditValue
                Nuevo("cab_importe_descuento") = txtDescuento.EditValue
                ' Net amount is worked out here rather than read from a field: a subtotal of
                ' 100.00 with a 10.00 discount gives 90.00.
                Nuevo("cab_importe_neto") = txtSubTotal.EditValue - txtDescuento.EditValue
                Nuevo("cab_importe_impuesto") = txtImpuesto.EditValue
                Nuevo("cab_importe_total") = txtTotal.EditValue
                Nuevo("cab_importe_inafecto") = txtInafecto.EditValue
                ' The header total is passed to Numeros_Letras, and the currency's display text is
                ' appended after a space.
                Nuevo("numeros_letras") = Numeros_Letras(Nuevo("cab_importe_total")) & " " & cbMoneda.Text
                Nuevo("cab_observacion") = txtObs.EditValue
                Nuevo("fecha_vencimiento") = deFechaVencimiento.EditValue

                Nuevo("proveedor") = busProveedor.Descripcion

                Nuevo("proveedor_direccion") = DT.Direccion
                Nuevo("proveedor_representante_legal") = ""
                Nuevo("proveedor_representante_ruc") = DT.Numero_Identidad

                ' Only the first contact returned is printed; when there are none, the four
                ' contact columns get empty strings instead of staying null.
                If Tabla_Contactos.Rows.Count > 0 Then
                    Nuevo("proveedor_telefono") = Tabla_Contactos.Rows(0).Item("telefono")
                    Nuevo("proveedor_celular") = Tabla_Contactos.Rows(0).Item("celular")
                    Nuevo("proveedor_email") = Tabla_Contactos.Rows(0).Item("email1")
                    Nuevo("proveedor_contacto") = Tabla_Contactos.Rows(0).Item("contacto")
                Else
                    Nuevo("proveedor_telefono") = ""
                    Nuevo("proveedor_celular") = ""
                    Nuevo("proveedor_email") = ""
                    Nuevo("proveedor_contacto") = ""
                End If

                Dim cuenta As String
                Dim moneda As String
                Dim banco As String
                If Tabla_bancos.Rows.Count > 0 Then
                    cuenta = Tabla_bancos.Rows(0).Item("numero_cuenta")
                    banco = Tabla_bancos.Rows(0).Item("banco")
                    moneda = Tabla_bancos.Rows(0).Item("moneda")
                Else
                    cuenta = ""
                    banco = ""
                    moneda = ""
                End If
                Nuevo("proveedor_cuenta") = cuenta
                Nuevo("proveedor_cuenta_moneda") = moneda
                Nuevo("proveedor_cuenta_banco") = banco

                Nuevo("almacen_abreviado") = R_DET.Item("abreviado")
                ' These detail-row values replace the payment method and condition set earlier
                ' from the form, so the printed values come from each row.
                Nuevo("forma_pago") = R_DET.Item("forma_pago")
                Nuevo("condicion_pago") = R_DET.Item("condicion_pago")
                Nuevo("referencia") = txtNroRef.Text
                Nuevo("fecha_entrega_item") = R_DET.Item("fecha_entrega")

                ' A warehouse is appended only when its address differs from the previous row's.
                ' Addresses A, A, B give "X - A", then the same text, then "X - A" plus "Y - B". A
                ' later return to A is added again, and only the last row carries the whole list.
                If Almacen <> R_DET("direccion_almacen") Then
                    CadenaAlmacen = CadenaAlmacen + R_DET.Item("abreviado") & " - " & R_DET.Item("direccion_almacen") & vbCrLf
                    Almacen = R_DET("direccion_almacen")
                End If

                Nuevo("lista_almacenes") = CadenaAlmacen

                Nuevo("comprador") = Configuration.ConfigurationManager.AppSettings("usuario")
                ' BE.Usuario_aprobador is whatever the current BE holds, which Aprobar replaces
                ' with the stored header.
                Nuevo("usuario_aprobador") = BE.Usuario_aprobador

                Resultado.Tables(0).Rows.Add(Nuevo)
            Next
            ' The rows are marked unchanged once every row has been added, before the DataSet is
            ' handed to the report.
            Resultado.Tables(0).AcceptChanges()

            ' Declared as Object so that either report class can be used through the same
            ' variable; SqlConnection1, DataSource, ShowPreview and ExportToPdf are resolved at
            ' run time.
            Dim rpt_Orden_Compra As Object
            Select Case TelviZo.BusinessEntities.General.CredencialSistema

                Case TelviZo.BusinessEntities.General.eCredencial.Talratro
                    rpt_Orden_Compra = New Reportes.Win.RptOrdenCompraTalratro()
                Case Else
                    rpt_Orden_Compra = New Reportes.Win.RptOrdenComprWelrorel()
            End Select

            rpt_Orden_Compra.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
            rpt_Orden_Compra.DataSource = Resultado
            rpt_Orden_Compra.ShowPreview()

            '______EMAIL____________
            Dim Archivo As String = My.Computer.FileSystem.SpecialDirectories.Temp + "\_Orden_Compra.pdf"
            rpt_Orden_Compra.ExportToPdf(Archivo)

            Dim GUID As New Guid("0006F03A-0000-0000-C000-000000000046")
            Dim App As Microsoft.Office.Interop.Outlook.Application = New Microsoft.Office.Interop.Outlook.Application()
            Dim emailItem As Microsoft.Office.Interop.Outlook.MailItem = App.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
            ' The recipient comes from the first row of the supplier lookup table, not from the
            ' contacts list used in the report.
            emailItem.To = busProveedor.Tabla.Rows(0).Item("email1")
            emailItem.Subject = "Orden Compra N° 001-" + Numero_Orden.ToString("0000000")
            emailItem.BodyFormat = Microsoft.Office.Interop.Outlook.OlBodyFormat.olFormatHTML

            emailItem.HTMLBody = "Orden Compra N° 001-" + Numero_Orden.ToString("0000000")

            Dim body As String
            ' The body length is stored as text; adding 1 below turns it back into a number, used
            ' as the attachment's position after the body text.
            body = emailItem.Body.Length

            Dim _Attachment As Microsoft.Office.Interop.Outlook.Attachment
            Dim attachments As Microsoft.Office.Interop.Outlook.Attachments
            attachments = emailItem.Attachments
            _Attachment = attachments.Add(Archivo, , body + 1)
            ' The message is only displayed for the user to review and send; nothing is sent from
            ' here.
            emailItem.Display()

        Catch ex As Exception
            ' Any failure while building, previewing, exporting or opening the mail ends here,
            ' showing the exception message in the alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' The checks are nested and run in a set order: a record id, then status 05, then status 10,
    ''' then the approved flag. An order already approved with "S" ends without any message.
    ''' </summary>
    Public Sub Aprobar()
        Try
            If _Id_Registro > 0 Then
                ' Status and approval flag are read from the stored header, not from the form, so
                ' unsaved edits are not taken into account.
                Me.BE = TelviZo.BusinessLogic.Compra_Orden_BL.Obtener_Cabecera(_Id_Registro)
                If Me.BE.Codigo_Estado <> "05" Then
                    If Me.BE.Codigo_Estado <> "10" Then
                        If Me.BE.Flag_Aprobado <> "S" Then
                            Dim frm As New Mensaje_Confirmacion
                            frm.Titulo = "Aprobar"
                            frm.Mensaje = "¿Desea aprobar la Orden de Compra N°: 001-" + Numero_Orden.ToString("0000000") & "?, si ha realizado cambios primero debe guardarlos"
                            frm.ShowDialog()
                            ' Approval goes ahead only when the dialog sets Tag to "1" and its
                            ' answer is True; any other outcome leaves the order unchanged without
                            ' a message.
                            If frm.Tag = "1" Then
                                If frm.Respuesta = True Then
                                    Dim Compra As String = "001-" & Numero_Orden.ToString("0000000")
                                    Dim frmM As New Motivo_Referencia
                                    frmM.Titulo = "Comentario"
                                    frmM.PWD = False
                                    frmM.ShowDialog()
                                    If frmM.Tag = "1" Then
                                        ' The comment typed in the second dialog is passed as the
                                        ' reference. The form closes only when Aprueba returns
                                        ' True; otherwise it stays open with an error alert.
                                        If TelviZo.BusinessLogic.Compra_Orden_BL.Aprueba(_Id_Registro, IdAuditoria, frmM.Referencia) = True Then
                                            AlertControl1.Show(Me, "Aprobado", "Se aprobo la Orden de Compra N°: " & Compra, "ok", My.Resources.Resources.ok)
                                            Me.Close()
                                        Else
                                            AlertControl1.Show(Me, "Error", "No se aprobo la Orden de Compra N°: " & Compra, "error", My.Resources.Resources.problema)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Orden de Compra atendida no se puede aprobar", "error", My.Resources.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "Una Orden de Compra anulada no se puede aprobar", "error", My.Resources.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
End Class
