' Keeps the promotion-type form's discount options consistent as the user changes them: a
' day-range radio option unlocks its before/after day counts, the save button hands off to
' guardar, and seven discount-kind check boxes behave as a mutually exclusive group. Each kind's
' CheckedChanged handler has two mirrored branches. Checking disables the other six kinds and
' locks the percentage, minimum quantity and offer price editors, while unchecking re-enables
' every kind. Both branches rewrite those editors and the ticket maximum with fixed defaults. Only
' Global and Combos depart from that pattern, in the percentage, the ticket maximum, chkXDNI and
' the purchase quantity.
Partial Public Class TipoPromocionEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos"
    ''' <summary>
    ''' The before/after day counts are editable only while the range option is selected.
    ''' Deselecting clears them to an empty value so no stale counts stay in the editors.
    ''' </summary>
    Private Sub RangoOnomastico()
        ' The routine reads the option's current state instead of relying on which event called
        ' it, so one routine serves both transitions. CheckedChanged fires on deselection as well
        ' as selection, and that is how the Else branch gets to run.
        If rbRangoOnomastico.Checked Then
            txtCantDiasAntes.Enabled = True
            txtCantDiasDespues.Enabled = True
        Else
            txtCantDiasAntes.Enabled = False
            txtCantDiasDespues.Enabled = False
            ' The cleared day counts are String.Empty, not 0, unlike the numeric defaults that the
            ' discount-kind handlers below write into their editors.
            txtCantDiasAntes.EditValue = String.Empty
            txtCantDiasDespues.EditValue = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Both CheckedChanged and Click call the same routine. It only sets Enabled and values, so
    ''' running it twice for one selection leaves the same state.
    ''' </summary>
    Private Sub rbRangoOnomastico_CheckedChanged(sender As Object, e As EventArgs) Handles rbRangoOnomastico.CheckedChanged
        RangoOnomastico()
    End Sub

    Private Sub rbRangoOnomastico_Click(sender As Object, e As EventArgs) Handles rbRangoOnomastico.Click
        ' Click also fires when the option is already selected, so the routine re-runs and only
        ' re-enables the editors. Typed day counts survive that, because only the Else branch
        ' writes values.
        RangoOnomastico()
    End Sub

    ''' <summary>
    ''' Saving is passed straight to guardar; this handler adds no checks of its own.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        guardar()
    End Sub

    Private Sub rbMesOnomastico_CheckedChanged(sender As Object, e As EventArgs) Handles rbMesOnomastico.CheckedChanged

    End Sub


    ''' <summary>
    ''' This is one of seven kind handlers built to the same shape, and each one names the other six
    ''' kinds explicitly. Adding or removing a kind therefore means editing both branches of every
    ''' handler, or the new kind can stay enabled or checked alongside another.
    ''' </summary>
    Private Sub chkDescuentoDiferencial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDescuentoDiferencial.CheckedChanged
        ' Checking a kind disables every other kind, so at most one is ever checked. The Checked =
        ' False writes below therefore land on boxes that are already unchecked and raise no
        ' further CheckedChanged, which keeps these handlers from re-entering each other.
        If chkDescuentoDiferencial.Checked Then
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            ' Changing kind therefore takes two handler runs. Unchecking Diferencial runs the Else
            ' branch below and re-enables the siblings, and only then can the user check, say,
            ' chkManual, whose own If branch locks this box again.
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = False
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = False
            chkCombos.Checked = False
            chkCombos.Enabled = False
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = False
            chkManual.Checked = False
            chkManual.Enabled = False
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = False
            ' These are the defaults every kind resets to: minimum quantity 1, offer price 0 and
            ' percentage 0. The literals box as Double in EditValue, while the ticket maximum
            ' boxes as Integer.
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            ' A Diferencial promotion keeps the ticket maximum locked at 0 and chkXDNI disabled.
            ' chkXDNI's checked state is not written here, because only the Global handler writes
            ' it.
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
            chkXDNI.Enabled = False

        Else
            ' Unchecking re-enables every kind and restores the defaults. The sibling boxes are
            ' already unchecked, so clearing them again fires no handler.
            chkDescuentoSobreDescuento.Checked = False
            ' Each sibling gets Enabled back after being cleared, so with no kind checked all
            ' seven boxes are selectable again. That includes this one, whose Enabled no handler
            ' turns off while it is itself checked.
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = True
            chkManual.Checked = False
            chkManual.Enabled = True
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = True
            ' The three editors are re-enabled here and then receive the defaults on the next
            ' lines, so they open editable at percentage 0, minimum 1 and offer price 0.
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            ' Every uncheck path writes these defaults regardless of what was typed, so switching
            ' kinds discards entered prices, percentages and quantities.
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            ' With no kind checked, whether the ticket maximum is editable depends on which kind
            ' was unchecked last. After Diferencial, SobreDescuento, Manual, 2doProducto or
            ' 3Grupos it is enabled; after Global or Combos it is locked.
            txtCantTicketMaxGlobal.Enabled = True
            ' chkXDNI stays disabled on uncheck; only checking Global turns it on.
            chkXDNI.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler has the same two branches as the Diferencial handler with the roles of the two
    ''' boxes swapped, and it leaves an identical editor state on check and on uncheck.
    ''' </summary>
    Private Sub chkDescuentoSobreDescuento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDescuentoSobreDescuento.CheckedChanged
        If chkDescuentoSobreDescuento.Checked Then
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = False
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = False
            chkCombos.Checked = False
            chkCombos.Enabled = False
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = False
            chkManual.Checked = False
            chkManual.Enabled = False
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = False
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
            chkXDNI.Enabled = False
        Else
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = True
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = True
            chkManual.Checked = False
            chkManual.Enabled = True
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = True
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = True
            chkXDNI.Enabled = False
        End If
    End Sub


    Private Sub chkDescuentoGlobal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDescuentoGlobal.CheckedChanged
        If chkDescuentoGlobal.Checked Then
            ' Global is the only kind that keeps the percentage editable while checked.
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = False
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = False
            chkCombos.Checked = False
            chkCombos.Enabled = False
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = False
            chkManual.Checked = False
            chkManual.Enabled = False
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = False
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            ' The percentage stays editable here but is still reset to 0, so a user who checks
            ' Global starts from 0 and enters the value after checking, not before.
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            ' The ticket maximum stays editable while Global or Combos is checked; the other kinds
            ' lock it at 0.
            txtCantTicketMaxGlobal.Enabled = True
            ' Global also enables chkXDNI and checks it by default; every other handler leaves
            ' chkXDNI disabled.
            chkXDNI.Enabled = True
            ' chkXDNI is enabled first and then checked. While Global stays checked no other
            ' handler in this file can run to change chkXDNI, since every sibling kind is
            ' disabled.
            chkXDNI.Checked = True

        Else
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = True
            ' This box is already unchecked here, so the write changes nothing and raises no
            ' event.
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = True
            chkManual.Checked = False
            chkManual.Enabled = True
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = True
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            ' Unchecking Global locks the ticket maximum and clears chkXDNI. Combos also locks it
            ' on uncheck, while the remaining kinds re-enable it.
            txtCantTicketMaxGlobal.Enabled = False
            ' This is the only place chkXDNI is unchecked, and Global can only be left through
            ' this branch. So every path away from Global ends with chkXDNI cleared and locked,
            ' and later kinds only keep it disabled.
            chkXDNI.Enabled = False
            chkXDNI.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Worked trace from the state with no kind checked. Checking Combos leaves percentage 0,
    ''' minimum 1 and offer price 0 locked, ticket maximum 1 and purchase quantity 2 editable, and
    ''' chkXDNI disabled. Unchecking then gives percentage 0, minimum 1 and offer price 0 editable,
    ''' with ticket maximum 0 and purchase quantity 0 both locked.
    ''' </summary>
    Private Sub chkCombos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCombos.CheckedChanged
        If chkCombos.Checked Then
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = False
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = False
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = False
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = False
            chkManual.Checked = False
            chkManual.Enabled = False
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = False

            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = True
            ' txtCantCompra is enabled only here; no other handler in this file touches it.
            txtCantCompra.EditValue = 2
            txtCantCompra.Enabled = True
            ' This overwrites the 0 set four lines up, so a combo starts with purchase quantity 2
            ' and ticket maximum 1.
            txtCantTicketMaxGlobal.EditValue = 1
            chkXDNI.Enabled = False

        Else
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = True
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            ' This box is already unchecked when this branch runs, so writing False again changes
            ' nothing and raises no event.
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = True
            chkManual.Checked = False
            chkManual.Enabled = True
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = True
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
            ' Unchecking Combos puts the purchase quantity back to 0 and locks it, so the field is
            ' editable only while Combos is checked.
            txtCantCompra.EditValue = 0
            txtCantCompra.Enabled = False
            txtCantTicketMaxGlobal.EditValue = 0
            chkXDNI.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Manual, 2doProducto and 3Grupos follow the Diferencial template exactly. Only the order in
    ''' which they list their siblings differs, and since those sibling writes raise no events, the
    ''' order has no effect on the result.
    ''' </summary>
    Private Sub chkManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkManual.CheckedChanged
        If chkManual.Checked Then
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = False
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = False
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = False
            chkCombos.Checked = False
            chkCombos.Enabled = False
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = False
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = False

            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
            chkXDNI.Enabled = False
        Else
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = True
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = True
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = True
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = True
            chkXDNI.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler is identical in effect to the Manual handler, with chk2doProducto and chkManual
    ''' swapping roles in the sibling list.
    ''' </summary>
    Private Sub chk2doProducto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2doProducto.CheckedChanged
        If chk2doProducto.Checked Then
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = False
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = False
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = False
            chkCombos.Checked = False
            chkCombos.Enabled = False
            chkManual.Checked = False
            chkManual.Enabled = False
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = False

            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
            chkXDNI.Enabled = False
        Else
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = True
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chkManual.Checked = False
            chkManual.Enabled = True
            chk3Grupos.Checked = False
            chk3Grupos.Enabled = True
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = True
            chkXDNI.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler is also identical in effect to the Manual handler. chk3Grupos is the box each
    ''' of the other six handlers disables when checked, and here it disables each of them in turn.
    ''' </summary>
    Private Sub chk3Grupos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3Grupos.CheckedChanged
        If chk3Grupos.Checked Then
            txtPorcentaje.Enabled = False
            txtCantMinimo.Enabled = False
            txtPrefcioOferta.Enabled = False
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = False
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = False
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = False
            chkCombos.Checked = False
            chkCombos.Enabled = False
            chkManual.Checked = False
            chkManual.Enabled = False
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = False

            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtPorcentaje.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            txtCantTicketMaxGlobal.Enabled = False
            chkXDNI.Enabled = False
        Else
            chkDescuentoSobreDescuento.Checked = False
            chkDescuentoSobreDescuento.Enabled = True
            chkDescuentoGlobal.Checked = False
            chkDescuentoGlobal.Enabled = True
            chkDescuentoDiferencial.Checked = False
            chkDescuentoDiferencial.Enabled = True
            chkCombos.Checked = False
            chkCombos.Enabled = True
            chkManual.Checked = False
            chkManual.Enabled = True
            chk2doProducto.Checked = False
            chk2doProducto.Enabled = True
            txtPorcentaje.Enabled = True
            txtCantMinimo.Enabled = True
            txtPrefcioOferta.Enabled = True
            txtPorcentaje.EditValue = 0.0
            txtCantMinimo.EditValue = 1.0
            txtPrefcioOferta.EditValue = 0.0
            txtCantTicketMaxGlobal.EditValue = 0
            ' Leaving 3Grupos re-enables the ticket maximum at 0, so a following check of Global
            ' starts it at 0 and a following check of Combos starts it at 1.
            txtCantTicketMaxGlobal.Enabled = True
            chkXDNI.Enabled = False
        End If
    End Sub

#End Region

End Class
