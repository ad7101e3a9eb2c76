' Edits one promotion type in a form: on load it fills the controls from the record for Id, and on
' save it validates the controls, copies them into BE and stores the record. Id decides the path:
' 0 means a new record, saved with BL.nuevo, and any other value means an existing one, shown in
' the captions and saved with BL.actualizar. The three main kinds (onomástico, descuento and M x
' N) are kept apart by the Clik routines. Checking one kind unchecks the other two, and each
' routine enables, disables or resets the fields that belong to its kind. BE holds the record from
' loading through preparar to saving.
Imports BE = TelviZo.BusinessEntities
Imports BL = TelviZo.BusinessLogic
Imports DevExpress.XtraTab

Partial Public Class TipoPromocionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs once from the Load handler. It only reads into the controls, so for a new record the
    ''' controls keep their designer defaults except for the captions.
    ''' </summary>
    Public Sub inicio()
        Try
            If Id = 0 Then
                BL.traerPorID(Id)
                lblTipoPromo.Caption = "Tipo Promoción"
                Me.Text = "Tipo Promoción"
            Else
                ' For an existing record the loaded entity replaces BE. The controls below are
                ' then set from it, and preparar later writes into that same object before
                ' actualizar.
                BE = BL.traerPorID(Id)
                lblTipoPromo.Caption = "Tipo Promoción" & " (# " & Id & ")"
                Me.Text = "Tipo Promoción" & " (# " & Id & ")"

                chkOnomastico.EditValue = BE.Flag_Fecha_Onomastico
                txtGlosa.EditValue = BE.Glosa

                ' The onomástico subtype is matched as the strings "1", "2" and "3", while
                ' preparar writes the numbers 1, 2 and 3. Any other value leaves every radio
                ' button unchecked.
                Select Case BE.Idtipo_Onomastico
                    Case "1"
                        rbDiaOnomastico.Checked = True
                        Exit Select
                    Case "2"
                        rbMesOnomastico.Checked = True
                        Exit Select
                    Case "3"
                        rbRangoOnomastico.Checked = True
                        ' Zero counts mean no value, so the day boxes stay blank rather than
                        ' showing 0. Example: 0 days before and 5 after shows only
                        ' txtCantDiasDespues = 5.
                        If BE.Cantidad_Dias_Antes_Onomastico > 0 Then
                            txtCantDiasAntes.EditValue = BE.Cantidad_Dias_Antes_Onomastico
                        End If
                        If BE.Cantidad_Dias_Despues_Onomastico > 0 Then
                            txtCantDiasDespues.EditValue = BE.Cantidad_Dias_Despues_Onomastico
                        End If
                        Exit Select
                End Select

                ' The same zero-means-blank rule applies to the ticket and item limits.
                If BE.Cantidad_Ticket_Maximo > 0 Then
                    txtCantTicketMax.EditValue = BE.Cantidad_Ticket_Maximo
                End If

                If BE.Onomastico_Cantidad_Items_Maximo > 0 Then
                    txtItemMax.EditValue = BE.Onomastico_Cantidad_Items_Maximo
                End If

                ' The check editors hold "S"/"N" style values rather than Booleans, which is why
                ' they are compared with "S" and "N" below.
                chkDescuento.EditValue = BE.Flag_Descuento
                chkDescuentoDiferencial.EditValue = BE.flag_descuento_diferencial
                chkDescuentoSobreDescuento.EditValue = BE.flag_descuento_sobre_descuento
                chkDescuentoGlobal.EditValue = BE.flag_descuento_global
                chkCombos.EditValue = BE.flag_descuento_combo
                chkManual.EditValue = BE.flag_descuento_manual
                chk2doProducto.EditValue = BE.flag_descuento_2do_producto
                chk3Grupos.EditValue = BE.flag_descuento_3grupos
                txtPorcentaje.EditValue = BE.Porc_Descuento_Minimo
                txtCantMinimo.EditValue = BE.Cantidad_Minima_Unidades
                txtPrefcioOferta.EditValue = BE.Precio_Oferta
                chkReferente.EditValue = BE.flag_descuento_referencial

                ' For discount records the ticket limit belongs in the global box, so it is moved
                ' there and the onomástico box is zeroed. Example: Cantidad_Ticket_Maximo = 3 with
                ' Flag_Descuento "S" and flag_descuento_global "N" gives txtCantTicketMaxGlobal =
                ' 3 and txtCantTicketMax = 0.
                If chkDescuentoGlobal.EditValue = "S" Then
                    txtCantTicketMaxGlobal.EditValue = BE.Cantidad_Ticket_Maximo
                    txtCantTicketMax.EditValue = 0
                Else
                    If chkDescuento.EditValue = "S" And chkDescuentoGlobal.EditValue = "N" Then
                        txtCantTicketMaxGlobal.EditValue = BE.Cantidad_Ticket_Maximo
                        txtCantTicketMax.EditValue = 0
                    End If
                End If

                ' The M x N fields and the DNI flag are loaded for every record, whatever its
                ' kind.
                chkMxN.EditValue = BE.Flag_mxn
                txtCantCompra.EditValue = BE.Cantidad_Compra
                txtCantPago.EditValue = BE.Cantidad_Pago
                chkXDNI.EditValue = BE.FLAG_X_DNI
            End If
        Catch ex As Exception
            ' Any failure while loading is reported in an alert with the exception text, and the
            ' form stays open with whatever was filled so far.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the steps in order: validate, copy the controls into BE, then insert or update.
    ''' </summary>
    Public Sub guardar()
        Try
            ' validar returns True when any check failed, so True here means stop without saving.
            If validar() Then Exit Sub
            preparar()
            If Id = 0 Then
                ' Tag is set to "1" and the form closed only when nuevo or actualizar returns
                ' True. On False the form stays open with no message.
                If BL.nuevo(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se guardaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                End If
            Else
                If BL.actualizar(BE) Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Tag = "1"
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Returns True on failure, the reverse of a usual validator. Every check runs even after one
    ''' has failed, so the user can get several alerts, and focus ends on the control of the last
    ''' failed check.
    ''' </summary>
    Public Function validar() As Boolean
        Dim flag As Boolean = False

        ' A blank glosa fails whatever kind of promotion is chosen.
        If txtGlosa.EditValue = Nothing Or txtGlosa.EditValue = String.Empty Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar Glosa.", "", My.Resources.problema)
            flag = True
            txtGlosa.Focus()
        End If

        ' At least one of the three main kinds must be checked. The Clik routines normally leave
        ' at most one of them checked.
        If chkDescuento.Checked = False And chkMxN.Checked = False And chkOnomastico.Checked = False Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Tipo de Promoción.", "", My.Resources.problema)
            flag = True
            chkOnomastico.Focus()
        End If

        If chkOnomastico.Checked = True Then
            If rbDiaOnomastico.Checked = False And rbMesOnomastico.Checked = False And rbRangoOnomastico.Checked = False Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar una Fecha de Onomástico.", "", My.Resources.problema)
                flag = True
                chkOnomastico.Focus()
            End If

            If rbRangoOnomastico.Checked = True Then
                ' A day range fails only when the days before, the days after and the ticket limit
                ' are all empty; any one of them is enough to pass.
                If txtCantDiasDespues.EditValue = Nothing And txtCantDiasAntes.EditValue = Nothing And txtCantTicketMax.EditValue = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Ingrese una Cantidad para el rango del Onomástico.", "", My.Resources.problema)
                    flag = True
                    txtCantDiasAntes.Focus()
                End If
            End If
        End If

        If chkDescuento.Checked Then
            ' Empty boxes are skipped and only negative values are refused, so zero is accepted
            ' for the percentage, the minimum quantity and the offer price.
            If Not txtPorcentaje.EditValue.ToString.Length = 0 Then
                If CDec(txtPorcentaje.EditValue.ToString) < 0 Then
                    AlertControl1.Show(Me, "Denegado", "Porcentaje Desc. no puede ser Negativo", "", My.Resources.problema)
                    flag = True
                    txtPorcentaje.Focus()
                End If
            End If

            If Not txtCantMinimo.EditValue.ToString.Length = 0 Then
                If CDec(txtCantMinimo.EditValue.ToString) < 0 Then
                    AlertControl1.Show(Me, "Denegado", "Cant. Mínima no puede ser negativo", "", My.Resources.problema)
                    flag = True
                    txtCantMinimo.Focus()
                End If
            End If

            If Not txtPrefcioOferta.EditValue.ToString.Length = 0 Then
                If CDec(txtPrefcioOferta.EditValue.ToString) < 0 Then
                    AlertControl1.Show(Me, "Denegado", "Precio Oferta no puede ser negativo", "", My.Resources.problema)
                    flag = True
                    txtPrefcioOferta.Focus()
                End If
            End If
        End If

        ' M x N needs both the bought quantity (M) and the paid quantity (N) to be entered.
        If chkMxN.Checked Then
            If txtCantCompra.EditValue.ToString = String.Empty Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Cant. Compra(M)", "", My.Resources.problema)
                flag = True
                txtCantCompra.Focus()
            End If

            If txtCantPago.EditValue.ToString = String.Empty Then
                AlertControl1.Show(Me, "Denegado", "Ingrese Cant. Pago(N)", "", My.Resources.problema)
                flag = True
                txtCantPago.Focus()
            End If
        End If


        ' Combos reuse txtCantCompra as the number of items, limited to 2 through 4. Example: 5
        ' fails and 3 passes.
        If chkCombos.Checked Then
            If txtCantCompra.EditValue < 2 Or txtCantCompra.EditValue > 4 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar un valor entre 2 y 4.", "", My.Resources.problema)
                flag = True
                txtCantCompra.Focus()
            End If
        End If

        Return flag
    End Function

    ''' <summary>
    ''' Copies the form into BE. Every field that depends on the kind is first reset to Nothing or
    ''' 0, so values from an earlier load or an earlier kind do not carry over. The blocks then fill
    ''' fields in a fixed order: onomástico, then descuento, then M x N, with M x N last.
    ''' </summary>
    Public Sub preparar()
        BE.IdTipo_Promocion = Id
        BE.Tipo_Promocion = Nothing
        BE.Flag_Fecha_Onomastico = Nothing
        BE.flag_descuento_combo = Nothing
        BE.Flag_Descuento = Nothing
        BE.Flag_mxn = Nothing
        BE.Idtipo_Onomastico = 0
        BE.Cantidad_Compra = 0
        BE.Cantidad_Pago = 0
        BE.Cantidad_Dias_Despues_Onomastico = 0
        BE.Cantidad_Dias_Antes_Onomastico = 0
        BE.Cantidad_Ticket_Maximo = 0
        BE.Porc_Descuento_Minimo = 0
        BE.Cantidad_Minima_Unidades = 0
        BE.Cantidad_Dias_Despues_Onomastico = 0
        BE.Cantidad_Dias_Antes_Onomastico = 0
        BE.Cantidad_Ticket_Maximo = 0
        BE.Idtipo_Onomastico = 0
        ' Glosa is the only value taken as entered for every kind.
        BE.Glosa = txtGlosa.EditValue
        BE.Precio_Oferta = 0

        If chkOnomastico.Checked = True Then
            BE.Tipo_Promocion = "Onomástico"
            BE.Flag_Fecha_Onomastico = chkOnomastico.EditValue
            If rbDiaOnomastico.Checked = True Then
                BE.Idtipo_Onomastico = 1
            End If
            If rbMesOnomastico.Checked = True Then
                BE.Idtipo_Onomastico = 2
            End If
            ' Only a day range carries the days before and after. Day and month subtypes keep them
            ' at the 0 set above.
            If rbRangoOnomastico.Checked = True Then
                BE.Idtipo_Onomastico = 3
                If txtCantDiasAntes.EditValue <> Nothing Then
                    BE.Cantidad_Dias_Antes_Onomastico = txtCantDiasAntes.EditValue
                End If

                If txtCantDiasDespues.EditValue <> Nothing Then
                    BE.Cantidad_Dias_Despues_Onomastico = txtCantDiasDespues.EditValue
                End If
            End If

            If txtCantTicketMax.EditValue <> Nothing Then
                BE.Cantidad_Ticket_Maximo = txtCantTicketMax.EditValue
            End If

            If txtItemMax.EditValue <> Nothing Then
                BE.Onomastico_Cantidad_Items_Maximo = txtItemMax.EditValue
            End If

            If txtPorcentaje.EditValue <> Nothing Then
                BE.Porc_Descuento_Minimo = txtPorcentaje.EditValue
            End If
        End If

        ' In this ElseIf chain the first checked subtype wins. Example: with both Diferencial and
        ' Combos checked, the record is "Descuento Diferencial" and the combo ticket limit and
        ' quantity are not copied. Without any subtype it is plain "Descuento".
        If chkDescuento.Checked = True Then

            If chkDescuentoDiferencial.Checked = True Then
                BE.Tipo_Promocion = "Descuento Diferencial"
            ElseIf chkDescuentoSobreDescuento.Checked = True Then
                BE.Tipo_Promocion = "Descuento Sobre Descuento"
            ElseIf chkCombos.Checked = True Then
                BE.Tipo_Promocion = "Descuento Combos"
                ' A zero global ticket limit leaves Cantidad_Ticket_Maximo at the 0 from the
                ' reset. For combos the quantity is copied only together with a nonzero limit.
                If txtCantTicketMaxGlobal.EditValue <> 0 Then
                    BE.Cantidad_Ticket_Maximo = txtCantTicketMaxGlobal.EditValue
                    BE.Cantidad_Compra = txtCantCompra.EditValue
                End If
            ElseIf chkDescuentoGlobal.Checked = True Then
                BE.Tipo_Promocion = "Descuento Global"
                If txtCantTicketMaxGlobal.EditValue <> 0 Then
                    BE.Cantidad_Ticket_Maximo = txtCantTicketMaxGlobal.EditValue
                End If
            ElseIf chkManual.Checked = True Then
                BE.Tipo_Promocion = "Descuento Manual"
            ElseIf chk2doProducto.Checked = True Then
                BE.Tipo_Promocion = "Descuento 2do Producto"
            ElseIf chk3Grupos.Checked = True Then
                BE.Tipo_Promocion = "Descuento 3Grupos"
            ElseIf chkReferente.Checked = True Then
                BE.Tipo_Promocion = "Descuento Referencial"
            Else
                BE.Tipo_Promocion = "Descuento"
                If txtCantTicketMaxGlobal.EditValue <> 0 Then
                    BE.Cantidad_Ticket_Maximo = txtCantTicketMaxGlobal.EditValue
                End If
            End If


            ' Every discount subtype flag is stored as it stands, even though only one name was
            ' chosen for Tipo_Promocion.
            BE.Flag_Descuento = chkDescuento.EditValue
            BE.flag_descuento_diferencial = chkDescuentoDiferencial.EditValue
            BE.flag_descuento_sobre_descuento = chkDescuentoSobreDescuento.EditValue
            BE.flag_descuento_global = chkDescuentoGlobal.EditValue
            BE.flag_descuento_combo = chkCombos.EditValue
            BE.flag_descuento_manual = chkManual.EditValue
            BE.flag_descuento_2do_producto = chk2doProducto.EditValue
            BE.flag_descuento_3grupos = chk3Grupos.EditValue
            BE.flag_descuento_referencial = chkReferente.EditValue
            BE.FLAG_X_DNI = chkXDNI.EditValue
            If txtPorcentaje.EditValue.ToString() <> "" Then BE.Porc_Descuento_Minimo = txtPorcentaje.EditValue
            If txtPorcentaje.EditValue.ToString() <> "" Then BE.Cantidad_Minima_Unidades = txtCantMinimo.EditValue
            If txtPorcentaje.EditValue.ToString() <> "" Then BE.Precio_Oferta = txtPrefcioOferta.EditValue
        End If

        ' This block runs last, so if M x N is checked it overwrites the type name and clears the
        ' onomástico flag set above.
        If chkMxN.Checked Then
            BE.Flag_Fecha_Onomastico = Nothing
            BE.Flag_mxn = chkMxN.EditValue
            BE.Tipo_Promocion = "Compre M pague N"
            BE.Cantidad_Compra = txtCantCompra.EditValue
            BE.Cantidad_Pago = txtCantPago.EditValue
        End If

        ' New records start with state code "01". Existing records keep the state code they were
        ' loaded with.
        If Id = 0 Then
            BE.codigo_estado = "01"
        End If

    End Sub

    ''' <summary>
    ''' Loading the form fills the controls through inicio.
    ''' </summary>
    Private Sub TipoPromocionEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Both Click and CheckedChanged call the same routine, so one user click can run it twice. The
    ''' routines only set states and values, so running one again gives the same result.
    ''' </summary>
    Private Sub chkOnomastico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnomastico.CheckedChanged
        ClikOnomastico()
    End Sub

    Private Sub chkOnomastico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnomastico.Click
        ClikOnomastico()
    End Sub

    Private Sub chkDescuento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDescuento.Click
        ClikDescuento()
    End Sub

    Private Sub chkMxN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMxN.Click
        ClikMxN()
    End Sub

    ''' <summary>
    ''' Unchecking the other two kinds raises their CheckedChanged handlers, which run their own
    ''' unchecked branches and disable and clear their fields.
    ''' </summary>
    Private Sub ClikMxN()
        If chkMxN.Checked = True Then
            chkOnomastico.Checked = False
            chkDescuento.Checked = False
            txtCantCompra.Enabled = True
            txtCantPago.Enabled = True
            ' The discount values are blanked because they do not apply to M x N.
            txtPorcentaje.EditValue = String.Empty
            txtCantMinimo.EditValue = String.Empty
            txtPrefcioOferta.EditValue = String.Empty
        Else
            txtCantCompra.Enabled = False
            txtCantPago.Enabled = False
            txtCantCompra.EditValue = String.Empty
            txtCantPago.EditValue = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Unchecking Onomástico and M x N first lets their handlers clear their fields before the
    ''' defaults below are set. Example: ClikOnomastico blanks txtPorcentaje, then this routine sets
    ''' it to 0.0 and txtCantMinimo to 1.0.
    ''' </summary>
    Private Sub ClikDescuento()
        If chkDescuento.Checked = True Then
            chkOnomastico.Checked = False
            chkMxN.Checked = False
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            chkDescuentoDiferencial.Enabled = True
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoGlobal.Enabled = True
            chkManual.Enabled = True
            chkCombos.Enabled = True
            chk2doProducto.Enabled = True
            chk3Grupos.Enabled = True
            chkReferente.Enabled = True
            ' These defaults make a new discount start at a minimum of one unit, with zero
            ' percentage, zero price and no ticket limit.
            txtCantMinimo.EditValue = 1.0
            txtCantCompra.EditValue = 0.0
            txtCantPago.EditValue = 0.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = True

        Else
            ' Unchecking Discount disables every subtype and zeroes its values. Subtype checks
            ' that were ticked stay ticked but are no longer editable.
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            chkDescuentoDiferencial.Enabled = False
            chkDescuentoSobreDescuento.Enabled = False
            chkDescuentoGlobal.Enabled = False
            chkManual.Enabled = False
            chkCombos.Enabled = False
            chk2doProducto.Enabled = False
            chk3Grupos.Enabled = False
            chkReferente.Enabled = False
            txtPrefcioOferta.Enabled = False
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 0.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The three-way exclusion works the same way here. Unchecking Onomástico clears the radio
    ''' choice and the range, ticket, item and percentage boxes so that none of them reach preparar.
    ''' </summary>
    Private Sub ClikOnomastico()
        If chkOnomastico.Checked = True Then
            chkDescuento.Checked = False
            chkMxN.Checked = False
            rbDiaOnomastico.Enabled = True
            rbMesOnomastico.Enabled = True
            rbRangoOnomastico.Enabled = True
            txtCantTicketMax.Enabled = True
            txtItemMax.Enabled = True
            txtPorcentaje.Enabled = True
        Else
            rbDiaOnomastico.Enabled = False
            rbMesOnomastico.Enabled = False
            rbRangoOnomastico.Enabled = False
            rbDiaOnomastico.Checked = False
            rbMesOnomastico.Checked = False
            rbRangoOnomastico.Checked = False
            txtCantDiasAntes.EditValue = String.Empty
            txtCantDiasDespues.EditValue = String.Empty
            txtCantTicketMax.EditValue = String.Empty
            txtItemMax.EditValue = String.Empty
            txtCantTicketMax.Enabled = False
            txtItemMax.Enabled = False
            txtPorcentaje.EditValue = String.Empty
            txtPorcentaje.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' This CheckedChanged handler also fires when another routine sets chkDescuento in code, which
    ''' keeps the fields in step with the checkbox.
    ''' </summary>
    Private Sub chkDescuento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDescuento.CheckedChanged
        ClikDescuento()
    End Sub

    ''' <summary>
    ''' This handler also fires when ClikDescuento or ClikOnomastico unchecks chkMxN, which disables
    ''' and clears the M x N quantities.
    ''' </summary>
    Private Sub chkMxN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMxN.CheckedChanged
        ClikMxN()
    End Sub
End Class
