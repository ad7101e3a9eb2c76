' Declares plain data classes with no behaviour of their own. Every public member is a property
' that stores and returns a value without validation, and no class calls another. Header classes
' carry child rows in List properties whose element types are nested classes, and those lists stay
' Nothing until a caller assigns them. Clientes_BE has no members of its own and only groups four
' nested classes, each with a Boolean Sw flag. Values repeated between a header and its rows
' (keys, currency, rates, percentages, flags) are never copied or checked here, so whoever fills
' the objects must keep them consistent.
#Region "Clases Contabilidad"


''' <summary>
''' All properties are auto-implemented, so on a new instance the Integers read 0, the Strings read
''' Nothing and Fecha_Giro reads Date.MinValue. Nothing here rejects those defaults before the
''' object is passed on.
''' </summary>
Public Class Voucher_Egreso_BE
    Public Property Codigo_Voucher_Egreso As Integer
    Public Property IdProyecto As Integer
    Public Property Codigo_Estado As String
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Fecha_Giro As Date
    Public Property IdAuditoria As Integer
    ''' <summary>
    ''' Secuencia_Proyecto (Integer) and Numeracion_Proyecto (String) are stored independently. No
    ''' code derives one from the other, so a caller that changes one must set the other itself.
    ''' </summary>
    Public Property Secuencia_Proyecto As Integer
    Public Property Numeracion_Proyecto As String

    Public Property Glosa As String
End Class

''' <summary>
''' Header object whose row collection is Detalles. The header fields and the row fields are filled
''' separately by callers and never reconciled in this class.
''' </summary>
Public Class Credito_BE

    Public Property IdCredito As Integer
    Public Property Fecha As Date
    Public Property Importe As Decimal
    Public Property Tipo_Cambio As Decimal
    Public Property Glosa As String
    Public Property Codigo_Moneda As String
    Public Property Codigo_Estado As String
    Public Property IdPersona As Integer
    Public Property Tipo_Persona As Integer
    Public Property IdVoucher As Integer
    Public Property IdAuditoria As Integer
    Public Property IdProyecto As Integer

    ''' <summary>
    ''' Detalles has no initializer, so it is Nothing on a new instance, and calling Detalles.Add
    ''' before assigning a List throws NullReferenceException. Inside this class the unqualified
    ''' DetalleBE resolves to the nested Credito_BE.DetalleBE.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Shares its name with ConsignacionTortevex_BE.DetalleBE. Outside this class, refer to it as
    ''' Credito_BE.DetalleBE so the two line types are not confused.
    ''' </summary>
    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Cuenta As String
        ''' <summary>
        ''' Codigo_Moneda, Tipo_Cambio, IdPersona, Tipo_Persona and Glosa also exist on the header.
        ''' Each row keeps its own copy, and nothing forces a row to match the header.
        ''' </summary>
        Public Property Codigo_Moneda As String
        ''' <summary>
        ''' Importe, Importe_Soles and Importe_Dolares are three separately stored amounts. Setting
        ''' Importe to 100 leaves both of the other amounts at 0 until they are assigned, and
        ''' Tipo_Cambio is never applied to any of them here.
        ''' </summary>
        Public Property Importe As Decimal
        Public Property Importe_Soles As Decimal
        Public Property Importe_Dolares As Decimal
        Public Property Codigo_Documento As String
        Public Property Documento As String
        Public Property Fecha_Emision As DateTime
        ''' <summary>
        ''' DH is an unrestricted String, so any text, including Nothing, is accepted as stored.
        ''' </summary>
        Public Property DH As String
        Public Property Glosa As String
        Public Property Centro_Costo As String
        Public Property Tipo_Cambio As Decimal
        Public Property IdPersona As Integer
        Public Property Tipo_Persona As Integer
        Public Property Analitico As String
        Public Property Partida As String
        ''' <summary>
        ''' Codigo_Concepto, IdAnexo and Area_Trabajo are Integers, so an unset value reads 0. Code
        ''' that reads them cannot tell "not assigned" apart from a real 0.
        ''' </summary>
        Public Property Codigo_Concepto As Integer
        Public Property IdAnexo As Integer
        Public Property Area_Trabajo As Integer
        Public Property Codigo_Usuario_Gasto_Aprobacion As String
        Public Property Area_Trabajo_Gasto_Aprobacion As Integer


        ''' <summary>
        ''' The name fields below, together with Doc, Anexo and Persona, sit beside code fields such
        ''' as Cuenta, Partida and Codigo_Concepto. Nothing here fills a name from its code, so
        ''' setting Cuenta leaves Cuenta_Nombre unchanged.
        ''' </summary>
        Public Property Cuenta_Nombre As String
        Public Property Partida_Nombre As String
        Public Property Concepto_Nombre As String
        Public Property Doc As String
        Public Property Anexo As String
        Public Property Persona As String
        Public Property Area_Trabajo_Nombre As String
        Public Property Area_Trabajo_Gasto_Aprobacion_Nombre As String

    End Class
End Class
#End Region

''' <summary>
''' Written with explicit private backing fields instead of auto-properties, but every getter and
''' setter only passes the value through. Behaviour matches an auto-property, and any validation
''' would have to be added inside these setters.
''' </summary>
Public Class Canal_BE
    Dim _idcanal As Integer
    Dim _canal As String
    Dim _abreviado As String
    Dim _idauditoria As Integer
    Dim _codigo_estado As String
    ''' <summary>
    ''' Porc_descuento is stored exactly as given, with no range check. A value of -5 or 150 is kept
    ''' as is.
    ''' </summary>
    Dim _porc_descuento As Decimal
    ''' <summary>
    ''' Flag_precio (String) and Tipo_precios (Integer) are independent fields, and no code ties the
    ''' value of one to the other.
    ''' </summary>
    Dim _flag_precio As String
    Dim _tipo_precios As Integer

    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(ByVal value As String)
            _abreviado = value
        End Set
    End Property

    Public Property Canal() As String
        Get
            Return _canal
        End Get
        Set(ByVal value As String)
            _canal = value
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

    Public Property Flag_precio() As String
        Get
            Return _flag_precio
        End Get
        Set(ByVal value As String)
            _flag_precio = value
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

    Public Property Idcanal() As Integer
        Get
            Return _idcanal
        End Get
        Set(ByVal value As Integer)
            _idcanal = value
        End Set
    End Property

    Public Property Porc_descuento() As Decimal
        Get
            Return _porc_descuento
        End Get
        Set(ByVal value As Decimal)
            _porc_descuento = value
        End Set
    End Property

    Public Property Tipo_precios() As Integer
        Get
            Return _tipo_precios
        End Get
        Set(ByVal value As Integer)
            _tipo_precios = value
        End Set
    End Property

End Class


''' <summary>
''' Acts only as a container. The outer class declares no fields or properties, so callers
''' instantiate the nested classes directly, for example Clientes_BE.DistribucionBE.
''' </summary>
Public Class Clientes_BE
#Region "Observacion del Cliente o Persona"
    ''' <summary>
    ''' Holds the name parts, birth date and free-text remarks for one person, keyed by Idpersona.
    ''' </summary>
    Public Class ReferenciaVentasBE
        Dim _idpersona As Integer
        Dim _primerNombre As String
        Dim _segundoNombre As String
        ''' <summary>
        ''' Nombres is kept next to PrimerNombre and SegundoNombre. Nothing concatenates or splits
        ''' them, so all three must be set by the caller.
        ''' </summary>
        Dim _nombres As String
        Dim _apellidoPaterno As String
        Dim _apellidoMaterno As String
        Dim _fechaNacimiento As Date
        Dim _observaciones As String
        ''' <summary>
        ''' Boolean flag that defaults to False on every new instance. The same kind of flag appears
        ''' in each sibling nested class.
        ''' </summary>
        Dim _sw As Boolean

        ''' <summary>
        ''' Spelled sw here but Sw in the sibling classes. Visual Basic code treats the two
        ''' spellings as the same name.
        ''' </summary>
        Public Property sw() As Boolean
            Get
                Return _sw
            End Get
            Set(ByVal value As Boolean)
                _sw = value
            End Set
        End Property

        Public Property Idpersona() As Integer
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Integer)
                _idpersona = value
            End Set
        End Property


        Public Property Nombres() As String
            Get
                Return _nombres
            End Get
            Set(ByVal value As String)
                _nombres = value
            End Set
        End Property

        Public Property ApellidoMaterno() As String
            Get
                Return _apellidoMaterno
            End Get
            Set(ByVal value As String)
                _apellidoMaterno = value
            End Set
        End Property



        Public Property ApellidoPaterno() As String
            Get
                Return _apellidoPaterno
            End Get
            Set(ByVal value As String)
                _apellidoPaterno = value
            End Set
        End Property

        Public Property FechaNacimiento() As Date
            Get
                Return _fechaNacimiento
            End Get
            Set(ByVal value As Date)
                _fechaNacimiento = value
            End Set
        End Property


        Public Property Observaciones() As String
            Get
                Return _observaciones
            End Get
            Set(ByVal value As String)
                _observaciones = value
            End Set
        End Property

        Public Property PrimerNombre() As String
            Get
                Return _primerNombre
            End Get
            Set(ByVal value As String)
                _primerNombre = value
            End Set
        End Property


        Public Property SegundoNombre() As String
            Get
                Return _segundoNombre
            End Get
            Set(ByVal value As String)
                _segundoNombre = value
            End Set
        End Property


    End Class
#End Region

#Region "Distribucion de Clientes o Personas"
    ''' <summary>
    ''' Holds the classification and location identifiers for one person, keyed by Idpersona. Every
    ''' Id value is an Integer that reads 0 until assigned.
    ''' </summary>
    Public Class DistribucionBE
        Dim _idpersona As Integer
        Dim _idcluster As Integer
        Dim _idDistribucion As Integer
        Dim _idCanal As Integer
        Dim _idTipoNegocio As Integer
        Dim _idTipoCliente As Integer
        Dim _idZona As Integer
        Dim _idRuta As Integer
        Dim _idModulo As Integer
        ''' <summary>
        ''' Ubigeo is an Integer, so a code with leading zeros loses them once stored. For example,
        ''' 010101 is kept as 10101.
        ''' </summary>
        Dim _ubigeo As Integer
        ''' <summary>
        ''' DiasVisita is free text with no format enforced, so the caller and the reader must agree
        ''' on how days are written.
        ''' </summary>
        Dim _diasVisita As String
        ''' <summary>
        ''' The backing field and its property Idpronvincia keep this spelling. Renaming the
        ''' property breaks every caller that uses it.
        ''' </summary>
        Dim _idpronvincia As Integer
        Dim _iddistrito As Integer
        ''' <summary>
        ''' Departamento (String) and Iddepartamento (Integer) are both stored. Neither is looked up
        ''' from the other.
        ''' </summary>
        Dim _departamento As String
        Dim _localidad As String
        Dim _iddepartamento As Integer
        ''' <summary>
        ''' Latitud and Longitud are Strings and are never parsed here, so the number format is
        ''' whatever the caller supplied.
        ''' </summary>
        Dim _latitud As String
        Dim _longitud As String
        Dim _sw As Boolean

        Public Property Latitud() As String
            Get
                Return _latitud
            End Get
            Set(ByVal value As String)
                _latitud = value
            End Set
        End Property


        Public Property Iddepartamento() As Integer
            Get
                Return _iddepartamento
            End Get
            Set(ByVal value As Integer)
                _iddepartamento = value
            End Set
        End Property

        Public Property Departamento() As String
            Get
                Return _departamento
            End Get
            Set(ByVal value As String)
                _departamento = value
            End Set
        End Property

        Public Property Iddistrito() As Integer
            Get
                Return _iddistrito
            End Get
            Set(ByVal value As Integer)
                _iddistrito = value
            End Set
        End Property

        Public Property Idpronvincia() As Integer
            Get
                Return _idpronvincia
            End Get
            Set(ByVal value As Integer)
                _idpronvincia = value
            End Set
        End Property

        Public Property Localidad() As String
            Get
                Return _localidad
            End Get
            Set(ByVal value As String)
                _localidad = value
            End Set
        End Property


        Public Property Longitud() As String
            Get
                Return _longitud
            End Get
            Set(ByVal value As String)
                _longitud = value
            End Set
        End Property

        Public Property Sw() As Boolean
            Get
                Return _sw
            End Get
            Set(ByVal value As Boolean)
                _sw = value
            End Set
        End Property


        Public Property Idpersona() As Integer
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Integer)
                _idpersona = value
            End Set
        End Property

        Public Property Idcluster() As Integer
            Get
                Return _idcluster
            End Get
            Set(ByVal value As Integer)
                _idcluster = value
            End Set
        End Property

        Public Property DiasVisita() As String
            Get
                Return _diasVisita
            End Get
            Set(ByVal value As String)
                _diasVisita = value
            End Set
        End Property


        Public Property IdCanal() As Integer
            Get
                Return _idCanal
            End Get
            Set(ByVal value As Integer)
                _idCanal = value
            End Set
        End Property


        Public Property IdDistribucion() As Integer
            Get
                Return _idDistribucion
            End Get
            Set(ByVal value As Integer)
                _idDistribucion = value
            End Set
        End Property


        Public Property IdModulo() As Integer
            Get
                Return _idModulo
            End Get
            Set(ByVal value As Integer)
                _idModulo = value
            End Set
        End Property


        Public Property IdRuta() As Integer
            Get
                Return _idRuta
            End Get
            Set(ByVal value As Integer)
                _idRuta = value
            End Set
        End Property


        Public Property IdTipoCliente() As Integer
            Get
                Return _idTipoCliente
            End Get
            Set(ByVal value As Integer)
                _idTipoCliente = value
            End Set
        End Property


        Public Property IdTipoNegocio() As Integer
            Get
                Return _idTipoNegocio
            End Get
            Set(ByVal value As Integer)
                _idTipoNegocio = value
            End Set
        End Property


        Public Property IdZona() As Integer
            Get
                Return _idZona
            End Get
            Set(ByVal value As Integer)
                _idZona = value
            End Set
        End Property


        Public Property Ubigeo() As Integer
            Get
                Return _ubigeo
            End Get
            Set(ByVal value As Integer)
                _ubigeo = value
            End Set
        End Property


    End Class
#End Region

#Region "Creditos de los Clientes o Perdonas"
    ''' <summary>
    ''' Holds the credit and guarantee data for one person, keyed by Idpersona, with Idgarantia
    ''' identifying the guarantee.
    ''' </summary>
    Public Class CreditosBE
        Dim _idpersona As Integer
        Dim _idgarantia As Integer
        ''' <summary>
        ''' FlagAprobado is an unrestricted String, not a Boolean, so any text is accepted as
        ''' stored.
        ''' </summary>
        Dim _flagAprobado As String
        ''' <summary>
        ''' LineaCredito is a Decimal with no lower bound enforced, and it defaults to 0.
        ''' </summary>
        Dim _lineaCredito As Decimal
        ''' <summary>
        ''' VencimientioGarantia defaults to Date.MinValue when not assigned. Code that compares
        ''' dates will treat an unset value as the earliest possible date.
        ''' </summary>
        Dim _vencimientioGarantia As Date
        Dim _entidad As String
        Dim _kardex As String
        Dim _notario As String
        Dim _documentoReferencia As String
        Dim _observaciones As String

        Dim _sw As Boolean

        Public Property Sw() As Boolean
            Get
                Return _sw
            End Get
            Set(ByVal value As Boolean)
                _sw = value
            End Set
        End Property


        Public Property Idpersona() As Integer
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Integer)
                _idpersona = value
            End Set
        End Property

        Public Property Notario() As String
            Get
                Return _notario
            End Get
            Set(ByVal value As String)
                _notario = value
            End Set
        End Property

        Public Property DocumentoReferencia() As String

            Get
                Return _documentoReferencia
            End Get
            Set(ByVal value As String)
                _documentoReferencia = value
            End Set
        End Property

        Public Property Entidad() As String
            Get
                Return _entidad
            End Get
            Set(ByVal value As String)
                _entidad = value
            End Set
        End Property

        Public Property FlagAprobado() As String
            Get
                Return _flagAprobado
            End Get
            Set(ByVal value As String)
                _flagAprobado = value
            End Set
        End Property

        Public Property Idgarantia() As Integer
            Get
                Return _idgarantia
            End Get
            Set(ByVal value As Integer)
                _idgarantia = value
            End Set
        End Property

        Public Property Kardex() As String
            Get
                Return _kardex
            End Get
            Set(ByVal value As String)
                _kardex = value
            End Set
        End Property

        Public Property LineaCredito() As Decimal
            Get
                Return _lineaCredito
            End Get
            Set(ByVal value As Decimal)
                _lineaCredito = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Return _observaciones
            End Get
            Set(ByVal value As String)
                _observaciones = value
            End Set
        End Property

        Public Property VencimientioGarantia() As Date
            Get
                Return _vencimientioGarantia
            End Get
            Set(ByVal value As Date)
                _vencimientioGarantia = value
            End Set
        End Property

    End Class
#End Region

#Region "Zonificacion de los Clientes o Personas"
    ''' <summary>
    ''' Idzona, Idruta and Idmodulo also appear in DistribucionBE. The two classes are separate
    ''' objects, and nothing keeps their values in step.
    ''' </summary>
    Public Class ZonificacionBE
        Dim _idpersona As Integer
        Dim _idempresa As Integer
        Dim _idzona As Integer
        Dim _idruta As Integer
        Dim _idmodulo As Integer

        ''' <summary>
        ''' Numero_recorrido is a plain Integer with no range or uniqueness check.
        ''' </summary>
        Dim _numero_recorrido As Integer
        Dim _sw As Boolean

        Public Property Sw() As Boolean
            Get
                Return _sw
            End Get
            Set(ByVal value As Boolean)
                _sw = value
            End Set
        End Property

        Public Property Idpersona() As Integer
            Get
                Return _idpersona
            End Get
            Set(ByVal value As Integer)
                _idpersona = value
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

        Public Property Numero_recorrido() As Integer
            Get
                Return _numero_recorrido
            End Get
            Set(ByVal value As Integer)
                _numero_recorrido = value
            End Set
        End Property


        Public Property Idmodulo() As Integer
            Get
                Return _idmodulo
            End Get
            Set(ByVal value As Integer)
                _idmodulo = value
            End Set
        End Property

        Public Property Idruta() As Integer
            Get
                Return _idruta
            End Get
            Set(ByVal value As Integer)
                _idruta = value
            End Set
        End Property

        Public Property Idzona() As Integer
            Get
                Return _idzona
            End Get
            Set(ByVal value As Integer)
                _idzona = value
            End Set
        End Property

    End Class
#End Region

End Class
''' <summary>
''' Header whose child rows live in Marcas and Categorias. The row classes repeat the header key,
''' and nothing here copies it into them.
''' </summary>
Public Class ConsignacionParametros_BE
    Public Property idauditoria As Integer
    Public Property IDTIPO_CONSIGNACION As Integer
    ''' <summary>
    ''' Marcas and Categorias have no initializer and are Nothing on a new instance. Assign a List
    ''' before adding rows.
    ''' </summary>
    Public Property Marcas As List(Of consignacion_parametro_persona_marca_BE)
    Public Property Categorias As List(Of consignacion_parametro_persona_categoria_BE)

    Public Property idconsignacion_parametro As Integer
    Public Property idpersona As Integer
    Public Property flag_marca As String
    ''' <summary>
    ''' No check keeps fecha_inicio on or before fecha_fin. Either date reads Date.MinValue if left
    ''' unset.
    ''' </summary>
    Public Property fecha_inicio As Date
    Public Property fecha_fin As Date
    ''' <summary>
    ''' porc_asegurado exists on the header, on each marca row and on each categoria row. These are
    ''' three independent values, and none is computed from another.
    ''' </summary>
    Public Property porc_asegurado As Decimal
    Public Property codigo_estado As String

    ''' <summary>
    ''' One row per brand entry. The pair idconsignacion_parametro plus secuencia identifies the row
    ''' within its header.
    ''' </summary>
    Public Class consignacion_parametro_persona_marca_BE
        ''' <summary>
        ''' The caller must copy the header's idconsignacion_parametro into each row, because
        ''' nothing does it automatically.
        ''' </summary>
        Public Property idconsignacion_parametro As Integer
        Public Property secuencia As Integer
        Public Property codigo_marca As Integer
        Public Property porc_asegurado As Decimal
        ''' <summary>
        ''' flag_marca also exists on the header, and the two values are not synchronised.
        ''' </summary>
        Public Property flag_marca As String

    End Class

    ''' <summary>
    ''' Row keyed by idconsignacion_parametro and secuencia, pairing a codigo_marca with an
    ''' idcategoria.
    ''' </summary>
    Public Class consignacion_parametro_persona_categoria_BE
        Public Property idconsignacion_parametro As Integer
        Public Property secuencia As Integer
        ''' <summary>
        ''' codigo_marca is an Integer here, while the consignment detail class below stores
        ''' CODIGO_MARCA as a String. Moving a value between them needs an explicit conversion.
        ''' </summary>
        Public Property codigo_marca As Integer
        Public Property idcategoria As Integer
        Public Property porc_asegurado As Decimal
    End Class

End Class
''' <summary>
''' Header with its own nested row type. The header key and dates are stored once, and each row
''' repeats the header key.
''' </summary>
Public Class ConsignacionTortevex_BE
    ''' <summary>
    ''' Inside the enclosing class, the unqualified name DetalleBE refers to this nested type, not
    ''' to Credito_BE.DetalleBE.
    ''' </summary>
    Public Class DetalleBE

        Public Property CAJA_TORTEVEX As String
        Public Property CANTIDAD As Integer
        Public Property CODIGO_MARCA As String
        Public Property CODIGO_PRODUCTO As String
        Public Property DESCRIPCION_TORTEVEX As String
        Public Property DSCTO_ITEM_TORTEVEX As Decimal
        Public Property DSCTO_TICKET_TORTEVEX As Decimal
        ''' <summary>
        ''' DSCTO_TOTAL is stored and never computed. Setting the item discount to 5 and the ticket
        ''' discount to 3 leaves the total at 0 until it is assigned.
        ''' </summary>
        Public Property DSCTO_TOTAL_TORTEVEX As Decimal
        Public Property FECHA As Date
        ''' <summary>
        ''' Repeats the header key property of the same name. The caller must set it on every row to
        ''' keep the rows tied to their header.
        ''' </summary>
        Public Property IDLIQCONRIPLEY As Integer
        Public Property Idlocal As Integer
        Public Property IDSUCURSAL As Integer
        Public Property MARKUP As Decimal
        Public Property SECUENCIA As Integer
        ''' <summary>
        ''' SKU is an Integer while CODIGO_PRODUCTO is a String. The two are set separately and
        ''' never cross-checked.
        ''' </summary>
        Public Property SKU As Integer
        Public Property SUCURSAL_TORTEVEX As String
        Public Property TICKET_TORTEVEX As String
        Public Property TIPODOC_TORTEVEX As Integer
        Public Property VALOR_VENTA As Decimal
        Public Property VENDEDOR_TORTEVEX As String
        Public Property VENTA_TORTEVEX As String

    End Class

    ''' <summary>
    ''' Header key. The rows in Detalles carry a copy of it that is not filled in automatically.
    ''' </summary>
    Public Property IDLIQCONRIPLEY As Integer
    Public Property NUMERO As Integer
    Public Property GLOSA As String
    Public Property FECHA_INICIO As Date
    Public Property FECHA_FINAL As Date
    Public Property IDAUDITORIA As Integer
    ''' <summary>
    ''' Nothing on a new instance, so assign a List before adding rows. Its element type is this
    ''' class's nested DetalleBE.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

End Class
