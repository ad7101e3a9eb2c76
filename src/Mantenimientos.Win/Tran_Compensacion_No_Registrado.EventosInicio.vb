' Form for entering or editing one compensation detail line. On load, Inicio binds the person-type
' list, shows the partida, concepto and cuenta toggles according to app settings, and configures
' the general search through Validar. If BE already holds a cuenta, partida or concepto, the
' controls are filled from it. Otherwise they are filled from the IdPersona, Tipo_Persona and
' Ingreso_Egreso properties, which the caller must set before the form loads. The three toggles,
' the person-type combo and the two search boxes drive each other through change events, so the
' order of assignments in Inicio matters.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General

Partial Public Class Tran_Compensacion_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Public Property IdPersona As Integer
    Public Property Tipo_Persona As Integer
    Public Property Anio As Integer
    ''' <summary>
    ''' A non-empty Cuenta, Partida or Codigo_Concepto here puts the form in edit mode, both in
    ''' Inicio and in busAuxiliar_Actualizado.
    ''' </summary>
    Public Property BE As New Compensacion_BE.DetalleBE
    Public Property Ingreso_Egreso As String
    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()

    End Sub

    ''' <summary>
    ''' Both exit paths set Tag to "0" before closing, so code reading Tag sees the same value for
    ''' either.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()

    End Sub

    ''' <summary>
    ''' Each toggle re-runs Validar, so the general search always matches whichever option is
    ''' currently checked.
    ''' </summary>
    Private Sub btnPartida_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged
        Validar()
    End Sub

    Private Sub btnConcepto_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConcepto.CheckedChanged
        Validar()

    End Sub

    Private Sub btnCuenta_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCuenta.CheckedChanged

        Validar()

    End Sub

    Private Sub cbTipoAuxiliar_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        Cargar_Tipo_Auxiliar()
    End Sub
    Private Sub busAuxiliar_Actualizado(ByVal Valor As String) Handles busAuxiliar.Actualizado
        ' The analytic code is copied only in new-entry mode, so an edited line keeps its stored
        ' Analitico_Contable. The value comes from the first row of the auxiliary lookup table.
        If busAuxiliar.Codigo <> "" And _BE.Cuenta = "" And _BE.Partida = "" And _BE.Codigo_Concepto = 0 Then
            txtAnalitico.EditValue = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
        End If


    End Sub

    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        If busGeneral.Codigo <> "" Then
            Buscar()
        End If
    End Sub

    ''' <summary>
    ''' Checks the toggles in order partida, concepto, cuenta, and the first checked one wins. If
    ''' none is checked, the label, search type and filter stay as they were and only focus moves.
    ''' </summary>
    Public Sub Validar()

        If btnPartida.Checked Then
            lbGeneral.Text = "Partida: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partida
            ' Limits the search to expense partidas ('E') that have no child partidas, so only
            ' leaf entries can be chosen.
            busGeneral.Filtro = "a.ingreso_egreso='E' AND (SELECT COUNT(partida_padre) FROM m_partidas WHERE partida_padre=a.partida)=0"

        ElseIf btnConcepto.Checked Then
            lbGeneral.Text = "Concepto: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Concepto
            busGeneral.Filtro = ""

        ElseIf btnCuenta.Checked Then
            lbGeneral.Text = "Cuenta: "
            busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta
            ' Accounts are restricted to the form's Anio, non-automatic accounts and last-level
            ' accounts.
            busGeneral.Filtro = "a.anio='" & _Anio & "' AND ISNULL(flag_automatico,'N')<>'S' AND b.flag_ultimonivel='S'"
        End If
        busGeneral.Focus()
    End Sub
    Public Sub Cargar_Tipo_Auxiliar()
        busAuxiliar.TipoBusqueda = eBusqueda_Nuevo.Auxiliar
        ' Clearing the code forces a new auxiliary pick whenever the person type changes, because
        ' the old pick may not match the new filter.
        busAuxiliar.Filtro = "ISNULL(b.flag_multiple,'N')<>'S' AND a.tipo_persona='" & cbTipoAuxiliar.EditValue & "'"
        busAuxiliar.Codigo = ""
        busAuxiliar.Focus()

    End Sub

    Public Sub Inicio()

        Try
            cbTipoAuxiliar.Properties.DataSource = Varios_BL.Lista_CB_Tipo_Persona()

            If ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnPartida.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If ConfigurationManager.AppSettings("flag_utilizar_concepto") = "S" Then
                btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnConcepto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            If ConfigurationManager.AppSettings("flag_utilizar_cuenta") = "S" Then
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnCuenta.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' Validar runs once here so busGeneral has a search type even before any toggle's
            ' Checked is set below.
            Validar()
            If _BE.Cuenta <> "" Or _BE.Partida <> "" Or _BE.Codigo_Concepto <> 0 Then
                If _BE.Cuenta <> "" Then
                    ' Setting Checked raises CheckedChanged, which calls Validar and switches the
                    ' search type before the stored code is assigned to busGeneral.
                    btnCuenta.Checked = True
                    busGeneral.Codigo = _BE.Cuenta
                ElseIf _BE.Partida <> "" Then
                    btnPartida.Checked = True
                    busGeneral.Codigo = _BE.Partida

                ElseIf _BE.Codigo_Concepto <> 0 Then
                    btnConcepto.Checked = True
                    busGeneral.Codigo = CStr(_BE.Codigo_Concepto)
                End If


                txtGlosa.EditValue = _BE.Glosa

                ' Assigning the type can raise EditValueChanged, whose handler clears
                ' busAuxiliar.Codigo, so the person code is set only afterwards.
                cbTipoAuxiliar.EditValue = _BE.Tipo_Persona
                busAuxiliar.Codigo = CStr(_BE.IdPersona)
                txtAnalitico.EditValue = _BE.Analitico_Contable
                busCentroCostos.Codigo = _BE.Centro_Costo
                busDocumento.Codigo = _BE.Codigo_Documento
                txtDocumento.EditValue = _BE.Documento
                ' The textbox shows only the amount's magnitude. The debit or credit side is
                ' carried by rgDebeHaber.
                txtImporte.EditValue = Math.Abs(_BE.Importe)
                chAdelanto.EditValue = _BE.Adelanto
                rgDebeHaber.EditValue = _BE.DH
                busAnexo.Codigo = CStr(_BE.IdAnexo)


            Else
                cbTipoAuxiliar.EditValue = _Tipo_Persona
                busAuxiliar.Codigo = CStr(_IdPersona)
                ' For an income line the default side is set to "H". Any other value leaves the
                ' radio group at its designer default.
                If _Ingreso_Egreso = "I" Then
                    rgDebeHaber.EditValue = "H"
                End If
            End If


        Catch ex As Exception
            ' Any failure during setup is shown in an alert with the exception message, and the
            ' form stays open.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
