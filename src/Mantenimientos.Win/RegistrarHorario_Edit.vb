' Edits one weekly schedule record: for each of the seven days there are two time ranges (check
' box c, entry e, exit s; and check box rc, times i and f), each range turned on by its own check
' box. Loading the form runs Inicio, which either starts a blank record (IdRegistro = 0) or loads
' one through Horario_BL.Obtener and copies it onto the controls with PintarEdit. Grabar
' validates, copies the controls back into the shared BE with GrabarEdit, then inserts or updates
' depending on IdRegistro and closes the form only on success. Every check box handler goes
' through ValidaCheck, which enables its two time editors or disables and empties them.
Imports DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class RegistrarHorario_Edit

    ''' <summary>
    ''' Record shared by every method: replaced by the loaded object in edit mode and filled from
    ''' the controls by GrabarEdit just before saving.
    ''' </summary>
    Private BE As New Horario_BE
    ''' <summary>
    ''' Column list that Inicio builds and passes unchanged to Horario_BL.Obtener.
    ''' </summary>
    Dim _filtro As String

    ''' <summary>
    ''' Zero means a new record; any other value is the id to load and update. It must be set before
    ''' the form loads, because Load runs Inicio at once.
    ''' </summary>
    Public Property IdRegistro As Integer

    Public Property TBHorario As DataTable

    Public Sub ValidaUsuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' Three columns per day for all seven days (21 in all), then idauditoria; each entry
            ' carries its own leading comma.
            _filtro = ",lunract,lunring,lunrsal " &
                    ",marract,marring,marrsal " &
                    ",mieract,miering,miersal " &
                    ",jueract,juering,juersal " &
                    ",vieract,viering,viersal " &
                    ",sabract,sabring,sabrsal " &
                    ",domract,domring,domrsal,idauditoria "
            ' New record: status "01", and every check box is cleared so the time editors start
            ' disabled.
            If IdRegistro = 0 Then
                BE.CodigoEstado = "01"
                ActivaCheck()
            Else
                ' The loaded object replaces BE completely, so any value set on the earlier
                ' instance is lost.
                BE = Horario_BL.Obtener(IdRegistro, _filtro)

                txtHorario.EditValue = BE.Horario
                PintarEdit()
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try
            ' Returns without saving or showing any message when a validation rule set on the
            ' form's validation provider fails.
            If DxValidationProvider1.Validate = False Then Return
            ' The controls are copied into BE before the insert or update branch, so both paths
            ' send the same day and time values.
            BE.Horario = txtHorario.EditValue
            GrabarEdit()
            If IdRegistro = 0 Then
                ' An empty name blocks the insert; the warning shows and focus returns to the name
                ' box so the user can type it.
                If txtHorario.EditValue <> "" Then
                    If Horario_BL.NuevoHorario(BE) Then
                        AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Horario: " & txtHorario.EditValue, "Ok", My.Resources.ok)
                        ' The form closes only when the business layer reports success; on failure
                        ' it stays open with the user's input intact.
                        Me.Salir()
                    Else
                        AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                    End If
                Else : AlertControl1.Show(Me, "Aviso", "Debe ingresar Horario", "aviso", My.Resources.warning)
                    txtHorario.Focus()
                End If
            Else
                ' Updates always send status "02", overwriting whatever status was loaded with the
                ' record.
                BE.CodigoEstado = "02"
                If txtHorario.EditValue <> "" Then
                    If Horario_BL.ActualizarHorario(BE) Then
                        AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizo el Horario: " & txtHorario.EditValue, "Ok", My.Resources.ok)
                        Me.Salir()
                    Else
                        AlertControl1.Show(Me, "Error", "No se actualizo el registro", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Aviso", "Debe ingresar Horario", "aviso", My.Resources.warning)
                    txtHorario.Focus()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Unchecks all fourteen day boxes (seven per range). A box that actually changes state raises
    ''' CheckedChanged, so ValidaCheck disables and empties its time editors.
    ''' </summary>
    Public Sub ActivaCheck()
        cLunes.Checked = False
        cMartes.Checked = False
        cMiercoles.Checked = False
        cJueves.Checked = False
        cViernes.Checked = False
        cSabado.Checked = False
        cDomingo.Checked = False
        rcLunes.Checked = False
        rcMartes.Checked = False
        rcMiercoles.Checked = False
        rcJueves.Checked = False
        rcViernes.Checked = False
        rcSabado.Checked = False
        rcDomingo.Checked = False

    End Sub
    ''' <summary>
    ''' Check boxes are painted before the times. Their CheckedChanged handlers may run ValidaCheck
    ''' and empty the editors, but the loaded times written afterwards stay in place, even in
    ''' editors left disabled.
    ''' </summary>
    Public Sub PintarEdit()
        cLunes.EditValue = BE.LunAct
        cMartes.EditValue = BE.MarAct
        cMiercoles.EditValue = BE.MieAct
        cJueves.EditValue = BE.JueAct
        cViernes.EditValue = BE.VieAct
        cSabado.EditValue = BE.SabAct
        cDomingo.EditValue = BE.DomAct

        eLunes.EditValue = BE.LunIng
        eMartes.EditValue = BE.MarIng
        eMiercoles.EditValue = BE.MieIng
        eJueves.EditValue = BE.JueIng
        eViernes.EditValue = BE.VieIng
        eSabado.EditValue = BE.SabIng
        eDomingo.EditValue = BE.DomIng

        sLunes.EditValue = BE.LunSal
        sMartes.EditValue = BE.MarSal
        sMiercoles.EditValue = BE.MieSal
        sJueves.EditValue = BE.JueSal
        sViernes.EditValue = BE.VieSal
        sSabado.EditValue = BE.SabSal
        sDomingo.EditValue = BE.DomSal

        rcLunes.EditValue = BE.LunRact
        rcMartes.EditValue = BE.MarRAct
        rcMiercoles.EditValue = BE.MieRAct
        rcJueves.EditValue = BE.JueRAct
        rcViernes.EditValue = BE.VieRAct
        rcSabado.EditValue = BE.SabRAct
        rcDomingo.EditValue = BE.DomRAct

        iLunes.EditValue = BE.LunRIng
        iMartes.EditValue = BE.MarRIng
        iMiercoles.EditValue = BE.MieRIng
        iJueves.EditValue = BE.JueRIng
        iViernes.EditValue = BE.VieRIng
        iSabado.EditValue = BE.SabRIng
        iDomingo.EditValue = BE.DomRIng

        fLunes.EditValue = BE.LunRSal
        fMartes.EditValue = BE.MarRSal
        fMiercoles.EditValue = BE.MieRSal
        fJueves.EditValue = BE.JueRSal
        fViernes.EditValue = BE.VieRSal
        fSabado.EditValue = BE.SabRSal
        fDomingo.EditValue = BE.DomRSal
    End Sub
    ''' <summary>
    ''' Exact mirror of PintarEdit, control to BE field. A day whose box is unchecked had its
    ''' editors set to Nothing by ValidaCheck, so it is saved with Nothing times.
    ''' </summary>
    Public Sub GrabarEdit()

        BE.LunAct = cLunes.EditValue
        BE.MarAct = cMartes.EditValue
        BE.MieAct = cMiercoles.EditValue
        BE.JueAct = cJueves.EditValue
        BE.VieAct = cViernes.EditValue
        BE.SabAct = cSabado.EditValue
        BE.DomAct = cDomingo.EditValue

        BE.LunIng = eLunes.EditValue
        BE.MarIng = eMartes.EditValue
        BE.MieIng = eMiercoles.EditValue
        BE.JueIng = eJueves.EditValue
        BE.VieIng = eViernes.EditValue
        BE.SabIng = eSabado.EditValue
        BE.DomIng = eDomingo.EditValue

        BE.LunSal = sLunes.EditValue
        BE.MarSal = sMartes.EditValue
        BE.MieSal = sMiercoles.EditValue
        BE.JueSal = sJueves.EditValue
        BE.VieSal = sViernes.EditValue
        BE.SabSal = sSabado.EditValue
        BE.DomSal = sDomingo.EditValue

        BE.LunRact = rcLunes.EditValue
        BE.MarRAct = rcMartes.EditValue
        BE.MieRAct = rcMiercoles.EditValue
        BE.JueRAct = rcJueves.EditValue
        BE.VieRAct = rcViernes.EditValue
        BE.SabRAct = rcSabado.EditValue
        BE.DomRAct = rcDomingo.EditValue

        BE.LunRIng = iLunes.EditValue
        BE.MarRIng = iMartes.EditValue
        BE.MieRIng = iMiercoles.EditValue
        BE.JueRIng = iJueves.EditValue
        BE.VieRIng = iViernes.EditValue
        BE.SabRIng = iSabado.EditValue
        BE.DomRIng = iDomingo.EditValue

        BE.LunRSal = fLunes.EditValue
        BE.MarRSal = fMartes.EditValue
        BE.MieRSal = fMiercoles.EditValue
        BE.JueRSal = fJueves.EditValue
        BE.VieRSal = fViernes.EditValue
        BE.SabRSal = fSabado.EditValue
        BE.DomRSal = fDomingo.EditValue
    End Sub
    ''' <summary>
    ''' Shared rule for both ranges of every day: a checked box enables its entry and exit editors;
    ''' an unchecked one disables them and erases their values.
    ''' </summary>
    Public Sub ValidaCheck(dia As DevExpress.XtraEditors.CheckEdit, diaEntrada As DevExpress.XtraEditors.TimeEdit, diaSalida As DevExpress.XtraEditors.TimeEdit)
        If dia.Checked = True Then
            diaEntrada.Enabled = True
            diaSalida.Enabled = True
        Else
            diaEntrada.Enabled = False
            diaSalida.Enabled = False

            ' Clearing happens on every uncheck, so checking the box again gives empty editors,
            ' not the earlier times.
            diaEntrada.EditValue() = Nothing
            diaSalida.EditValue() = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Load is the only caller of Inicio, so the controls are filled once, when the form opens.
    ''' </summary>
    Private Sub RegistrarHorario_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Save and exit are both toolbar buttons; the save path closes the form itself on success
    ''' through Salir.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    ''' <summary>
    ''' The seven handlers for the first range pair each c box with its e (entry) and s (exit)
    ''' editors.
    ''' </summary>
    Private Sub cLunes_CheckedChanged(sender As Object, e As EventArgs) Handles cLunes.CheckedChanged
        ValidaCheck(cLunes, eLunes, sLunes)
    End Sub

    Private Sub cMartes_CheckedChanged(sender As Object, e As EventArgs) Handles cMartes.CheckedChanged
        ValidaCheck(cMartes, eMartes, sMartes)
    End Sub

    Private Sub cMiercoles_CheckedChanged(sender As Object, e As EventArgs) Handles cMiercoles.CheckedChanged
        ValidaCheck(cMiercoles, eMiercoles, sMiercoles)
    End Sub

    Private Sub cJueves_CheckedChanged(sender As Object, e As EventArgs) Handles cJueves.CheckedChanged
        ' The handler is the same ValidaCheck call as every other day.
        ValidaCheck(cJueves, eJueves, sJueves)

    End Sub

    Private Sub cViernes_CheckedChanged(sender As Object, e As EventArgs) Handles cViernes.CheckedChanged
        ValidaCheck(cViernes, eViernes, sViernes)
    End Sub

    Private Sub cSabado_CheckedChanged(sender As Object, e As EventArgs) Handles cSabado.CheckedChanged
        ValidaCheck(cSabado, eSabado, sSabado)
    End Sub

    Private Sub cDomingo_CheckedChanged(sender As Object, e As EventArgs) Handles cDomingo.CheckedChanged
        ValidaCheck(cDomingo, eDomingo, sDomingo)
    End Sub

    ''' <summary>
    ''' The second range follows the same pattern with rc boxes and their i and f editors.
    ''' </summary>
    Private Sub rcLunes_CheckedChanged(sender As Object, e As EventArgs) Handles rcLunes.CheckedChanged
        ValidaCheck(rcLunes, iLunes, fLunes)
    End Sub

    Private Sub rcMartes_CheckedChanged(sender As Object, e As EventArgs) Handles rcMartes.CheckedChanged
        ValidaCheck(rcMartes, iMartes, fMartes)
    End Sub

    Private Sub rcMiercoles_CheckedChanged(sender As Object, e As EventArgs) Handles rcMiercoles.CheckedChanged
        ValidaCheck(rcMiercoles, iMiercoles, fMiercoles)
    End Sub

    Private Sub rcJueves_CheckedChanged(sender As Object, e As EventArgs) Handles rcJueves.CheckedChanged
        ValidaCheck(rcJueves, iJueves, fJueves)
    End Sub

    Private Sub rcViernes_CheckedChanged(sender As Object, e As EventArgs) Handles rcViernes.CheckedChanged
        ValidaCheck(rcViernes, iViernes, fViernes)
    End Sub

    Private Sub rcSabado_CheckedChanged(sender As Object, e As EventArgs) Handles rcSabado.CheckedChanged
        ValidaCheck(rcSabado, iSabado, fSabado)
    End Sub

    Private Sub rcDomingo_CheckedChanged(sender As Object, e As EventArgs) Handles rcDomingo.CheckedChanged
        ' Sunday's second range, the last of the fourteen box and editor pairings.
        ValidaCheck(rcDomingo, iDomingo, fDomingo)
    End Sub
End Class
