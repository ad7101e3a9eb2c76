' Dialog that edits one detail line of a settlement held in BE, which the caller sets, along with
' the other public properties, before showing it. On Load, Inicio fills the person-type and
' bank-account lists. It then either loads BE's existing account, item or concept line into the
' controls or starts a blank line for IdPersona and Tipo_Persona. Validar reruns whenever a mode
' button toggles and sets what busGeneral searches and how it is filtered; Grabar relies on that
' setting to decide which of BE's three codes to fill. Grabar requires a code and a nonzero
' amount, copies the controls back into BE and closes with Tag "1", while both exit buttons close
' with Tag "0".
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms
Imports DevExpress.XtraWizard
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Liquidacion_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    ''' <summary>
    ''' The UC_Buscador_Nuevo fields are driven only through TipoBusqueda, Filtro, Codigo,
    ''' Descripcion and the Actualizado event.
    ''' </summary>
    Friend WithEvents busCentroCostos As UC_Buscador_Nuevo
    Friend WithEvents lbCC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgDebeHaber As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents busAuxiliar As UC_Buscador_Nuevo
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoAuxiliar As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAnalitico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPartida As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnConcepto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnCuenta As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents cbBancoCuenta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lbBancoCuenta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chIngreso As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Private to this form. It starts as an empty table with no columns, and each form instance
    ''' gets its own.
    ''' </summary>
    Dim TB_Banco_Cuenta As New DataTable

    ''' <summary>
    ''' IdPersona, Tipo_Persona and Anio read as 0, and Codigo_Moneda as Nothing, until the caller
    ''' sets them.
    ''' </summary>
    Public Property IdPersona() As Integer

    Public Property Tipo_Persona() As Integer

    ''' <summary>
    ''' Validar falls back to Now.Year when Anio is 0, so an unset year searches the current year's
    ''' accounts.
    ''' </summary>
    Public Property Anio() As Integer
    ''' <summary>
    ''' BE starts as a new DetalleBE when the form is built, before InitializeComponent runs, so it
    ''' is Nothing only if a caller assigns Nothing.
    ''' </summary>
    Public Property BE() As Liquidacion_BE.DetalleBE = New Liquidacion_BE.DetalleBE

    ''' <summary>
    ''' Grabar copies this into BE unchanged, and no control on the form edits it.
    ''' </summary>
    Public Property Codigo_Moneda() As String

    ''' <summary>
    ''' The WithEvents controls are Nothing until InitializeComponent runs, so no code may touch
    ''' them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing unless the designer adds a component that needs it. When
        ' disposing is False, which is the finalizer path, managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, so the form's own handle is still released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Inicio reads BE and the public properties here, so the caller must assign them before the
    ''' form is shown.
    ''' </summary>
    Private Sub Tran_Liquidacion_No_Registrado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" marks a cancel. Closing with the window's own close box sets no Tag, so it keeps
        ' whatever value it had before.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' A toggle fires CheckedChanged on both the item being unchecked and the item being checked,
    ''' and each call rebuilds the lookup from whichever buttons are checked at that moment.
    ''' </summary>
    Private Sub btnModo_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged, btnConcepto.CheckedChanged, btnCuenta.CheckedChanged
        Validar()
    End Sub

    ''' <summary>
    ''' Changing the person type clears the chosen person, and the filter leaves out persons flagged
    ''' as multiple.
    ''' </summary>
    Private Sub cbTipoAuxiliar_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Auxiliar
        busAuxiliar.Filtro = "ISNULL(a.flag_multiple,'N')<>'S' AND a.tipo_persona='" & cbTipoAuxiliar.EditValue & "'"
        busAuxiliar.Codigo = ""
    End Sub

    ' A deposit's bank account is chosen only for a line with a deposit.
    Private Sub chIngreso_EditValueChanged(sender As Object, e As EventArgs) Handles chIngreso.EditValueChanged
        ' Disabling the box does not clear its selection, and Grabar reads cbBancoCuenta whether
        ' or not it is enabled.
        cbBancoCuenta.Enabled = chIngreso.EditValue = "S"
    End Sub

    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        ' A gloss the user has already typed is never overwritten. In Inicio, BE.Glosa is assigned
        ' after busGeneral.Codigo, so a saved gloss replaces anything this handler fills.
        If busGeneral.Codigo <> "" AndAlso Trim(txtGlosa.Text) = "" Then txtGlosa.EditValue = busGeneral.Descripcion
    End Sub

    ''' <summary>What busGeneral looks up: an item (income with a deposit, expense otherwise), a concept, or a last-level account of the year.</summary>
    Sub Validar()
        ' The checks run in the order Partida, then Concepto, so with no button checked the lookup
        ' falls to Cuenta.
        If btnPartida.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Partida
            ' The filter takes chIngreso's value at the moment Validar runs, and toggling
            ' chIngreso alone does not call Validar.
            busGeneral.Filtro = "a.tipo='" & If(chIngreso.EditValue = "S", "I", "E") & "'"
        ElseIf btnConcepto.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Concepto
            busGeneral.Filtro = ""
        Else
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cuenta
            busGeneral.Filtro = "a.anio='" & If(Anio > 0, Anio, Now.Year) & "' AND ISNULL(a.flag_automatico,'N')<>'S' AND a.flag_ultimonivel='S'"
        End If
    End Sub

    ''' <summary>Shows the line given in BE (an account, item or concept already set), or a new line for the person of the settlement.</summary>
    Sub Inicio()
        Try
            cbTipoAuxiliar.Properties.DataSource = TelviZo.BusinessLogic.Varios_BL.Lista_CB_Tipo_Persona()
            TB_Banco_Cuenta = TelviZo.BusinessLogic.Cuenta_Banco_BL.Lista_CB("")
            cbBancoCuenta.Properties.DataSource = TB_Banco_Cuenta
            ' Doubling single quotes keeps the Select expression valid. Only the first matching
            ' row is used, and with no match the box is left unselected.
            For Each Fila As DataRow In TB_Banco_Cuenta.Select("codigo_banco='" & Replace(BE.Codigo_Banco, "'", "''") & "' AND cuenta_banco='" & Replace(BE.Cuenta_Banco, "'", "''") & "'")
                cbBancoCuenta.EditValue = Fila("indice")
                Exit For
            Next
            ' Any value other than "S", including Nothing, is shown as "N".
            chIngreso.EditValue = If(BE.Ingreso = "S", "S", "N")
            ' When more than one code is set, Cuenta wins over Partida and Partida wins over
            ' Codigo_Concepto.
            If BE.Cuenta <> "" Or BE.Partida <> "" Or BE.Codigo_Concepto <> 0 Then
                If BE.Cuenta <> "" Then
                    btnCuenta.Checked = True
                    Validar()
                    ' Validar has to run before Codigo is set, so that the code is looked up under
                    ' the matching TipoBusqueda.
                    busGeneral.Codigo = BE.Cuenta
                ElseIf BE.Partida <> "" Then
                    btnPartida.Checked = True
                    Validar()
                    busGeneral.Codigo = BE.Partida
                Else
                    btnConcepto.Checked = True
                    Validar()
                    busGeneral.Codigo = CStr(BE.Codigo_Concepto)
                End If
                txtGlosa.EditValue = BE.Glosa
                ' The person type is set before the person because changing the type clears
                ' busAuxiliar.Codigo, and the opposite order would erase the loaded person.
                cbTipoAuxiliar.EditValue = BE.Tipo_Persona
                busAuxiliar.Codigo = CStr(BE.IdPersona)
                txtAnalitico.EditValue = BE.Analitico_Contable
                busCentroCostos.Codigo = BE.Centro_Costo
                busDocumento.Codigo = BE.Codigo_Documento
                txtDocumento.EditValue = BE.Documento
                ' The sign is dropped here. The direction is carried by rgDebeHaber, so -50 is
                ' shown as 50 with BE.DH selected.
                txtImporte.EditValue = Math.Abs(BE.Importe)
                rgDebeHaber.EditValue = BE.DH
            Else
                ' A new line keeps whichever mode button is already checked.
                Validar()
                cbTipoAuxiliar.EditValue = Tipo_Persona
                busAuxiliar.Codigo = CStr(IdPersona)
                ' When chIngreso is not "S", the radio group keeps its existing value.
                If chIngreso.EditValue = "S" Then rgDebeHaber.EditValue = "H"
            End If
        Catch ex As Exception
            ' Any failure during loading only raises an alert, and the form stays open with
            ' whatever had been filled before the error.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Writes the line back into BE and closes with Tag "1", which the settlement's screen reads.</summary>
    Sub Grabar()
        If busGeneral.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir una cuenta, partida o concepto", "", My.Resources.problema)
            busGeneral.Focus()
            Exit Sub
        End If
        ' Val turns empty or Nothing into 0, so a blank amount is refused in the same way as 0.
        If Val(txtImporte.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el importe", "", My.Resources.problema)
            txtImporte.Focus()
            Exit Sub
        End If
        ' All three codes and names are cleared first, so BE ends with only the kind chosen now,
        ' even if it arrived with another kind.
        BE.Cuenta = "" : BE.Partida = "" : BE.Codigo_Concepto = 0
        BE.Cuenta_Nombre = "" : BE.Partida_Nombre = "" : BE.Concepto_Nombre = ""
        ' The branch follows the TipoBusqueda set by the last Validar call, not the button states.
        If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cuenta Then
            BE.Cuenta = busGeneral.Codigo
            BE.Cuenta_Nombre = busGeneral.Descripcion
        ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Partida Then
            BE.Partida = busGeneral.Codigo
            BE.Partida_Nombre = busGeneral.Descripcion
        Else
            ' Val reads the leading digits, so a code of "15" is stored as 15.
            BE.Codigo_Concepto = CInt(Val(busGeneral.Codigo))
            BE.Concepto_Nombre = busGeneral.Descripcion
        End If
        BE.Glosa = txtGlosa.EditValue
        BE.Tipo_Persona = Val(cbTipoAuxiliar.EditValue)
        BE.IdPersona = Val(busAuxiliar.Codigo)
        BE.Persona = busAuxiliar.Descripcion
        BE.Analitico_Contable = txtAnalitico.EditValue
        ' Appending "" turns a Nothing code into an empty string.
        BE.Centro_Costo = busCentroCostos.Codigo & ""
        BE.Codigo_Documento = busDocumento.Codigo & ""
        BE.Documento = txtDocumento.EditValue
        BE.Doc = busDocumento.Descripcion
        ' Only the magnitude is stored, and the direction stays in DH.
        BE.Importe = Math.Abs(CDec(txtImporte.EditValue))
        BE.DH = rgDebeHaber.EditValue
        BE.Codigo_Moneda = Codigo_Moneda
        ' Every line saved from this form is marked "S".
        BE.No_Registrado = "S"
        BE.Ingreso = chIngreso.EditValue
        BE.Codigo_Banco = "" : BE.Cuenta_Banco = ""
        ' With no bank account selected the filter becomes "indice=0". If no row matches, both
        ' bank fields stay empty; if several rows match, the last one wins.
        For Each Fila As DataRow In TB_Banco_Cuenta.Select("indice=" & Val(cbBancoCuenta.EditValue & ""))
            BE.Codigo_Banco = Fila("codigo_banco")
            BE.Cuenta_Banco = Fila("cuenta_banco")
        Next
        ' The Tag is set before Close so that it is already in place for the caller once the form
        ' shuts.
        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
