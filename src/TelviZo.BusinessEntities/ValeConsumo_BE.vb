' Defines plain data-carrying classes with no behaviour. Each member is a field or a property that
' reads and writes one backing value, with no validation, defaults, events or computed results.
' Parent classes hold child records in two ways: through nested classes exposed as List properties
' (ValeAutomatico_BE, Adjuntar_BE, Aprobaciones_BE), or as nested classes that no parent property
' refers to (Zonificacion_BE, BandejaAprobaciones_BE). No constructor creates the lists, so each
' starts as Nothing until a caller assigns one. Several child classes repeat the parent's id by
' name, and nothing here keeps those copies equal to the parent's value. Filling and linking the
' objects is left entirely to callers.
Imports System
Imports System.Collections.Generic


''' <summary>
''' Mixes auto-implemented properties with properties written out over explicit private fields. Both
''' kinds behave the same to callers: a plain get and set with no checks.
''' </summary>
Public Class ValeAutomatico_BE
    Private _idvaleauto As Integer
    ''' <summary>
    ''' One declaration makes both fields String. Both start as Nothing, not as an empty string.
    ''' </summary>
    Private _descripcion, _abreviado As String
    ''' <summary>
    ''' DateTime fields start at DateTime.MinValue, not Nothing. An unset start or end date reads as
    ''' that minimum value, so callers cannot tell it apart from a date deliberately set to it.
    ''' </summary>
    Private _fecha_inicio, _fecha_fin As DateTime
    ''' <summary>
    ''' Decimal fields start at 0. Nothing here checks that importe_consumo or importe_vale is
    ''' positive, or how the two relate to each other.
    ''' </summary>
    Private _importe_consumo, _importe_vale As Decimal
    ''' <summary>
    ''' These also default to DateTime.MinValue. Nothing checks that caducidad falls after emision,
    ''' or that either lies inside fecha_inicio..fecha_fin.
    ''' </summary>
    Private _fecha_emision_vale, _fecha_caducidad_vale As DateTime
    Private _idauditoria As Integer
    ''' <summary>
    ''' Free-text state code. Any string, including Nothing, is accepted.
    ''' </summary>
    Private _codigo_estado As String

    ''' <summary>
    ''' Integer with default 0. A record read before idmotivo is assigned looks the same as one
    ''' whose id really is 0.
    ''' </summary>
    Public Property idmotivo As Integer
    ''' <summary>
    ''' These three lists are Nothing until assigned. Calling Add on marcas, temporadas or
    ''' categorias before assigning a List throws NullReferenceException.
    ''' </summary>
    Public Property marcas As List(Of MarcasBE)
    Public Property temporadas As List(Of TemporadasBE)
    Public Property categorias As List(Of CategoriasBE)
    ''' <summary>
    ''' cant_min_siembra, importe_redencion and cant_min_redencion have no range checks. Negative
    ''' values are stored as given.
    ''' </summary>
    Public Property cant_min_siembra As Integer
    Public Property importe_redencion As Decimal
    Public Property cant_min_redencion As Integer

    Public Property idvaleauto() As Integer
        Get
            Return _idvaleauto
        End Get
        Set(ByVal value As Integer)
            _idvaleauto = value
        End Set
    End Property
    Public Property descripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal value As String)
            _descripcion = value
        End Set
    End Property
    Public Property abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(ByVal value As String)
            _abreviado = value
        End Set
    End Property
    ''' <summary>
    ''' Date is the Visual Basic keyword for System.DateTime, so this Date property over a DateTime
    ''' field involves no conversion.
    ''' </summary>
    Public Property fecha_inicio() As Date
        Get
            Return _fecha_inicio
        End Get
        Set(ByVal value As Date)
            _fecha_inicio = value
        End Set
    End Property
    Public Property fecha_fin() As Date
        Get
            Return _fecha_fin
        End Get
        Set(ByVal value As Date)
            _fecha_fin = value
        End Set
    End Property
    Public Property importe_consumo() As Decimal
        Get
            Return _importe_consumo
        End Get
        Set(ByVal value As Decimal)
            _importe_consumo = value
        End Set
    End Property
    Public Property importe_vale() As Decimal
        Get
            Return _importe_vale
        End Get
        Set(ByVal value As Decimal)
            _importe_vale = value
        End Set
    End Property
    Public Property fecha_emision_vale() As Date
        Get
            Return _fecha_emision_vale
        End Get
        Set(ByVal value As Date)
            _fecha_emision_vale = value
        End Set
    End Property
    Public Property fecha_caducidad_vale() As Date
        Get
            Return _fecha_caducidad_vale
        End Get
        Set(ByVal value As Date)
            _fecha_caducidad_vale = value
        End Set
    End Property
    Public Property idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property
    Public Property codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    ''' <summary>
    ''' Public nested type, named from outside as ValeAutomatico_BE.MarcasBE. Its idvaleauto is a
    ''' separate value that nothing copies from the enclosing instance. An item added to marcas
    ''' keeps whatever idvaleauto the caller set, including 0.
    ''' </summary>
    Public Class MarcasBE
        Public Property idvaleauto As Integer
        Public Property codigo_marca As Integer

    End Class
    ''' <summary>
    ''' Same shape as MarcasBE: a copy of idvaleauto plus one id, with no link enforced to the
    ''' parent object.
    ''' </summary>
    Public Class TemporadasBE
        Public Property idvaleauto As Integer
        Public Property idtemporada As Integer
    End Class
    ''' <summary>
    ''' Same pattern again, carrying idcategoria. Duplicates in the categorias list are not
    ''' prevented.
    ''' </summary>
    Public Class CategoriasBE
        Public Property idvaleauto As Integer
        Public Property idcategoria As Integer
    End Class
End Class

''' <summary>
''' Mostly auto-implemented properties; only five keep explicit fields. The get/set behaviour is the
''' same either way.
''' </summary>
Public Class ValesConsumo_BE
    ''' <summary>
    ''' One declaration makes all three fields Integer, each defaulting to 0.
    ''' </summary>
    Private _idvale, _idpersona, _idmotivo As Integer
    Private _acreedor As String
    Private _importe As Decimal

    Public Property idauditoria As Integer
    Public Property codigo_moneda As String
    Public Property codigo_estado As String
    ''' <summary>
    ''' flag_aplicado and flag_automatico are strings, so the set of allowed values is not
    ''' constrained here.
    ''' </summary>
    Public Property flag_aplicado As String
    ''' <summary>
    ''' Both dates default to DateTime.MinValue when unset. No ordering between emision and
    ''' caducidad is enforced.
    ''' </summary>
    Public Property fecha_emision As DateTime
    Public Property fecha_caducidad As DateTime
    Public Property idtransaccion As Integer
    Public Property flag_automatico As String
    Public Property numero_vale As String
    ''' <summary>
    ''' Plain count with no lower bound. 0 or a negative number is stored unchanged.
    ''' </summary>
    Public Property cantidad_vales As Integer
    Public Property idpromocion_cruzada As Integer
    ''' <summary>
    ''' porc_vale is a Decimal with no range. Whether it holds 0..1 or 0..100 is not fixed by this
    ''' class.
    ''' </summary>
    Public Property porc_vale As Decimal
    Public Property idtransaccion_aplicacion As Integer
    Public Property tienda_aplicacion As String
    Public Property documento_aplicacion As String
    ''' <summary>
    ''' Held as String while importe is Decimal. Any numeric use of importe_aplicado needs a
    ''' conversion done by the caller.
    ''' </summary>
    Public Property importe_aplicado As String

    Public Property idvale() As Integer
        Get
            Return _idvale
        End Get
        Set(ByVal value As Integer)
            _idvale = value
        End Set
    End Property
    Public Property idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal value As Integer)
            _idpersona = value
        End Set
    End Property
    Public Property acreedor() As String
        Get
            Return _acreedor
        End Get
        Set(ByVal value As String)
            _acreedor = value
        End Set
    End Property
    Public Property importe() As Decimal
        Get
            Return _importe
        End Get
        Set(ByVal value As Decimal)
            _importe = value
        End Set
    End Property
    Public Property idmotivo() As Integer
        Get
            Return _idmotivo
        End Get
        Set(ByVal value As Integer)
            _idmotivo = value
        End Set
    End Property
End Class

''' <summary>
''' Holds an id, a text and a state code. idauditoria is auto-implemented while the other three use
''' explicit fields.
''' </summary>
Public Class ValesMotivo_BE
    Private _idmotivo As Integer
    ''' <summary>
    ''' Both fields are String and default to Nothing.
    ''' </summary>
    Private _motivo, _codigo_estado As String
    Public Property idauditoria As Integer

    Public Property idmotivo() As Integer
        Get
            Return _idmotivo
        End Get
        Set(ByVal value As Integer)
            _idmotivo = value
        End Set
    End Property
    Public Property motivo() As String
        Get
            Return _motivo
        End Get
        Set(ByVal value As String)
            _motivo = value
        End Set
    End Property
    Public Property codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
End Class


''' <summary>
''' Three values over explicit fields. The properties use capitalised names (IdZona, Zona,
''' Idauditoria) over lower-case fields.
''' </summary>
Public Class Zonas_Comercial_BE
    ''' <summary>
    ''' One declaration makes both fields Integer.
    ''' </summary>
    Private _idZona, _idauditoria As Integer
    Private _zona As String

    Public Property IdZona() As Integer
        Get
            Return _idZona
        End Get
        Set(ByVal value As Integer)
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
    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

End Class


''' <summary>
''' Has no members of its own and serves only as a container for the three nested types. An instance
''' of Zonificacion_BE itself carries no data.
''' </summary>
Public Class Zonificacion_BE
    Public Class Zonas_BE
        ''' <summary>
        ''' Visual Basic ignores case in names, so a property called Idzona would clash with this
        ''' field. That is why the property carries the 1 suffix.
        ''' </summary>
        Private idzona As Integer
        ''' <summary>
        ''' zona is an Integer here, unlike the String Zona in Zonas_Comercial_BE. The two types are
        ''' not interchangeable.
        ''' </summary>
        Private zona As Integer
        Public Property Idzona1() As Integer
            Get
                Return idzona
            End Get
            Set(ByVal value As Integer)
                idzona = value
            End Set
        End Property
        Public Property Zona1() As Integer
            Get
                Return zona
            End Get
            Set(ByVal value As Integer)
                zona = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same layout as Zonas_BE: two Integer fields exposed through properties with a 1 suffix to
    ''' avoid the case-insensitive name clash.
    ''' </summary>
    Public Class Rutas_BE
        Private idrutas As Integer
        Private ruta As Integer
        Public Property Idrutas1() As Integer
            Get
                Return idrutas
            End Get
            Set(ByVal value As Integer)
                idrutas = value
            End Set
        End Property
        Public Property Ruta1() As Integer
            Get
                Return ruta
            End Get
            Set(ByVal value As Integer)
                ruta = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same layout again for modules. The field modulo is an Integer.
    ''' </summary>
    Public Class Modulos_BE
        Private idmodulo As Integer
        Private modulo As Integer
        Public Property Idmodulo1() As Integer
            Get
                Return idmodulo
            End Get
            Set(ByVal value As Integer)
                idmodulo = value
            End Set
        End Property
        Public Property Modulo1() As Integer
            Get
                Return modulo
            End Get
            Set(ByVal value As Integer)
                modulo = value
            End Set
        End Property

    End Class
End Class

''' <summary>
''' Pairs a header with a list of file entries.
''' </summary>
Public Class Adjuntar_BE
    Private _IdAdjuntar As Integer
    Private _Tabla As String
    Private _IdAuditoria As Integer
    ''' <summary>
    ''' Starts as Nothing. Detalles must be assigned a List before items are added.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)

    Public Property IdAdjuntar() As Integer
        Get
            Return _IdAdjuntar
        End Get
        Set(ByVal value As Integer)
            _IdAdjuntar = value
        End Set
    End Property
    Public Property Tabla() As String
        Get
            Return _Tabla
        End Get
        Set(ByVal value As String)
            _Tabla = value
        End Set
    End Property
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored list reference itself. Items a caller adds or removes through
    ''' it change this object's contents directly.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property

    ''' <summary>
    ''' A file entry has no id pointing back to the parent. It belongs to the parent only by being
    ''' inside its Detalles list.
    ''' </summary>
    Public Class DetalleBE
        ''' <summary>
        ''' Nothing checks that Secuencia values are unique or consecutive within Detalles.
        ''' </summary>
        Private _Secuencia As Integer
        ''' <summary>
        ''' The getter returns the stored array, not a copy. Writing into the returned bytes changes
        ''' this entry.
        ''' </summary>
        Private _Archivo() As Byte
        ''' <summary>
        ''' The name is stored apart from the bytes, and nothing ties Nombre_Archivo to the content
        ''' of Archivo.
        ''' </summary>
        Private _Nombre_Archivo As String

        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Integer)
                _Secuencia = value
            End Set
        End Property
        Public Property Archivo() As Byte()
            Get
                Return _Archivo
            End Get
            Set(ByVal value As Byte())
                _Archivo = value
            End Set
        End Property
        Public Property Nombre_Archivo() As String
            Get
                Return _Nombre_Archivo
            End Get
            Set(ByVal value As String)
                _Nombre_Archivo = value
            End Set
        End Property

    End Class
End Class

''' <summary>
''' The header holds amounts, flags and ids, plus lists of nested detail, group and account records.
''' Every member is a plain get/set over a private field.
''' </summary>
Public Class Aprobaciones_BE
    Private _idaprobacion As Integer
    Private _nombre_grupo As String
    Private _importe As Decimal
    Private _idauditoria As Integer
    Private _codigo_estado As String
    Private _codigo_moneda As String
    Private _glosa As String
    ''' <summary>
    ''' Like every list field here, this starts as Nothing and is only replaced by assigning a new
    ''' list through its property.
    ''' </summary>
    Private _detalles As List(Of AprobacionesDetalle_BE)
    Private _tipos As List(Of AprobacionesTipo_BE)
    ''' <summary>
    ''' The same group id also appears in AprobacionesDetalle_BE, AprobacionesGrupos_BE and
    ''' AprobacionCuentaContable_BE. No code here makes those match this value.
    ''' </summary>
    Private _idgrupo_aprobacion As Integer
    Private _grupos As List(Of AprobacionesGrupos_BE)
    ''' <summary>
    ''' The four flag fields are strings. The allowed values are not limited by this class.
    ''' </summary>
    Private _flag_ppto As String
    Private _flag_solicitud As String
    Private _idempresa As Integer
    Private _flag_secuencia As String
    ''' <summary>
    ''' Exposed through Cuentas_contables. The getter hands out the same list reference that is
    ''' stored.
    ''' </summary>
    Private _cuentas_contables As List(Of AprobacionCuentaContable_BE)

    ''' <summary>
    ''' Returns the stored list reference, so changes a caller makes to the list show up in this
    ''' object.
    ''' </summary>
    Public Property Cuentas_contables() As List(Of AprobacionCuentaContable_BE)
        Get
            Return _cuentas_contables
        End Get
        Set(ByVal value As List(Of AprobacionCuentaContable_BE))
            _cuentas_contables = value
        End Set
    End Property
    Public Property Flag_secuencia() As String
        Get
            Return _flag_secuencia
        End Get
        Set(ByVal value As String)
            _flag_secuencia = value
        End Set
    End Property
    Public Property Flag_solicitud() As String
        Get
            Return _flag_solicitud
        End Get
        Set(ByVal value As String)
            _flag_solicitud = value
        End Set
    End Property
    Public Property Flag_ppto() As String
        Get
            Return _flag_ppto
        End Get
        Set(ByVal value As String)
            _flag_ppto = value
        End Set
    End Property
    Public Property Glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal value As String)
            _glosa = value
        End Set
    End Property
    Public Property Idempresa() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Integer)
            _idempresa = value
        End Set
    End Property
    Public Property Idgrupo_aprobacion() As Integer
        Get
            Return _idgrupo_aprobacion
        End Get
        Set(ByVal value As Integer)
            _idgrupo_aprobacion = value
        End Set
    End Property
    Public Property Grupos() As List(Of AprobacionesGrupos_BE)
        Get
            Return _grupos
        End Get
        Set(ByVal value As List(Of AprobacionesGrupos_BE))
            _grupos = value
        End Set
    End Property
    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property
    Public Property Detalles() As List(Of AprobacionesDetalle_BE)
        Get
            Return _detalles
        End Get
        Set(ByVal value As List(Of AprobacionesDetalle_BE))
            _detalles = value
        End Set
    End Property
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property
    Public Property Idaprobacion() As Integer
        Get
            Return _idaprobacion
        End Get
        Set(ByVal value As Integer)
            _idaprobacion = value
        End Set
    End Property
    ''' <summary>
    ''' Decimal, default 0. Unlike codigo_moneda, it is not checked for presence or sign.
    ''' </summary>
    Public Property Importe() As Decimal
        Get
            Return _importe
        End Get
        Set(ByVal value As Decimal)
            _importe = value
        End Set
    End Property
    Public Property Nombre_grupo() As String
        Get
            Return _nombre_grupo
        End Get
        Set(ByVal value As String)
            _nombre_grupo = value
        End Set
    End Property


    ''' <summary>
    ''' One approver row. Its Idaprobacion and Idgrupo_aprobacion are independent copies, not read
    ''' from the enclosing Aprobaciones_BE.
    ''' </summary>
    Public Class AprobacionesDetalle_BE
        Private _idaprobacion As Integer
        Private _secuencia_aprobacion As Integer
        Private _codigo_usuario As String
        ''' <summary>
        ''' Requerido and No_requerido are two separate strings. Nothing prevents both, or neither,
        ''' from being set.
        ''' </summary>
        Private _requerido As String
        Private _no_requerido As String
        ''' <summary>
        ''' Integer with default 0. The meaning of each number is not defined in this class.
        ''' </summary>
        Private _tipo_aprobador As Integer
        Private _idgrupo_aprobacion As Integer
        ''' <summary>
        ''' Nivel and Secuencia_aprobacion are both Integers. No ordering or uniqueness between rows
        ''' is checked.
        ''' </summary>
        Private _nivel As Integer

        Public Property Nivel() As Integer
            Get
                Return _nivel
            End Get
            Set(ByVal value As Integer)
                _nivel = value
            End Set
        End Property
        Public Property Idgrupo_aprobacion() As Integer
            Get
                Return _idgrupo_aprobacion
            End Get
            Set(ByVal value As Integer)
                _idgrupo_aprobacion = value
            End Set
        End Property
        Public Property Codigo_usuario() As String
            Get
                Return _codigo_usuario
            End Get
            Set(ByVal value As String)
                _codigo_usuario = value
            End Set
        End Property
        Public Property Idaprobacion() As Integer
            Get
                Return _idaprobacion
            End Get
            Set(ByVal value As Integer)
                _idaprobacion = value
            End Set
        End Property
        Public Property No_requerido() As String
            Get
                Return _no_requerido
            End Get
            Set(ByVal value As String)
                _no_requerido = value
            End Set
        End Property
        Public Property Requerido() As String
            Get
                Return _requerido
            End Get
            Set(ByVal value As String)
                _requerido = value
            End Set
        End Property
        Public Property Secuencia_aprobacion() As Integer
            Get
                Return _secuencia_aprobacion
            End Get
            Set(ByVal value As Integer)
                _secuencia_aprobacion = value
            End Set
        End Property
        Public Property Tipo_aprobador() As Integer
            Get
                Return _tipo_aprobador
            End Get
            Set(ByVal value As Integer)
                _tipo_aprobador = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' An id, a weight and a description, with no check on any of them.
    ''' </summary>
    Public Class AprobacionesTipo_BE
        Private _idtipo_aprobacion As Integer
        ''' <summary>
        ''' Peso accepts any Integer, including 0 and negative values.
        ''' </summary>
        Private _peso As Integer
        Private _descripcion As String

        Public Property Descripcion() As String
            Get
                Return _descripcion
            End Get
            Set(ByVal value As String)
                _descripcion = value
            End Set
        End Property
        Public Property Idtipo_aprobacion() As Integer
            Get
                Return _idtipo_aprobacion
            End Get
            Set(ByVal value As Integer)
                _idtipo_aprobacion = value
            End Set
        End Property
        Public Property Peso() As Integer
            Get
                Return _peso
            End Get
            Set(ByVal value As Integer)
                _peso = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' Pairs a group id with a user code. Nothing stops a user from appearing twice in the same
    ''' group.
    ''' </summary>
    Public Class AprobacionesGrupos_BE
        Private _idgrupo_aprobacion As Integer
        Private _Codigo_usuario As String

        Public Property Idgrupo_aprobacion() As Integer
            Get
                Return _idgrupo_aprobacion
            End Get
            Set(ByVal value As Integer)
                _idgrupo_aprobacion = value
            End Set
        End Property

        Public Property Codigo_usuario() As String
            Get
                Return _Codigo_usuario
            End Get
            Set(ByVal value As String)
                _Codigo_usuario = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Links an account string and a plan id to a group id. All three are stored as given.
    ''' </summary>
    Public Class AprobacionCuentaContable_BE
        ''' <summary>
        ''' The account is held as text, so any leading zeros or separators in it are kept exactly
        ''' as assigned.
        ''' </summary>
        Private _cuenta As String
        Private _idplancontable As Integer
        Private _idgrupo_aprobacion As Integer

        Public Property Cuenta() As String
            Get
                Return _cuenta
            End Get
            Set(ByVal value As String)
                _cuenta = value
            End Set
        End Property
        Public Property Idgrupo_aprobacion() As Integer
            Get
                Return _idgrupo_aprobacion
            End Get
            Set(ByVal value As Integer)
                _idgrupo_aprobacion = value
            End Set
        End Property
        Public Property Idplancontable() As Integer
            Get
                Return _idplancontable
            End Get
            Set(ByVal value As Integer)
                _idplancontable = value
            End Set
        End Property

    End Class
End Class

''' <summary>
''' No property exposes a list of detail rows. A BandejaAprobacionDetalle_BE is related to its
''' parent only by carrying the same Idbandeja value.
''' </summary>
Public Class BandejaAprobaciones_BE
    Private _idbandeja As Integer
    Private _idempresa As Integer
    Private _codigo_documento As String
    Private _idaprobacion As Integer
    Private _iddocumento As Integer
    Private _codigo_estado As String
    ''' <summary>
    ''' Date field with default DateTime.MinValue when not assigned.
    ''' </summary>
    Private _fecha_registros As Date

    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property Fecha_registros() As Date
        Get
            Return _fecha_registros
        End Get
        Set(ByVal value As Date)
            _fecha_registros = value
        End Set
    End Property
    Public Property Idaprobacion() As Integer
        Get
            Return _idaprobacion
        End Get
        Set(ByVal value As Integer)
            _idaprobacion = value
        End Set
    End Property
    Public Property Idbandeja() As Integer
        Get
            Return _idbandeja
        End Get
        Set(ByVal value As Integer)
            _idbandeja = value
        End Set
    End Property
    Public Property Iddocumento() As Integer
        Get
            Return _iddocumento
        End Get
        Set(ByVal value As Integer)
            _iddocumento = value
        End Set
    End Property
    Public Property Idempresa() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Integer)
            _idempresa = value
        End Set
    End Property

    ''' <summary>
    ''' Detail row for the parent, matched to it by Idbandeja, with Secuencia distinguishing rows of
    ''' the same parent.
    ''' </summary>
    Public Class BandejaAprobacionDetalle_BE
        Private _idbandeja As Integer
        Private _secuencia As Integer
        Private _codigo_usuario As String
        ''' <summary>
        ''' One declaration makes both fields String. Fecha_aprobacion is text, unlike the parent's
        ''' Date, so parsing or formatting it is up to callers.
        ''' </summary>
        Private _flag_aprobado, _fecha_aprobacion As String

        Public Property Codigo_usuario() As String
            Get
                Return _codigo_usuario
            End Get
            Set(ByVal value As String)
                _codigo_usuario = value
            End Set
        End Property
        Public Property Fecha_aprobacion() As String
            Get
                Return _fecha_aprobacion
            End Get
            Set(ByVal value As String)
                _fecha_aprobacion = value
            End Set
        End Property
        Public Property Flag_aprobado() As String
            Get
                Return _flag_aprobado
            End Get
            Set(ByVal value As String)
                _flag_aprobado = value
            End Set
        End Property
        Public Property Idbandeja() As Integer
            Get
                Return _idbandeja
            End Get
            Set(ByVal value As Integer)
                _idbandeja = value
            End Set
        End Property
        Public Property Secuencia() As Integer
            Get
                Return _secuencia
            End Get
            Set(ByVal value As Integer)
                _secuencia = value
            End Set
        End Property

    End Class
End Class
