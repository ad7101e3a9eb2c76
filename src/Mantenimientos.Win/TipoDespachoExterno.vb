''' <summary>
''' A modal choice dialog: the user picks a dispatch type in a radio group and, on accept, the
''' choice is turned into a pair of "S"/"N" flags that the caller reads through Flag_total and
''' Flag_picking after the form closes. At most one flag is ever "S". The form references, module
''' id, parent code and Formulario are only stored here; this class never reads them.
''' </summary>
Public Class TipoDespachoExterno

    Private _codigo_padre As String
    Private _flag_total As String
    Private _flag_picking As String
    Private _idmodulo As Integer
    Private _form_total As DevExpress.XtraEditors.XtraForm
    Private _form_picking As DevExpress.XtraEditors.XtraForm
    Private _formulario As Object

    Public Property Formulario() As Object
        Get
            Return _formulario
        End Get
        Set(value As Object)
            _formulario = value
        End Set
    End Property

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
   ''' <summary>
   ''' Formulario de Tipo de Despacho Total
   ''' </summary>
    Public Property Form_total() As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_total
        End Get
        Set(value As DevExpress.XtraEditors.XtraForm)
            _form_total = value
        End Set
    End Property
    ''' <summary>
    ''' Formulario de Tipo de Despacho Picking
    ''' </summary>
    Public Property Form_picking() As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_picking
        End Get
        Set(value As DevExpress.XtraEditors.XtraForm)
            _form_picking = value
        End Set
    End Property

    ''' <summary>
    ''' Holds "S" only after accepting with option 1; stays Nothing if the dialog was closed through
    ''' Salir without ever accepting.
    ''' </summary>
    Public Property Flag_total() As String
        Get
            Return _flag_total
        End Get
        Set(value As String)
            _flag_total = value
        End Set
    End Property

    Public Property Flag_picking() As String
        Get
            Return _flag_picking
        End Get
        Set(value As String)
            _flag_picking = value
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

    Private Sub btnAceptar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' Option 1 gives S/N and option 2 gives N/S. Any other value, including no selection,
        ' gives N/N, so accepting always leaves both flags set.
        Select Case rgTipoDespacho.EditValue
            Case 1
                Flag_total = "S"
                Flag_picking = "N"
            Case 2
                Flag_total = "N"
                Flag_picking = "S"
            Case Else
                Flag_total = "N"
                Flag_picking = "N"
        End Select
        ' Closing returns control to the caller, which then reads the flags that were just
        ' written.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exit closes without touching the flags, so a caller cannot tell this from an earlier accept
    ''' unless it checks for Nothing.
    ''' </summary>
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub TipoDespacho_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
