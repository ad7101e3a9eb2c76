' Carries one access record between layers: a header that ties a group id and a user code to an
' audit id, plus a list of detail rows. Each detail row names a module from General.eModulo, an
' integer code and an access type from Definiciones.eTipoAcceso. Nothing here validates or loads
' data, and every property is a plain stored field. Integers start at 0, and the string and the
' list start as Nothing until a caller assigns them.
Imports TelviZo.Helper

Public Class Erp_Acceso_BE

#Region "Propieades"

#Region "Principal"

    Private _IdAcceso As Integer
    Public Property IdAcceso() As Integer
        Get
            Return _IdAcceso
        End Get
        Set(ByVal Value As Integer)
            _IdAcceso = Value
        End Set
    End Property

    Private _IdGrupo As Integer
    Public Property IdGrupo() As Integer
        Get
            Return _IdGrupo
        End Get
        Set(ByVal Value As Integer)
            _IdGrupo = Value
        End Set
    End Property

    Private _Codigo_Usuario As String
    Public Property Codigo_Usuario() As String
        Get
            Return _Codigo_Usuario
        End Get
        Set(ByVal Value As String)
            _Codigo_Usuario = Value
        End Set
    End Property

    Private _IdAuditoria As Integer
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Integer)
            _IdAuditoria = Value
        End Set
    End Property

#End Region

#Region "Detalle"

    ''' <summary>
    ''' The class never creates this list, so a caller must assign one before adding rows. The
    ''' setter keeps that same list instance, so later changes through either reference are seen by
    ''' both.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal Value As List(Of DetalleBE))
            _Detalles = Value
        End Set
    End Property

#End Region
#End Region

#Region "Clases Internas"


#Region "Detalle"
    Public Class DetalleBE
        Private _IdModulo As General.eModulo
        Public Property IdModulo() As General.eModulo
            Get
                Return _IdModulo
            End Get
            Set(ByVal Value As General.eModulo)
                _IdModulo = Value
            End Set
        End Property

        Private _Codigo As Integer
        Public Property Codigo() As Integer
            Get
                Return _Codigo
            End Get
            Set(ByVal Value As Integer)
                _Codigo = Value
            End Set
        End Property

        Private _TipoAcceso As Definiciones.eTipoAcceso
        Public Property TipoAcceso() As Definiciones.eTipoAcceso
            Get
                Return _TipoAcceso
            End Get
            Set(ByVal Value As Definiciones.eTipoAcceso)
                _TipoAcceso = Value
            End Set
        End Property
    End Class
#End Region
#End Region

End Class
