''' <summary>
''' Defines six lookup classes that each pair an Int32 key with a name and an Abreviado text, and
''' RegistroDocumentos_BE, a header record whose Int32 location fields carry the same names as five
''' of those keys, with a Detalles list of nested DetalleBE rows whose IdUbicacion_Tipo matches the
''' sixth. Every property is a plain get/set over a private field with no validation, so defaults
''' (0, Nothing, Date.MinValue) pass through unchanged. Nothing here calls anything else or shares
''' state; any consistency between header, detail rows and lookup keys must be kept by the code that
''' fills these objects.
''' </summary>
Public Class Archivo_Ubicacion_BE
    ''' <summary>
    ''' Defaults to 0 until set, so a new instance reads as id 0 rather than as missing.
    ''' </summary>
    Private _idubicacion As Int32
    Private _ubicacion As String
    ''' <summary>
    ''' Independent text; nothing derives it from Ubicacion or limits its length.
    ''' </summary>
    Private _abreviado As String

    Public Property IdUbicacion() As Int32
        Get
            Return _idubicacion
        End Get
        Set(value As Int32)
            _idubicacion = value
        End Set
    End Property

    Public Property Ubicacion() As String
        Get
            Return _ubicacion
        End Get
        Set(value As String)
            _ubicacion = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(value As String)
            _abreviado = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as Archivo_Ubicacion_BE; its key name matches
''' RegistroDocumentos_BE.IdUbicacion_Almacen, but nothing checks that a header's id exists here.
''' </summary>
Public Class Archivo_Ubicacion_Almacen_BE
    Private _idubicacion_almacen As Int32
    Private _ubicacion_almacen As String
    Private _abreviado As String

    Public Property IdUbicacion_Almacen() As Int32
        Get
            Return _idubicacion_almacen
        End Get
        Set(value As Int32)
            _idubicacion_almacen = value
        End Set
    End Property

    Public Property Ubicacion_Almacen() As String
        Get
            Return _ubicacion_almacen
        End Get
        Set(value As String)
            _ubicacion_almacen = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(value As String)
            _abreviado = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape again; its key name matches RegistroDocumentos_BE.IdUbicacion_Area.
''' </summary>
Public Class Archivo_Ubicacion_Area_BE
    Private _idubicacion_area As Int32
    Private _ubicacion_area As String
    Private _abreviado As String

    Public Property IdUbicacion_Area() As Int32
        Get
            Return _idubicacion_area
        End Get
        Set(value As Int32)
            _idubicacion_area = value
        End Set
    End Property

    Public Property Ubicacion_Area() As String
        Get
            Return _ubicacion_area
        End Get
        Set(value As String)
            _ubicacion_area = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(value As String)
            _abreviado = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape; the header's matching property is spelled IdUbicacion_fila, which differs only in
''' case.
''' </summary>
Public Class Archivo_Ubicacion_Fila_BE
    Private _idubicacion_fila As Int32
    Private _ubicacion_fila As String
    Private _abreviado As String

    Public Property IdUbicacion_Fila() As Int32
        Get
            Return _idubicacion_fila
        End Get
        Set(value As Int32)
            _idubicacion_fila = value
        End Set
    End Property

    Public Property Ubicacion_Fila() As String
        Get
            Return _ubicacion_fila
        End Get
        Set(value As String)
            _ubicacion_fila = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(value As String)
            _abreviado = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape; unlike the other levels, its key is carried on each DetalleBE row rather than on the
''' header.
''' </summary>
Public Class Archivo_Ubicacion_Tipo_BE
    Private _idubicacion_tipo As Int32
    Private _ubicacion_tipo As String
    Private _abreviado As String

    Public Property IdUbicacion_Tipo() As Int32
        Get
            Return _idubicacion_tipo
        End Get
        Set(value As Int32)
            _idubicacion_tipo = value
        End Set
    End Property

    Public Property Ubicacion_Tipo() As String
        Get
            Return _ubicacion_tipo
        End Get
        Set(value As String)
            _ubicacion_tipo = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(value As String)
            _abreviado = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape; its key name matches RegistroDocumentos_BE.IdUbicacion_Zona.
''' </summary>
Public Class Archivo_Ubicacion_Zona_BE
    Private _idubicacion_zona As Int32
    Private _ubicacion_zona As String
    Private _abreviado As String

    Public Property IdUbicacion_Zona() As Int32
        Get
            Return _idubicacion_zona
        End Get
        Set(value As Int32)
            _idubicacion_zona = value
        End Set
    End Property

    Public Property Ubicacion_Zona() As String
        Get
            Return _ubicacion_zona
        End Get
        Set(value As String)
            _ubicacion_zona = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(value As String)
            _abreviado = value
        End Set
    End Property
End Class

''' <summary>
''' Header for one registration: area, registering and responsible users, two dates, five location
''' ids, a glosa and the detail rows in Detalles.
''' </summary>
Public Class RegistroDocumentos_BE
    Private _idarchivo As Int32
    Private _idarea As Int32
    Private _usuario_registro As String
    Private _usuario_responsable As String
    ''' <summary>
    ''' Both dates default to Date.MinValue, and no check keeps Fecha_Vencimiento on or after
    ''' Fecha_Registro.
    ''' </summary>
    Private _fecha_registro As Date
    Private _fecha_vencimiento As Date
    ''' <summary>
    ''' The five location ids are independent Int32 values; each stays 0 when unset, and nothing
    ''' ties them to one another or to the lookup classes.
    ''' </summary>
    Private _idubicacion_almacen As Int32
    Private _idubicacion_zona As Int32
    Private _idubicacion_area As Int32
    Private _idubicacion_fila As Int32
    Private _idubicacion As Int32
    Private _glosa As String

    ''' <summary>
    ''' Auto-property with no initializer, so Detalles is Nothing on a new instance; callers must
    ''' assign a list before adding rows or looping, or they get a NullReferenceException.
    ''' </summary>
    Public Property Detalles As List(Of RegistroDocumentos_BE.DetalleBE)

    Public Property IdArchivo() As Int32
        Get
            Return _idarchivo
        End Get
        Set(value As Int32)
            _idarchivo = value
        End Set
    End Property

    Public Property IdArea() As Int32
        Get
            Return _idarea
        End Get
        Set(value As Int32)
            _idarea = value
        End Set
    End Property

    Public Property Usuario_Registro() As String
        Get
            Return _usuario_registro
        End Get
        Set(value As String)
            _usuario_registro = value
        End Set
    End Property

    Public Property Usuario_Responsable() As String
        Get
            Return _usuario_responsable
        End Get
        Set(value As String)
            _usuario_responsable = value
        End Set
    End Property

    Public Property Fecha_Registro() As Date
        Get
            Return _fecha_registro
        End Get
        Set(value As Date)
            _fecha_registro = value
        End Set
    End Property

    Public Property Fecha_Vencimiento() As Date
        Get
            Return _fecha_vencimiento
        End Get
        Set(value As Date)
            _fecha_vencimiento = value
        End Set
    End Property

    Public Property IdUbicacion_Almacen() As Int32
        Get
            Return _idubicacion_almacen
        End Get
        Set(value As Int32)
            _idubicacion_almacen = value
        End Set
    End Property

    Public Property IdUbicacion_Zona() As Int32
        Get
            Return _idubicacion_zona
        End Get
        Set(value As Int32)
            _idubicacion_zona = value
        End Set
    End Property

    Public Property IdUbicacion_Area() As Int32
        Get
            Return _idubicacion_area
        End Get
        Set(value As Int32)
            _idubicacion_area = value
        End Set
    End Property

    ''' <summary>
    ''' VB resolves member names without regard to case, so VB code may write IdUbicacion_Fila here
    ''' as well.
    ''' </summary>
    Public Property IdUbicacion_fila() As Int32
        Get
            Return _idubicacion_fila
        End Get
        Set(value As Int32)
            _idubicacion_fila = value
        End Set
    End Property

    Public Property IdUbicacion() As Int32
        Get
            Return _idubicacion
        End Get
        Set(value As Int32)
            _idubicacion = value
        End Set
    End Property

    ''' <summary>
    ''' Header-level text, kept apart from each DetalleBE.Glosa; setting one leaves the others
    ''' unchanged.
    ''' </summary>
    Public Property glosa() As String
        Get
            Return _glosa
        End Get
        Set(value As String)
            _glosa = value
        End Set
    End Property
    ''' <summary>
    ''' Detail row held in Detalles; it has its own IdEmpresa, period and IdSucursal, and nothing
    ''' compares them with the header or with sibling rows.
    ''' </summary>
    Public Class DetalleBE

        Private _idsecuencia As Int32
        Private _idempresa As Int32
        ''' <summary>
        ''' Year and month are plain Int32 with no range check, so 0 or 13 is stored as given;
        ''' unset, both read 0.
        ''' </summary>
        Private _ano_documento As Int32
        Private _mes_documento As Int32
        Private _idsucursal As Int32
        ''' <summary>
        ''' Holds the key matching Archivo_Ubicacion_Tipo_BE.IdUbicacion_Tipo; 0 when unset.
        ''' </summary>
        Private _idubicacion_tipo As Int32
        Private _numero_serie As Int32
        ''' <summary>
        ''' Correlativo_Inicial and Correlativo_Final are not checked against each other; read as an
        ''' inclusive range, 101 to 150 spans 150 - 101 + 1 = 50 numbers, and a reversed pair is
        ''' stored without complaint.
        ''' </summary>
        Private _correlativo_inicial As Int32
        Private _correlativo_final As Int32
        Private _glosa As String

        ''' <summary>
        ''' Nothing keeps IdSecuencia unique within Detalles, so duplicate values are stored as
        ''' given.
        ''' </summary>
        Public Property IdSecuencia() As Int32
            Get
                Return _idsecuencia
            End Get
            Set(value As Int32)
                _idsecuencia = value
            End Set
        End Property

        Public Property IdEmpresa() As Int32
            Get
                Return _idempresa
            End Get
            Set(value As Int32)
                _idempresa = value
            End Set
        End Property

        Public Property Ano_Documento() As Int32
            Get
                Return _ano_documento
            End Get
            Set(value As Int32)
                _ano_documento = value
            End Set
        End Property

        Public Property Mes_Documento() As Int32
            Get
                Return _mes_documento
            End Get
            Set(value As Int32)
                _mes_documento = value
            End Set
        End Property

        Public Property IdSucursal() As Int32
            Get
                Return _idsucursal
            End Get
            Set(value As Int32)
                _idsucursal = value
            End Set
        End Property

        Public Property IdUbicacion_Tipo() As Int32
            Get
                Return _idubicacion_tipo
            End Get
            Set(value As Int32)
                _idubicacion_tipo = value
            End Set
        End Property

        Public Property Numero_Serie() As Int32
            Get
                Return _numero_serie
            End Get
            Set(value As Int32)
                _numero_serie = value
            End Set
        End Property

        Public Property Correlativo_Inicial() As Int32
            Get
                Return _correlativo_inicial
            End Get
            Set(value As Int32)
                _correlativo_inicial = value
            End Set
        End Property

        Public Property Correlativo_Final() As Int32
            Get
                Return _correlativo_final
            End Get
            Set(value As Int32)
                _correlativo_final = value
            End Set
        End Property

        Public Property Glosa() As String
            Get
                Return _glosa
            End Get
            Set(value As String)
                _glosa = value
            End Set
        End Property
    End Class
End Class
