' Carries seven values as a plain data object, each private field exposed through a read-write
' property that stores and returns the value unchanged, with no validation. With no constructor, a
' new instance starts with CodigoTemporada at 0 and the six String fields at Nothing.
Imports System
Imports System.Data.SqlClient

Public Class Temporada_BE

    Private _CodigoTemporada As Integer
    Private _Temporada As String
    Private _Codigo_Estado As String
    Private _Abreviado As String
    ''' <summary>
    ''' Flag_Reposicion, Flag_Sincroniza and Flag_Nuevo are Strings, so they accept any text or
    ''' Nothing. Their meaning comes only from the code that sets and reads them.
    ''' </summary>
    Private _Flag_Reposicion As String
    Private _Flag_Sincroniza As String
    Private _Flag_Nuevo As String

    ''' <summary>
    ''' Because this is an Integer, it reads 0 when unset rather than Nothing.
    ''' </summary>
    Public Property CodigoTemporada() As Integer
        Get
            Return _CodigoTemporada
        End Get
        Set(ByVal value As Integer)
            _CodigoTemporada = value
        End Set
    End Property

    Public Property Temporada() As String
        Get
            Return _Temporada
        End Get
        Set(ByVal value As String)
            _Temporada = value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal value As String)
            _Abreviado = value
        End Set
    End Property

    Public Property Flag_Reposicion() As String
        Get
            Return _Flag_Reposicion
        End Get
        Set(ByVal value As String)
            _Flag_Reposicion = value
        End Set
    End Property

    Public Property Flag_Sincroniza() As String
        Get
            Return _Flag_Sincroniza
        End Get
        Set(ByVal value As String)
            _Flag_Sincroniza = value
        End Set
    End Property

    Public Property Flag_Nuevo() As String
        Get
            Return _Flag_Nuevo
        End Get
        Set(ByVal value As String)
            _Flag_Nuevo = value
        End Set
    End Property
End Class
