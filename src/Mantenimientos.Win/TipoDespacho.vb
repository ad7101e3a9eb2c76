''' <summary>
''' A popup that lets the user pick one of three dispatch types and then opens the form set up for
''' that type. The caller fills Formulario, Idmodulo, the three forms and the three flags before the
''' popup loads. On load the flags enable or disable the matching radio items. Accepting maps the
''' selected value to a form, opens it as an MDI child with the same Idmodulo, and closes the popup.
''' </summary>
Public Class TipoDespacho

    Private _codigo_padre As String
    ''' <summary>
    ''' "S" enables and "N" disables the matching radio item on load. Any other value, Nothing
    ''' included, leaves that item as the designer set it.
    ''' </summary>
    Private _flag_regular As String
    Private _flag_consignacion As String
    Private _flag_merma As String

    Private _idmodulo As Int32
    ''' <summary>
    ''' Each form is opened only when its option is chosen. A form left as Nothing makes accepting
    ''' that option do nothing.
    ''' </summary>
    Private _form_regular As DevExpress.XtraEditors.XtraForm
    Private _form_consignacion As DevExpress.XtraEditors.XtraForm
    Private _form_merma As DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' FORMULARIO PADRE DE EL POPUP TIPO DESPACHO
    ''' </summary>

    Private _formulario As Object
    ''' <summary>
    ''' Given as MdiParent to whichever form is opened on accept.
    ''' </summary>
    Public Property Formulario() As Object
        Get
            Return Me._formulario
        End Get
        Set(value As Object)
            Me._formulario = value
        End Set
    End Property

    Public Property Idmodulo() As Int32
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Int32)
            _idmodulo = value
        End Set
    End Property

    Public Property Form_regular() As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_regular
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_regular = value
        End Set
    End Property

    Public Property Form_consignacion() As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_consignacion
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_consignacion = value
        End Set
    End Property

    Public Property Form_merma() As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_merma
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_merma = value
        End Set
    End Property

    Public Property Flag_regular() As String
        Get
            Return _flag_regular
        End Get
        Set(ByVal value As String)
            _flag_regular = value
        End Set
    End Property

    Public Property Flag_consignacion() As String
        Get
            Return _flag_consignacion
        End Get
        Set(ByVal value As String)
            _flag_consignacion = value
        End Set
    End Property

    Public Property Flag_merma() As String
        Get
            Return _flag_merma
        End Get
        Set(ByVal value As String)
            _flag_merma = value
        End Set
    End Property

    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Dim objeto As Object = Nothing
        ' Values 1, 2 and 3 pick the regular, consignacion and merma form. For example, EditValue
        ' 2 opens Form_consignacion. Nothing or any other value leaves objeto as Nothing.
        Select Case rgTipoDespacho.EditValue
            Case 1
                objeto = Form_regular
            Case 2
                objeto = Form_consignacion
            Case 3
                objeto = Form_merma
        End Select
        ' With no selection or no form set, the popup stays open so the user can choose again.
        If objeto Is Nothing Then Return
        ' objeto is typed Object, so these members are bound at run time. A form without an
        ' Idmodulo property fails here, after MdiParent is already set.
        objeto.MdiParent = Me.Formulario
        objeto.Idmodulo = Idmodulo
        objeto.Show()
        ' The popup closes only after the chosen form is shown.
        Me.Close()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub TipoDespacho_Load(sender As Object, e As EventArgs) Handles Me.Load


        If Flag_regular = "S" Then
            rgTipoDespacho.Properties.Items(0).Enabled = True
        ElseIf _flag_regular = "N" Then
            rgTipoDespacho.Properties.Items(0).Enabled = False
        End If

        If Flag_consignacion = "S" Then
            rgTipoDespacho.Properties.Items(1).Enabled = True
        ElseIf Flag_consignacion = "N" Then
            rgTipoDespacho.Properties.Items(1).Enabled = False
        End If

        If _flag_merma = "S" Then
            rgTipoDespacho.Properties.Items(2).Enabled = True
        ElseIf _flag_merma = "N" Then
            rgTipoDespacho.Properties.Items(2).Enabled = False
        End If

        ' A selected item that was disabled above gives way to the first enabled item, or to none.
        If rgTipoDespacho.SelectedIndex >= 0 AndAlso Not rgTipoDespacho.Properties.Items(rgTipoDespacho.SelectedIndex).Enabled Then
            ' Example: the designer selects index 0, Flag_regular is "N" and Flag_consignacion is
            ' "S". The loop then picks item 1's value. If every item is disabled, EditValue stays
            ' Nothing and accepting does nothing.
            rgTipoDespacho.EditValue = Nothing
            For Each item As DevExpress.XtraEditors.Controls.RadioGroupItem In rgTipoDespacho.Properties.Items
                If item.Enabled Then
                    rgTipoDespacho.EditValue = item.Value
                    Exit For
                End If
            Next
        End If

    End Sub
End Class
