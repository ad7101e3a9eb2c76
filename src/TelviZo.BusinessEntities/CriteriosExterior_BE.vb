''' <summary>
''' Carries one criterion record as plain data with no validation or other logic; each property
''' reads and writes its stored value unchanged, so unset strings stay Nothing and unset integers
''' stay 0.
''' </summary>
Public Class CriteriosExterior_BE

    Dim _idcriterio As Integer
    Dim _flag_impresion As String
    Dim _codigo_estado As String
    Public Property idcriterio As Integer
        Get
            Return Me._idcriterio
        End Get
        Set(ByVal value As Integer)
            Me._idcriterio = value
        End Set
    End Property
    Public Property flag_impresion As String
        Get
            Return Me._flag_impresion
        End Get
        Set(ByVal value As String)
            Me._flag_impresion = value
        End Set
    End Property
    Public Property codigo_estado As String
        Get
            Return Me._codigo_estado
        End Get
        Set(ByVal value As String)
            Me._codigo_estado = value
        End Set
    End Property
    ''' <summary>
    ''' Auto-implemented, so the compiler supplies a hidden backing field that behaves exactly like
    ''' the explicit fields above.
    ''' </summary>
    Public Property idauditoria As Integer
    Public Property criterio As String
    Public Property observacion_default As String


End Class
