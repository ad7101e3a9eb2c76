' This dialog edits one detail line of a bank-account movement, held in a
' Movimiento_Cuenta_Banco_BE.DetalleBE. The caller sets BE before showing the form, or, for a new
' line, sets Fecha, Glosa, IdPersona, Tipo_Persona and Ingreso_Egreso. Load calls Inicio to fill
' the controls, and Grabar copies the controls back into that same DetalleBE. The three toolbar
' check items choose whether busGeneral searches accounts, items or concepts, and Validar rebuilds
' its search type and filter from that choice. Tag reports the outcome: "1" after Grabar, "0"
' after either exit control, and unchanged if the window is closed any other way.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Movimiento_Cuenta_Banco_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field attaches any handlers declared with Handles for it, so these
    ''' controls raise events only after InitializeComponent sets them.
    ''' </summary>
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
    ''' <summary>
    ''' Validar tests btnPartida first, then btnConcepto, and treats any other state as the account
    ''' search, including the case where none of the three is checked.
    ''' </summary>
    Friend WithEvents btnPartida As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnConcepto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnCuenta As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaVenc As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busAnexo As UC_Buscador_Nuevo

    ''' <summary>
    ''' These fields are read only on the new-line path of Inicio, when BE carries no account, item
    ''' or concept; Grabar never writes them back.
    ''' </summary>
    Private _IdPersona As Integer
    Private _Tipo_Persona As Integer
    Private _Glosa As String
    ''' <summary>
    ''' _BE starts as a new DetalleBE rather than Nothing, so code can set its members without
    ''' creating it first.
    ''' </summary>
    Private _BE As New Movimiento_Cuenta_Banco_BE.DetalleBE
    ''' <summary>
    ''' A Date left at its default has Year 1, so the Year &gt; 1 tests treat it as unset and fall
    ''' back to today.
    ''' </summary>
    Private _Fecha As Date
    ''' <summary>
    ''' Only "I" counts as income; any other value, including Nothing, gets the expense filter in
    ''' Validar and leaves the debit/credit choice alone in Inicio.
    ''' </summary>
    Private _Ingreso_Egreso As String

    ''' <summary>
    ''' InitializeComponent must run first: every WithEvents control above stays Nothing until it
    ''' creates them, so touching a control earlier fails.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing when no designer component needs a container. disposing is
        ' False on the finalizer path, where managed components must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even without components, so the form and its child controls
        ' are still released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Grabar writes into whatever object this holds at that moment, so the caller sees the edits
    ''' through its own reference. It must be set before Load, because Inicio reads it only once.
    ''' </summary>
    Public Property BE As Movimiento_Cuenta_Banco_BE.DetalleBE
        Get
            Return _BE
        End Get
        Set(value As Movimiento_Cuenta_Banco_BE.DetalleBE)
            _BE = value
        End Set
    End Property
    Public Property Fecha As Date
        Get
            Return _Fecha
        End Get
        Set(value As Date)
            _Fecha = value
        End Set
    End Property
    Public Property Glosa As String
        Get
            Return _Glosa
        End Get
        Set(value As String)
            _Glosa = value
        End Set
    End Property
    Public Property IdPersona As Integer
        Get
            Return _IdPersona
        End Get
        Set(value As Integer)
            _IdPersona = value
        End Set
    End Property
    Public Property Ingreso_Egreso As String
        Get
            Return _Ingreso_Egreso
        End Get
        Set(value As String)
            _Ingreso_Egreso = value
        End Set
    End Property
    Public Property Tipo_Persona As Integer
        Get
            Return _Tipo_Persona
        End Get
        Set(value As Integer)
            _Tipo_Persona = value
        End Set
    End Property

    ''' <summary>
    ''' Inicio runs once, when the form loads, so any property set after the form is shown is not
    ''' displayed.
    ''' </summary>
    Private Sub Tran_Movimiento_Cuenta_Banco_No_Registrado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' "0" lets the caller tell a cancel from a save; cmdSalir below does the same.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on every change to any of the three items, so busGeneral always follows the
    ''' current choice.
    ''' </summary>
    Private Sub btnModo_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartida.CheckedChanged, btnConcepto.CheckedChanged, btnCuenta.CheckedChanged
        Validar()
    End Sub

    Private Sub cbTipoAuxiliar_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoAuxiliar.EditValueChanged
        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Auxiliar
        ' The filter leaves out persons flagged as multiple and keeps only the chosen person type.
        ' Clearing Codigo drops a person picked under the previous type.
        busAuxiliar.Filtro = "ISNULL(a.flag_multiple,'N')<>'S' AND a.tipo_persona='" & cbTipoAuxiliar.EditValue & "'"
        busAuxiliar.Codigo = ""
    End Sub

    Private Sub busGeneral_Actualizado(Valor As String) Handles busGeneral.Actualizado
        ' The chosen item's description becomes the gloss only while the gloss is blank, so text
        ' the user typed is never overwritten.
        If busGeneral.Codigo <> "" AndAlso Trim(txtGlosa.Text) = "" Then txtGlosa.EditValue = busGeneral.Descripcion
    End Sub

    ''' <summary>What busGeneral looks up: an item of the movement's kind, a concept, or a last-level account of the year.</summary>
    Sub Validar()
        If btnPartida.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Partida
            ' Any value other than "I" selects "E" items.
            busGeneral.Filtro = "a.tipo='" & If(_Ingreso_Egreso = "I", "I", "E") & "'"
        ElseIf btnConcepto.Checked Then
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Concepto
            busGeneral.Filtro = ""
        Else
            busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cuenta
            ' The year comes from BE's issue date, not from the date control. For example, a
            ' Fecha_Emision still at 0001-01-01 gives Now.Year. Automatic accounts are excluded,
            ' and only last-level accounts are offered.
            busGeneral.Filtro = "a.anio='" & If(_BE.Fecha_Emision.Year > 1, _BE.Fecha_Emision.Year, Now.Year) & "' AND ISNULL(a.flag_automatico,'N')<>'S' AND a.flag_ultimonivel='S'"
        End If
    End Sub

    ''' <summary>Shows the line given in BE (an account, item or concept already set), or a new line for the person of the movement.</summary>
    Sub Inicio()
        Try
            cbTipoAuxiliar.Properties.DataSource = TelviZo.BusinessLogic.Varios_BL.Lista_CB_Tipo_Persona()
            ' Precedence is account, then item, then concept. A BE with Cuenta "" and Partida set
            ' opens in item mode, even if Codigo_Concepto is nonzero.
            If _BE.Cuenta <> "" Or _BE.Partida <> "" Or _BE.Codigo_Concepto <> 0 Then
                If _BE.Cuenta <> "" Then
                    btnCuenta.Checked = True
                    ' Validar must set the search type before Codigo is assigned, so the code is
                    ' looked up as the right kind of entry. The same order holds in the two
                    ' branches below.
                    Validar()
                    busGeneral.Codigo = _BE.Cuenta
                ElseIf _BE.Partida <> "" Then
                    btnPartida.Checked = True
                    Validar()
                    busGeneral.Codigo = _BE.Partida
                Else
                    btnConcepto.Checked = True
                    Validar()
                    busGeneral.Codigo = CStr(_BE.Codigo_Concepto)
                End If
                txtGlosa.EditValue = _BE.Glosa
                ' The person type is set before busAuxiliar.Codigo because
                ' cbTipoAuxiliar_EditValueChanged clears that code. Reversing the two lines would
                ' lose the stored person.
                cbTipoAuxiliar.EditValue = _BE.Tipo_Persona
                busAuxiliar.Codigo = CStr(_BE.IdPersona)
                txtAnalitico.EditValue = _BE.Analitico_Contable
                busCentroCostos.Codigo = _BE.Centro_Costo
                busDocumento.Codigo = _BE.Codigo_Documento
                txtDocumento.EditValue = _BE.Documento
                ' The amount is shown without its sign, since the debit/credit side is held in DH;
                ' Grabar also stores the absolute value.
                txtImporte.EditValue = Math.Abs(_BE.Importe)
                rgDebeHaber.EditValue = _BE.DH
                If _BE.Fecha_Emision.Year > 1 Then deFechaEmision.EditValue = _BE.Fecha_Emision
                If _BE.Fecha_Vence.Year > 1 Then deFechaVenc.EditValue = _BE.Fecha_Vence
                busAnexo.Codigo = CStr(_BE.IdAnexo)
            Else
                ' In this branch, busGeneral takes whichever check item is already set, or the
                ' account search if none is.
                Validar()
                ' As above, the type must precede the person code, or the handler would clear it.
                cbTipoAuxiliar.EditValue = _Tipo_Persona
                busAuxiliar.Codigo = CStr(_IdPersona)
                txtGlosa.EditValue = _Glosa
                deFechaEmision.EditValue = If(_Fecha.Year > 1, _Fecha, Now.Date)
                ' Income defaults to "H". Otherwise rgDebeHaber keeps the value it had when the
                ' form was built.
                If _Ingreso_Egreso = "I" Then rgDebeHaber.EditValue = "H"
            End If
        Catch ex As Exception
            ' Errors are only shown as an alert and the form stays open, so some controls may stay
            ' unfilled.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>Writes the line back into BE and closes with Tag "1", which the movement's screen reads.</summary>
    Sub Grabar()
        If busGeneral.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir una cuenta, partida o concepto", "", My.Resources.problema)
            busGeneral.Focus()
            Exit Sub
        End If
        ' Val reads the leading number of the value, so text such as "abc" gives 0 and is refused
        ' like an empty amount.
        If Val(txtImporte.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el importe", "", My.Resources.problema)
            txtImporte.Focus()
            Exit Sub
        End If
        ' All three references and their names are cleared first, so only the chosen one survives.
        ' For example, a line that held an account and is switched to a concept no longer keeps
        ' the old account.
        _BE.Cuenta = "" : _BE.Partida = "" : _BE.Codigo_Concepto = 0
        _BE.Cuenta_Nombre = "" : _BE.Partida_Nombre = "" : _BE.Concepto_Nombre = ""
        If busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Cuenta Then
            _BE.Cuenta = busGeneral.Codigo
            _BE.Cuenta_Nombre = busGeneral.Descripcion
        ElseIf busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Partida Then
            _BE.Partida = busGeneral.Codigo
            _BE.Partida_Nombre = busGeneral.Descripcion
        Else
            ' CInt(Val(...)) turns a code with no leading digits into 0.
            _BE.Codigo_Concepto = CInt(Val(busGeneral.Codigo))
            _BE.Concepto_Nombre = busGeneral.Descripcion
        End If
        _BE.Glosa = txtGlosa.EditValue
        _BE.Tipo_Persona = Val(cbTipoAuxiliar.EditValue)
        _BE.IdPersona = Val(busAuxiliar.Codigo)
        _BE.Persona = busAuxiliar.Descripcion
        _BE.Analitico_Contable = txtAnalitico.EditValue
        ' Appending "" turns a Nothing code into an empty string.
        _BE.Centro_Costo = busCentroCostos.Codigo & ""
        _BE.Codigo_Documento = busDocumento.Codigo & ""
        _BE.Documento = txtDocumento.EditValue
        _BE.Doc = busDocumento.Descripcion
        ' A typed -150.5 is stored as 150.5; the side is carried only by DH.
        _BE.Importe = Math.Abs(CDec(txtImporte.EditValue))
        _BE.DH = rgDebeHaber.EditValue
        ' Empty date controls leave BE's earlier dates as they were instead of clearing them.
        If Not IsNothing(deFechaEmision.EditValue) Then _BE.Fecha_Emision = deFechaEmision.EditValue
        If Not IsNothing(deFechaVenc.EditValue) Then _BE.Fecha_Vence = deFechaVenc.EditValue
        _BE.IdAnexo = Val(busAnexo.Codigo)
        _BE.Anexo = busAnexo.Descripcion
        ' Tag "1" is set only here, after both checks have passed and BE has been filled.
        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
