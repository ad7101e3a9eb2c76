' Carries seventeen values as a plain data object. Each private field is exposed through a
' read-write property that stores and returns the value unchanged. Nothing in the class validates,
' converts or relates the values, so the code that fills an instance decides what each one holds.
' The class has no constructor, so a new instance starts with every String field at Nothing and
' every Integer field at 0.
Imports System
Imports System.Data.SqlClient

Public Class Serie_Documento_POS_BE

    Private _Codigo_Documento As String
    ''' <summary>
    ''' Integer fields such as this one read 0 when never set, so a caller cannot tell an unset
    ''' value from an explicit 0.
    ''' </summary>
    Private _Numero_Serie As Integer
    Private _Numero_Items As Integer
    Private _Abreviado As String
    Private _Codigo_Estado As String
    ''' <summary>
    ''' Numero_Inicio, Numero_Fin and Numero_Actual are three independent Integers, and nothing here
    ''' ties one to another. Any ordering between them has to be kept by the code that assigns them.
    ''' </summary>
    Private _Numero_Inicio As Integer
    Private _Numero_Fin As Integer
    Private _Numero_Actual As Integer
    Private _Codigo_Almacen As String
    ''' <summary>
    ''' Codigo_Vendedor and Codigo_Punto_Emision are Integers while Codigo_Documento, Codigo_Estado,
    ''' Codigo_Almacen and Codigo_Partida_Acon are Strings. Code that copies these values from one
    ''' type of source to another must convert them to match.
    ''' </summary>
    Private _Codigo_Vendedor As Integer
    Private _Maquina As String
    Private _Archivo_RPT As String
    ''' <summary>
    ''' Flag_Packing and Flag_Enviado are Strings rather than Booleans, so they accept any text or
    ''' Nothing. Any test against them is a text comparison chosen by the caller.
    ''' </summary>
    Private _Flag_Packing As String
    Private _Codigo_Punto_Emision As Integer
    Private _Flag_Enviado As String
    Private _Anexo As String
    Private _Codigo_Partida_Acon As String

    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Public Property Numero_Serie() As Integer
        Get
            Return _Numero_Serie
        End Get
        Set(ByVal value As Integer)
            _Numero_Serie = value
        End Set
    End Property

    Public Property Numero_Items() As Integer
        Get
            Return _Numero_Items
        End Get
        Set(ByVal value As Integer)
            _Numero_Items = value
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

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property Numero_Inicio() As Integer
        Get
            Return _Numero_Inicio
        End Get
        Set(ByVal value As Integer)
            _Numero_Inicio = value
        End Set
    End Property

    Public Property Numero_Fin() As Integer
        Get
            Return _Numero_Fin
        End Get
        Set(ByVal value As Integer)
            _Numero_Fin = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Numero_Actual stores the given number as is. It neither advances past nor checks
    ''' against Numero_Inicio or Numero_Fin.
    ''' </summary>
    Public Property Numero_Actual() As Integer
        Get
            Return _Numero_Actual
        End Get
        Set(ByVal value As Integer)
            _Numero_Actual = value
        End Set
    End Property

    Public Property Codigo_Almacen() As String
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal value As String)
            _Codigo_Almacen = value
        End Set
    End Property

    Public Property Codigo_Vendedor() As Integer
        Get
            Return _Codigo_Vendedor
        End Get
        Set(ByVal value As Integer)
            _Codigo_Vendedor = value
        End Set
    End Property

    Public Property Maquina() As String
        Get
            Return _Maquina
        End Get
        Set(ByVal value As String)
            _Maquina = value
        End Set
    End Property

    Public Property Archivo_RPT() As String
        Get
            Return _Archivo_RPT
        End Get
        Set(ByVal value As String)
            _Archivo_RPT = value
        End Set
    End Property

    Public Property Flag_Packing() As String
        Get
            Return _Flag_Packing
        End Get
        Set(ByVal value As String)
            _Flag_Packing = value
        End Set
    End Property

    Public Property Codigo_Punto_Emision() As Integer
        Get
            Return _Codigo_Punto_Emision
        End Get
        Set(ByVal value As Integer)
            _Codigo_Punto_Emision = value
        End Set
    End Property

    Public Property Flag_Enviado() As String
        Get
            Return _Flag_Enviado
        End Get
        Set(ByVal value As String)
            _Flag_Enviado = value
        End Set
    End Property

    Public Property Anexo() As String
        Get
            Return _Anexo
        End Get
        Set(ByVal value As String)
            _Anexo = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_Partida_Acon is the last of the seventeen properties. Like the others, its setter
    ''' applies no check and its getter returns whatever was last stored, or Nothing.
    ''' </summary>
    Public Property Codigo_Partida_Acon() As String
        Get
            Return _Codigo_Partida_Acon
        End Get
        Set(ByVal value As String)
            _Codigo_Partida_Acon = value
        End Set
    End Property
End Class
