''' <summary>
''' Names a zone by IdZona together with an audit id, as a plain mutable record.
''' TomaInventario_BE.DetalleBE also has an Int32 IdZona, but nothing in either class ties the two.
''' </summary>
Public Class Zonas_BE

    Private _idZona As Int32
    Private _idauditoria As Int32
    Private _zona As String

    Public Property IdZona() As Int32
        Get
            Return _idZona
        End Get
        Set(ByVal value As Int32)
            _idZona = value
        End Set
    End Property
    Public Property Zona() As String
        Get
            Return _zona
        End Get
        Set(ByVal value As String)
            _zona = value
        End Set
    End Property
    Public Property Idauditoria() As Int32
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Int32)
            _idauditoria = value
        End Set
    End Property
End Class
