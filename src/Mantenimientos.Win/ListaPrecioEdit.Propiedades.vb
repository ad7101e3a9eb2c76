Imports DevExpress.XtraWizard

Partial Public Class ListaPrecioEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Auto-implemented, so it reads 0 until a caller sets it.
    ''' </summary>
    Public Property idmodulo As Integer

    ' vairables auditoria
    ''' <summary>
    ''' Declared without an access modifier, which makes it Public like the other properties. It
    ''' stores whatever the caller assigns, with no range check, and stays 0 until set.
    ''' </summary>
    Property IdAuditoria() As Integer
        Get
            Return _idAuditoria
        End Get
        Set(ByVal value As Integer)
            _idAuditoria = value
        End Set
    End Property
    ''' <summary>
    ''' This is an Integer, not a Boolean, so any value is stored as given, with no check that it is
    ''' 0 or 1.
    ''' </summary>
    Public Property Flag_maestro() As Integer
        Get
            Return _flag_maestro
        End Get
        Set(ByVal value As Integer)
            _flag_maestro = value
        End Set
    End Property
    ''' <summary>
    ''' Reads 0 until a caller assigns it. The setter stores the value unchanged, so zero or
    ''' negative values are kept as they are.
    ''' </summary>
    Public Property Id_Registro() As Integer
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As Integer)
            _Id_Registro = value
        End Set
    End Property

End Class
