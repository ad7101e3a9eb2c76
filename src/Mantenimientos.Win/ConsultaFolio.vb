' Asks the user for a folio in a small dialog and reports, through the form's Tag, whether one was
' entered. Pressing Accept writes "1" or "0" to Tag and closes the form. Pressing Exit closes the
' form without writing anything. The properties only store values that the caller sets on the
' form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class ConsultaFolio


    ''' <summary>
    ''' These fields and the form fields below are written and read only through their matching
    ''' properties. No other code in this class uses them.
    ''' </summary>
    Private _codigo_padre As String
    Private _flag_total As String
    Private _flag_picking As String
    Private _idmodulo As Integer

#Region "Properties"
    Private _form_total As DevExpress.XtraEditors.XtraForm
    Private _form_picking As DevExpress.XtraEditors.XtraForm
    Private _formulario As Object
    Public Property Formulario() As Object
        Get
            Return Me._formulario
        End Get
        Set(ByVal Value As Object)
            Me._formulario = Value
        End Set
    End Property

    Public Property Idmodulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(ByVal Value As Integer)
            Me._idmodulo = Value
        End Set
    End Property
    Public Property Form_total() As DevExpress.XtraEditors.XtraForm
        Get
            Return Me._form_total
        End Get
        Set(ByVal Value As DevExpress.XtraEditors.XtraForm)
            Me._form_total = Value
        End Set
    End Property

    Public Property Form_picking() As DevExpress.XtraEditors.XtraForm
        Get
            Return Me._form_picking
        End Get
        Set(ByVal Value As DevExpress.XtraEditors.XtraForm)
            Me._form_picking = Value
        End Set
    End Property

    Public Property Flag_total() As String
        Get
            Return _flag_total
        End Get
        Set(ByVal Value As String)
            Me._flag_total = Value
        End Set
    End Property

    Public Property Flag_picking() As String
        Get
            Return _flag_picking
        End Get
        Set(ByVal Value As String)
            Me._flag_picking = Value
        End Set
    End Property


    Public Property Codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal Value As String)
            Me._codigo_padre = Value
        End Set
    End Property
#End Region

#Region "Events"


    ''' <summary>
    ''' Tag is the dialog's only recorded result. The form closes whether or not a folio was typed.
    ''' </summary>
    Private Sub btnAceptar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick

        ' EditValue is compared late-bound, so Nothing equals an empty string. A blank text box,
        ' with EditValue "", therefore gives "0" just as a null value does.
        If Me.txtFolio.EditValue <> Nothing Then
            Me.Tag = "1"
        Else
            Me.Tag = "0"
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Tag is left unchanged here, so it keeps whatever value it had before, for example from an
    ''' earlier Accept press.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub TipoDespacho_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

#End Region

End Class
