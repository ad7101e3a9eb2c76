' Saves a purchase document reception and prepares its provision. Grabar commits the grid edit and
' checks the header, the document number, the exchange rate, the detail rows, duplicates and the
' detraction flags. It then asks for confirmation, calls Grabar_Documento_Recepcion and passes BE
' to Nuevo or Actualiza depending on _Id_Registro. Grabar_Provision reloads the stored reception
' by _Id_Registro and copies it into BE_Prov. It calls Grabar_Voucher and then rebuilds the detail
' list.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class Tran_Documento_Recepcion_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each failed check shows an alert and exits, so nothing is saved until every check passes in
    ''' the order written.
    ''' </summary>
    Public Sub Grabar()
        Try
            ' Commits the cell still being edited so the checks below see its value.
            GridView2.UpdateCurrentRow()
            Actualizar_Labels()
            txtGlosa.Focus()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            ' A number of seven zeros counts as missing, the same as an empty value.
            If CStr(txtNumeroDocumento.EditValue) = "" Or txtNumeroDocumento.Text = "0000000" Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Documento", "error", My.Resources.problema)
                txtNumeroDocumento.Focus()
                Exit Sub
            End If
            ' Both an empty exchange rate and 0 are rejected.
            If txtTipoCambio.EditValue = Nothing Or txtTipoCambio.EditValue = 0.0 Then
                AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
                txtTipoCambio.Focus()
                Exit Sub
            End If

            ' At least one detail row is required.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar la Recepccion del Doc. Compra", "error", My.Resources.problema)
                Exit Sub
            End If

            ' A row fails only when importe and no_afecto are both zero. A row with importe 0 and
            ' no_afecto 50 passes. The first failing row stops the save.
            For Each dr As DataRow In TB.Rows
                If dr.Item("importe") = 0.0 And dr.Item("no_afecto") = 0.0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Importe o el monto no afecto", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            ' Looks for a reception with the same supplier, document type and number, skipping
            ' records whose codigo_estado is '05'. With a series the key is "serie-numero", so
            ' series F001 and number 0000123 give "F001-0000123". Without a series the number is
            ' used alone.
            Dim IdReg As Integer = Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, busDocumento.Codigo, IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text), "a.codigo_estado<>'05'")
            ' A new record (_Id_Registro 0) is rejected on any match. An edit passes only if the
            ' match is itself: editing 15 passes when the lookup returns 15 and fails when it
            ' returns 20.
            If IdReg > 0 Then
                If _Id_Registro = 0 Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                ElseIf _Id_Registro <> IdReg Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                End If
            End If

            ' When detraction is not checked, any row with flag_detraccion 'S' blocks the save.
            If chDetraccion.Checked = False Then
                Dim filas As DataRow() = TB.Select("flag_detraccion='S'")
                If filas.Length > 0 Then
                    AlertControl1.Show(Me, "Error", "Las Partidas ingresada estan sujetas a Detraccion, ingrese el monto de Detraccion", "error", My.Resources.problema)
                    Exit Sub
                End If
            End If

            Dim msgbox As New Mensaje_Confirmacion
            msgbox.Titulo = "Recepccion del Doc. Compra"
            msgbox.Mensaje = "¿Desea Generar la Recepccion del Doc. Compra?"
            msgbox.ShowDialog()

            ' Both Tag "1" and Respuesta True are needed; otherwise nothing is saved and the form
            ' stays open.
            If msgbox.Tag = "1" Then
                If msgbox.Respuesta = True Then

                    ' Runs before Nuevo or Actualiza, which are both handed BE.
                    Grabar_Documento_Recepcion()

                    ' _Id_Registro 0 inserts and any other value updates. The form closes only on
                    ' success, so after a failure the user can retry.
                    If _Id_Registro = 0 Then
                        If Documento_Recepcion_BL.Nuevo(BE) = True Then
                            AlertControl1.Show(Me, "Nueva Recepccion del Doc. Compra", "Se grabo la Recepccion del Doc. Compra", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Recepccion del Doc. Compra", "error", My.Resources.problema)
                        End If
                    Else
                        If Documento_Recepcion_BL.Actualiza(BE) = True Then
                            AlertControl1.Show(Me, "Recepccion del Doc. Compra Actualizado", "Se actualizo la Recepccion del Doc. Compra", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Recepccion del Doc. Compra", "error", My.Resources.problema)
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            ' Any exception is reported with its message and not rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills BE_Prov from the stored reception rather than from the form controls, except the
    ''' supplier identity taken from busProveedor. The accounting year, month and observation come
    ''' from the caller.
    ''' </summary>
    Sub Grabar_Provision(ByVal Anio_Contable As Integer, ByVal Mes_Contable As Integer, ByVal Obs_Procesado As String)
        Try

            ' BE is overwritten with the saved header, so the fields below mirror the stored
            ' record.
            BE = Documento_Recepcion_BL.Obtener_Cabecera(_Id_Registro)
            TB_Det = Documento_Recepcion_BL.Listar_Todos_Detalles(_Id_Registro)

            BE_Prov.IdAuditoria = 0
            BE_Prov.IdVoucher = IdVoucher
            BE_Prov.Codigo_Recepcion = BE.Codigo_Recepcion

            BE_Prov.Tipo_Persona = BE.Tipo_Persona
            BE_Prov.IdPersona = BE.IdPersona
            BE_Prov.Codigo_Documento = BE.Codigo_Documento
            BE_Prov.Documento = BE.Documento
            BE_Prov.IdProyecto = BE.IdProyecto
            BE_Prov.Fecha = BE.Fecha_Emision
            BE_Prov.Vencimiento = BE.Fecha_Vencimiento
            BE_Prov.Recepcion = BE.Fecha_Recepcion
            BE_Prov.Glosa = BE.Glosa
            ' Format returns text rounded to four decimals, so 3.72149 becomes "3.7215". The
            ' amounts below use "n" with two decimals, so 1234.567 becomes "1,234.57" where the
            ' culture groups with commas.
            BE_Prov.Tipo_Cambio = Format(BE.Tipo_Cambio, "n4")
            BE_Prov.Porcentaje_IGV = BE.Porcentaje_IGV
            BE_Prov.Tiene_Detraccion = BE.Tiene_Detraccion
            BE_Prov.Porcentaje_Detraccion = BE.Porcentaje_Detraccion
            BE_Prov.Codigo_Detraccion = BE.Codigo_Detraccion
            BE_Prov.Flag_Fondo_Garantia = BE.Flag_Fondo_Garantia
            BE_Prov.Porcentaje_Fondo_Garantia = BE.Porcentaje_Fondo_Garantia
            BE_Prov.Calculo_Manual = BE.Calculo_Manual

            ' Currency code "01" maps to "S". Every other code, including an empty one, maps to
            ' "$".
            If BE.Codigo_Moneda = "01" Then
                BE_Prov.Moneda = "S"
            Else
                BE_Prov.Moneda = "$"
            End If

            BE_Prov.Detraccion_Soles = Format(BE.Detraccion_Soles, "n")
            BE_Prov.Detraccion_Dolares = Format(BE.Detraccion_Dolares, "n")
            BE_Prov.Fondo_Garantia_Soles = Format(BE.Fondo_Garantia_Soles, "n")
            BE_Prov.Fondo_Garantia_Dolares = Format(BE.Fondo_Garantia_Dolares, "n")
            BE_Prov.Valor_Venta_Soles = Format(BE.Valor_Venta_Soles, "n")
            BE_Prov.Valor_Venta_Dolares = Format(BE.Valor_Venta_Dolares, "n")
            BE_Prov.IGV_Soles = Format(BE.IGV_Soles, "n")
            BE_Prov.IGV_Dolares = Format(BE.IGV_Dolares, "n")
            BE_Prov.No_Afecto_Soles = Format(BE.No_Afecto_Soles, "n")
            BE_Prov.No_Afecto_Dolares = Format(BE.No_Afecto_Dolares, "n")
            BE_Prov.Total_Soles = Format(BE.Total_Soles, "n")
            BE_Prov.Total_Dolares = Format(BE.Total_Dolares, "n")
            BE_Prov.Neto_Pagar_Soles = Format(BE.Neto_Pagar_Soles, "n")
            BE_Prov.Neto_Pagar_Dolares = Format(BE.Neto_Pagar_Dolares, "n")
            BE_Prov.Aplicar_Retencion = BE.Aplicar_Retencion
            BE_Prov.Porc_Renta = BE.Porc_Renta
            BE_Prov.Imp_Renta_Soles = BE.Imp_Renta_Soles
            BE_Prov.Imp_Renta_Dolares = BE.Imp_Renta_Dolares
            BE_Prov.Codigo_Moneda = BE.Codigo_Moneda
            BE_Prov.Forma_Pago = BE.Codigo_ForPag

            BE_Prov.Anio_Contable = Anio_Contable
            BE_Prov.Mes_Contable = Mes_Contable
            BE_Prov.Obs_Aprobado = Obs_Procesado
            ' The reference document fields are left blank and zero.
            BE_Prov.Codigo_Documento_Ref = ""
            BE_Prov.Numero_Documento_Ref = ""
            BE_Prov.IdProvision_Ref = 0

            BE_Prov.Programacion = BE.Fecha_Programacion
            BE_Prov.Flag_NoIGV = "N"

            ' Runs after the header fields of BE_Prov are set and before BE_Prov.Detalles is
            ' replaced below.
            Grabar_Voucher()

            Dim num As Integer = 0
            Dim lista_det As New List(Of Provision_BE.DetalleBE)
            For Each dr As DataRow In TB_Det.Rows
                Dim det As New Provision_BE.DetalleBE
                num = num + 1
                det.Secuencia = num
                det.DH = dr.Item("dh")
                det.Glosa = dr.Item("glosa")
                det.Importe_Soles = Format(dr.Item("importe_soles"), "n")
                det.Importe_Dolares = Format(dr.Item("importe_dolares"), "n")
                det.No_Afecto_Soles = Format(dr.Item("no_afecto_soles"), "n")
                det.No_Afecto_Dolares = Format(dr.Item("no_afecto_dolares"), "n")
                ' Trim removes padding around centro_costo, as it does for partida below.
                det.Centro_Costo = Trim(dr.Item("centro_costo"))
                det.Tipo_Calculo = dr.Item("tipo_calculo")
                det.Partida = Trim(dr.Item("partida"))
                det.Cantidad = dr.Item("cantidad")
                det.PU_Soles = dr.Item("pu_soles")
                det.PU_Dolares = dr.Item("pu_dolares")

                ' The concept is 0 and the account is empty for every line.
                det.Codigo_Concepto = 0
                det.Cuenta = ""
                ' Each line gets the identity number from the first row of busProveedor.Tabla. If
                ' that table has no rows, the exception is caught below.
                det.Analitico_Contable = busProveedor.Tabla.Rows(0).Item("numero_identidad")
                det.Tipo_Persona = BE.Tipo_Persona
                det.IdPersona = BE.IdPersona
                det.Codigo_Documento = ""
                det.Documento = ""
                det.Codigo_Banco_Ref = ""
                det.Cuenta_Banco_Ref = ""
                det.Transferencia = "N"
                det.Adelanto = "N"
                lista_det.Add(det)
            Next
            ' Replaces any earlier detail list; nothing is persisted here.
            BE_Prov.Detalles = lista_det

        Catch ex As Exception
            ' On an exception the method returns after the alert, leaving BE_Prov with whatever
            ' fields were set before the failure.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
