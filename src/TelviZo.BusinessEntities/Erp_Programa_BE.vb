' Describes one program: its numeric id, a code from General.ePrograma, its module from
' General.eModulo, a display name and an audit id, plus detail rows that each hold one
' Definiciones.eTipoAcceso value. The class only stores values. An enum property also accepts an
' underlying integer that is not a named member, because assignment does no range check.
Imports TelviZo.Helper

Public Class Erp_Programa_BE

    Private _IdPrograma As Integer
    Public Property IdPrograma() As Integer
        Get
            Return _IdPrograma
        End Get
        Set(ByVal Value As Integer)
            _IdPrograma = Value
        End Set
    End Property

    Private _Codigo As General.ePrograma
    Public Property Codigo() As General.ePrograma
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As General.ePrograma)
            _Codigo = Value
        End Set
    End Property

    Private _IdModulo As General.eModulo
    Public Property IdModulo() As General.eModulo
        Get
            Return _IdModulo
        End Get
        Set(ByVal Value As General.eModulo)
            _IdModulo = Value
        End Set
    End Property

    Private _Programa As String
    Public Property Programa() As String
        Get
            Return _Programa
        End Get
        Set(ByVal Value As String)
            _Programa = Value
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

#Region "Detalles"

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

#Region "Clases Internas"

#Region "Detalle"

    Public Class DetalleBE

        ''' <summary>
        ''' IdAcceso is typed as eTipoAcceso rather than Integer, so each row carries one
        ''' access-type value for the program. An unset row reads as whatever value 0 is in that
        ''' enum.
        ''' </summary>
        Private _IdAcceso As Definiciones.eTipoAcceso
        Public Property IdAcceso() As Definiciones.eTipoAcceso
            Get
                Return _IdAcceso
            End Get
            Set(ByVal Value As Definiciones.eTipoAcceso)
                _IdAcceso = Value
            End Set
        End Property
    End Class

#End Region

#End Region

End Class
