''' <summary>
''' Holds one auxiliar record as a mutable object: identity, name parts, several addresses and phone
''' numbers, commercial and tax markers, zone and route codes, credit terms, birthday text and
''' transfer markers. Each public property wraps its own private field. Each getter returns that
''' field and each setter stores the incoming value unchanged, so no member checks ranges, trims
''' text or keeps related members in step. Members can be set in any order and read any number of
''' times without side effects. Unset members keep their type's default: Nothing for String, 0 for
''' Integer and Decimal, and Date.MinValue for Date.
''' </summary>
Public Class Auxiliar_BE
    ''' <summary>
    ''' Free text with no fixed set of values; any string, including Nothing or an empty string, is
    ''' accepted. Code that filters records by this value must use exactly the text that was
    ''' written, since no normalisation happens here.
    ''' </summary>
    Private _Tipo_Auxiliar As String
    Public Property Tipo_Auxiliar() As String
        Get
            Return _Tipo_Auxiliar
        End Get
        Set(ByVal Value As String)
            _Tipo_Auxiliar = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads 0 until set, so by this value alone a freshly created object cannot be told apart from
    ''' one whose code really is 0.
    ''' </summary>
    Private _Codigo_Auxiliar As Integer
    Public Property Codigo_Auxiliar() As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Auxiliar = Value
        End Set
    End Property
    ''' <summary>
    ''' Kept apart from Apellido_Paterno, Apellido_Materno and Nombres. Nothing here builds it from
    ''' those parts or splits it into them, so changing one leaves the others as they were.
    ''' </summary>
    Private _Auxiliar As String
    Public Property Auxiliar() As String
        Get
            Return _Auxiliar
        End Get
        Set(ByVal Value As String)
            _Auxiliar = Value
        End Set
    End Property
    ''' <summary>
    ''' Independent of Tipo_Identidad_SUNAT. Setting one does not fill the other, so code that needs
    ''' both must assign each explicitly.
    ''' </summary>
    Private _Tipo_Identidad As String
    Public Property Tipo_Identidad() As String
        Get
            Return _Tipo_Identidad
        End Get
        Set(ByVal Value As String)
            _Tipo_Identidad = Value
        End Set
    End Property
    Private _Tipo_Identidad_SUNAT As String
    Public Property Tipo_Identidad_SUNAT() As String
        Get
            Return _Tipo_Identidad_SUNAT
        End Get
        Set(ByVal Value As String)
            _Tipo_Identidad_SUNAT = Value
        End Set
    End Property
    ''' <summary>
    ''' Held as a String rather than a number, so leading zeros and non-digit characters survive
    ''' exactly as given. No length or check-digit test is made here.
    ''' </summary>
    Private _Numero_Identidad As String
    Public Property Numero_Identidad() As String
        Get
            Return _Numero_Identidad
        End Get
        Set(ByVal Value As String)
            _Numero_Identidad = Value
        End Set
    End Property
    ''' <summary>
    ''' A single free-text address kept apart from the structured street parts (Codigo_Via,
    ''' Nombre_Via, Numero_Via, Numero_Interior) and from Direccion_Entrega. None of these is
    ''' derived from another, so they can disagree unless the caller fills them together.
    ''' </summary>
    Private _Direccion As String
    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(ByVal Value As String)
            _Direccion = Value
        End Set
    End Property
    ''' <summary>
    ''' One of several independent contact strings, alongside Telefono2, Celular, Movil, Nextel and
    ''' Fax. Each has its own storage and no format rule.
    ''' </summary>
    Private _Telefono As String
    Public Property Telefono() As String
        Get
            Return _Telefono
        End Get
        Set(ByVal Value As String)
            _Telefono = Value
        End Set
    End Property
    Private _Direccion_Entrega As String
    Public Property Direccion_Entrega() As String
        Get
            Return _Direccion_Entrega
        End Get
        Set(ByVal Value As String)
            _Direccion_Entrega = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds only the numeric code, not a Vendedor_BE object, so a seller's details must be looked
    ''' up separately by this value. 0 is both the unset default and a possible code.
    ''' </summary>
    Private _Codigo_Vendedor As Integer
    Public Property Codigo_Vendedor() As Integer
        Get
            Return _Codigo_Vendedor
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Vendedor = Value
        End Set
    End Property
    Private _Codigo_Grupo As String
    Public Property Codigo_Grupo() As String
        Get
            Return _Codigo_Grupo
        End Get
        Set(ByVal Value As String)
            _Codigo_Grupo = Value
        End Set
    End Property
    ''' <summary>
    ''' A String rather than an Enum, so any text is stored. The set of meaningful status values is
    ''' defined outside this class.
    ''' </summary>
    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property
    ''' <summary>
    ''' Like every Flag_ member here, this is a String, not a Boolean. Any text, Nothing included,
    ''' is stored as is, so readers must compare against the exact marker text the rest of the
    ''' program writes; a Nothing flag is not equal to any marker string.
    ''' </summary>
    Private _Flag_Multiple As String
    Public Property Flag_Multiple() As String
        Get
            Return _Flag_Multiple
        End Get
        Set(ByVal Value As String)
            _Flag_Multiple = Value
        End Set
    End Property
    Private _Contacto As String
    Public Property Contacto() As String
        Get
            Return _Contacto
        End Get
        Set(ByVal Value As String)
            _Contacto = Value
        End Set
    End Property
    ''' <summary>
    ''' A String while Codigo_Auxiliar is an Integer, so it can carry codes that are not numeric.
    ''' The two members are not linked in any way.
    ''' </summary>
    Private _Codigo_Anterior As String
    Public Property Codigo_Anterior() As String
        Get
            Return _Codigo_Anterior
        End Get
        Set(ByVal Value As String)
            _Codigo_Anterior = Value
        End Set
    End Property
    Private _Codigo_Canal As String
    Public Property Codigo_Canal() As String
        Get
            Return _Codigo_Canal
        End Get
        Set(ByVal Value As String)
            _Codigo_Canal = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored independently of Flag_Agente_Percepcion and Flag_Buen_Contribuyente. The class does
    ''' not stop more than one of these markers from being set at the same time.
    ''' </summary>
    Private _Flag_Agente_Retencion As String
    Public Property Flag_Agente_Retencion() As String
        Get
            Return _Flag_Agente_Retencion
        End Get
        Set(ByVal Value As String)
            _Flag_Agente_Retencion = Value
        End Set
    End Property
    Private _Flag_Buen_Contribuyente As String
    Public Property Flag_Buen_Contribuyente() As String
        Get
            Return _Flag_Buen_Contribuyente
        End Get
        Set(ByVal Value As String)
            _Flag_Buen_Contribuyente = Value
        End Set
    End Property
    ''' <summary>
    ''' Numeric store code. Nombre_Tienda is a separate string, so the code and the name can
    ''' disagree unless both are filled from the same source.
    ''' </summary>
    Private _Tienda As Integer
    Public Property Tienda() As Integer
        Get
            Return _Tienda
        End Get
        Set(ByVal Value As Integer)
            _Tienda = Value
        End Set
    End Property
    ''' <summary>
    ''' Decimal with no range check. The class does not fix whether a rate is held as a whole
    ''' percentage or as a fraction, so 18 and 0.18 are both accepted and callers must keep to one
    ''' convention. Decimal keeps such values exact, unlike Double.
    ''' </summary>
    Private _Porc_Impuesto As Decimal
    Public Property Porc_Impuesto() As Decimal
        Get
            Return _Porc_Impuesto
        End Get
        Set(ByVal Value As Decimal)
            _Porc_Impuesto = Value
        End Set
    End Property
    ''' <summary>
    ''' Date is a value type, so an unset date reads as Date.MinValue (1 January of year 1) rather
    ''' than Nothing. A caller that needs to mean no date must test for that value.
    ''' </summary>
    Private _Fecha_Alta As Date
    Public Property Fecha_Alta() As Date
        Get
            Return _Fecha_Alta
        End Get
        Set(ByVal Value As Date)
            _Fecha_Alta = Value
        End Set
    End Property
    ''' <summary>
    ''' Also non-nullable. A record with no end date still holds Date.MinValue here unless another
    ''' value is set. A test such as Fecha_Baja &lt; Today is therefore true for an unset value,
    ''' because MinValue is earlier than any real date.
    ''' </summary>
    Private _Fecha_Baja As Date
    Public Property Fecha_Baja() As Date
        Get
            Return _Fecha_Baja
        End Get
        Set(ByVal Value As Date)
            _Fecha_Baja = Value
        End Set
    End Property
    ''' <summary>
    ''' Separate from Codigo_Auxiliar_Sucursal further down. Both are plain Integers with separate
    ''' storage, and setting one does not change the other.
    ''' </summary>
    Private _Sucursal As Integer
    Public Property Sucursal() As Integer
        Get
            Return _Sucursal
        End Get
        Set(ByVal Value As Integer)
            _Sucursal = Value
        End Set
    End Property
    Private _Codigo_Giro As Integer
    Public Property Codigo_Giro() As Integer
        Get
            Return _Codigo_Giro
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Giro = Value
        End Set
    End Property
    ''' <summary>
    ''' Same rule as Porc_Impuesto: negative values or values above 100 are stored unchanged, and
    ''' nothing here applies the discount to any amount.
    ''' </summary>
    Private _Porc_Descuento As Decimal
    Public Property Porc_Descuento() As Decimal
        Get
            Return _Porc_Descuento
        End Get
        Set(ByVal Value As Decimal)
            _Porc_Descuento = Value
        End Set
    End Property
    Private _Flag_Agente_Percepcion As String
    Public Property Flag_Agente_Percepcion() As String
        Get
            Return _Flag_Agente_Percepcion
        End Get
        Set(ByVal Value As String)
            _Flag_Agente_Percepcion = Value
        End Set
    End Property
    Private _Horario_Atencion As String
    Public Property Horario_Atencion() As String
        Get
            Return _Horario_Atencion
        End Get
        Set(ByVal Value As String)
            _Horario_Atencion = Value
        End Set
    End Property
    Private _Fax As String
    Public Property Fax() As String
        Get
            Return _Fax
        End Get
        Set(ByVal Value As String)
            _Fax = Value
        End Set
    End Property
    Private _Pagina_Web As String
    Public Property Pagina_Web() As String
        Get
            Return _Pagina_Web
        End Get
        Set(ByVal Value As String)
            _Pagina_Web = Value
        End Set
    End Property
    ''' <summary>
    ''' No address syntax check. Email1 and Email2 are independent, and either may be Nothing or
    ''' empty.
    ''' </summary>
    Private _Email1 As String
    Public Property Email1() As String
        Get
            Return _Email1
        End Get
        Set(ByVal Value As String)
            _Email1 = Value
        End Set
    End Property
    Private _Email2 As String
    Public Property Email2() As String
        Get
            Return _Email2
        End Get
        Set(ByVal Value As String)
            _Email2 = Value
        End Set
    End Property
    Private _Horario_Entrega As String
    Public Property Horario_Entrega() As String
        Get
            Return _Horario_Entrega
        End Get
        Set(ByVal Value As String)
            _Horario_Entrega = Value
        End Set
    End Property
    ''' <summary>
    ''' Delivery notes kept apart from Obs_Auxiliar and from Horario_Entrega. Each is plain text
    ''' with no length limit in this class.
    ''' </summary>
    Private _Obs_Entrega As String
    Public Property Obs_Entrega() As String
        Get
            Return _Obs_Entrega
        End Get
        Set(ByVal Value As String)
            _Obs_Entrega = Value
        End Set
    End Property
    ''' <summary>
    ''' Separate from Codigo_Modenda_Credito. The general currency code and the credit currency code
    ''' are stored independently, and nothing requires them to match.
    ''' </summary>
    Private _Codigo_Moneda As String
    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal Value As String)
            _Codigo_Moneda = Value
        End Set
    End Property
    Private _Codigo_ForPag As String
    Public Property Codigo_ForPag() As String
        Get
            Return _Codigo_ForPag
        End Get
        Set(ByVal Value As String)
            _Codigo_ForPag = Value
        End Set
    End Property
    Private _Codigo_Lista As Integer
    Public Property Codigo_Lista() As Integer
        Get
            Return _Codigo_Lista
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Lista = Value
        End Set
    End Property
    ''' <summary>
    ''' Two Integer zone members exist: this one and Zona further down. They have separate storage,
    ''' so setting one updates neither the other nor Nombre_Zona.
    ''' </summary>
    Private _Codigo_Zona As Integer
    Public Property Codigo_Zona() As Integer
        Get
            Return _Codigo_Zona
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Zona = Value
        End Set
    End Property
    ''' <summary>
    ''' Codigo_Ruta, Codigo_Visita and Numero_Recorrido are independent Integers that default to 0.
    ''' The class does not check them against each other or against any zone.
    ''' </summary>
    Private _Codigo_Ruta As Integer
    Public Property Codigo_Ruta() As Integer
        Get
            Return _Codigo_Ruta
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Ruta = Value
        End Set
    End Property
    Private _Codigo_Visita As Integer
    Public Property Codigo_Visita() As Integer
        Get
            Return _Codigo_Visita
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Visita = Value
        End Set
    End Property
    Private _Numero_Recorrido As Integer
    Public Property Numero_Recorrido() As Integer
        Get
            Return _Numero_Recorrido
        End Get
        Set(ByVal Value As Integer)
            _Numero_Recorrido = Value
        End Set
    End Property
    Private _Talla_Ropa As String
    Public Property Talla_Ropa() As String
        Get
            Return _Talla_Ropa
        End Get
        Set(ByVal Value As String)
            _Talla_Ropa = Value
        End Set
    End Property
    Private _Talla_Calzado As String
    Public Property Talla_Calzado() As String
        Get
            Return _Talla_Calzado
        End Get
        Set(ByVal Value As String)
            _Talla_Calzado = Value
        End Set
    End Property
    ''' <summary>
    ''' Kept as text, not Date, and independent of Cumpleanio_Dia and Cumpleanio_Mes. Nothing parses
    ''' or validates these, so for example "31" in Cumpleanio_Dia together with "02" in
    ''' Cumpleanio_Mes is stored without complaint.
    ''' </summary>
    Private _Cumpleanio As String
    Public Property Cumpleanio() As String
        Get
            Return _Cumpleanio
        End Get
        Set(ByVal Value As String)
            _Cumpleanio = Value
        End Set
    End Property
    Private _Cumpleanio_Dia As String
    Public Property Cumpleanio_Dia() As String
        Get
            Return _Cumpleanio_Dia
        End Get
        Set(ByVal Value As String)
            _Cumpleanio_Dia = Value
        End Set
    End Property
    Private _Cumpleanio_Mes As String
    Public Property Cumpleanio_Mes() As String
        Get
            Return _Cumpleanio_Mes
        End Get
        Set(ByVal Value As String)
            _Cumpleanio_Mes = Value
        End Set
    End Property
    Private _Cuenta_Contable As String
    Public Property Cuenta_Contable() As String
        Get
            Return _Cuenta_Contable
        End Get
        Set(ByVal Value As String)
            _Cuenta_Contable = Value
        End Set
    End Property
    ''' <summary>
    ''' Currency code for the credit amount in Importe_Credito. It is stored as given and is never
    ''' compared with Codigo_Moneda.
    ''' </summary>
    Private _Codigo_Modenda_Credito As String
    Public Property Codigo_Modenda_Credito() As String
        Get
            Return _Codigo_Modenda_Credito
        End Get
        Set(ByVal Value As String)
            _Codigo_Modenda_Credito = Value
        End Set
    End Property
    ''' <summary>
    ''' Decimal with no sign or limit check. A credit amount of 0 is indistinguishable from one that
    ''' was never set.
    ''' </summary>
    Private _Importe_Credito As Decimal
    Public Property Importe_Credito() As Decimal
        Get
            Return _Importe_Credito
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Credito = Value
        End Set
    End Property
    Private _Codigo_Auxiliar_Sucursal As Integer
    Public Property Codigo_Auxiliar_Sucursal() As Integer
        Get
            Return _Codigo_Auxiliar_Sucursal
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Auxiliar_Sucursal = Value
        End Set
    End Property
    ''' <summary>
    ''' An Integer, so a code written with leading zeros loses them once stored.
    ''' Codigo_Ubigeo_Entrega below is held separately and may differ from this one.
    ''' </summary>
    Private _Codigo_Ubigeo As Integer
    Public Property Codigo_Ubigeo() As Integer
        Get
            Return _Codigo_Ubigeo
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Ubigeo = Value
        End Set
    End Property
    Private _Codigo_Ubigeo_Entrega As Integer
    Public Property Codigo_Ubigeo_Entrega() As Integer
        Get
            Return _Codigo_Ubigeo_Entrega
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Ubigeo_Entrega = Value
        End Set
    End Property
    Private _Apellido_Paterno As String
    Public Property Apellido_Paterno() As String
        Get
            Return _Apellido_Paterno
        End Get
        Set(ByVal Value As String)
            _Apellido_Paterno = Value
        End Set
    End Property
    Private _Apellido_Materno As String
    Public Property Apellido_Materno() As String
        Get
            Return _Apellido_Materno
        End Get
        Set(ByVal Value As String)
            _Apellido_Materno = Value
        End Set
    End Property
    Private _Nombres As String
    Public Property Nombres() As String
        Get
            Return _Nombres
        End Get
        Set(ByVal Value As String)
            _Nombres = Value
        End Set
    End Property
    ''' <summary>
    ''' String marker kept alongside the name parts, but nothing here requires Apellido_Paterno,
    ''' Apellido_Materno or Nombres to be filled when it is set.
    ''' </summary>
    Private _Flag_PNatural As String
    Public Property Flag_PNatural() As String
        Get
            Return _Flag_PNatural
        End Get
        Set(ByVal Value As String)
            _Flag_PNatural = Value
        End Set
    End Property
    ''' <summary>
    ''' The destination and origin codes are plain Integers with no tie to Codigo_Auxiliar. If a
    ''' caller sets only one of them, the other stays 0.
    ''' </summary>
    Private _Codigo_Auxiliar_Destino As Integer
    Public Property Codigo_Auxiliar_Destino() As Integer
        Get
            Return _Codigo_Auxiliar_Destino
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Auxiliar_Destino = Value
        End Set
    End Property
    Private _Codigo_Auxiliar_Origen As Integer
    Public Property Codigo_Auxiliar_Origen() As Integer
        Get
            Return _Codigo_Auxiliar_Origen
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Auxiliar_Origen = Value
        End Set
    End Property
    Private _Codigo_Punto_Emision_Origen As Integer
    Public Property Codigo_Punto_Emision_Origen() As Integer
        Get
            Return _Codigo_Punto_Emision_Origen
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Punto_Emision_Origen = Value
        End Set
    End Property
    ''' <summary>
    ''' Text marker with no default value. It stays Nothing until assigned, so code that expects a
    ''' specific marker must set it explicitly.
    ''' </summary>
    Private _Flag_Enviado As String
    Public Property Flag_Enviado() As String
        Get
            Return _Flag_Enviado
        End Get
        Set(ByVal Value As String)
            _Flag_Enviado = Value
        End Set
    End Property
    Private _Codigo_Cobranza As String
    Public Property Codigo_Cobranza() As String
        Get
            Return _Codigo_Cobranza
        End Get
        Set(ByVal Value As String)
            _Codigo_Cobranza = Value
        End Set
    End Property
    Private _Codigo_Via As String
    Public Property Codigo_Via() As String
        Get
            Return _Codigo_Via
        End Get
        Set(ByVal Value As String)
            _Codigo_Via = Value
        End Set
    End Property
    Private _Nombre_Via As String
    Public Property Nombre_Via() As String
        Get
            Return _Nombre_Via
        End Get
        Set(ByVal Value As String)
            _Nombre_Via = Value
        End Set
    End Property
    ''' <summary>
    ''' Numero_Via and Numero_Interior are Strings, so non-numeric text is accepted as written and
    ''' no arithmetic is possible without conversion.
    ''' </summary>
    Private _Numero_Via As String
    Public Property Numero_Via() As String
        Get
            Return _Numero_Via
        End Get
        Set(ByVal Value As String)
            _Numero_Via = Value
        End Set
    End Property
    Private _Numero_Interior As String
    Public Property Numero_Interior() As String
        Get
            Return _Numero_Interior
        End Get
        Set(ByVal Value As String)
            _Numero_Interior = Value
        End Set
    End Property
    Private _Zona As Integer
    Public Property Zona() As Integer
        Get
            Return _Zona
        End Get
        Set(ByVal Value As Integer)
            _Zona = Value
        End Set
    End Property
    Private _Nombre_Zona As String
    Public Property Nombre_Zona() As String
        Get
            Return _Nombre_Zona
        End Get
        Set(ByVal Value As String)
            _Nombre_Zona = Value
        End Set
    End Property
    ''' <summary>
    ''' Numeric country code kept apart from the Pais text and from Flag_Extranjero. Nothing derives
    ''' one of these from another.
    ''' </summary>
    Private _Codigo_Pais As Integer
    Public Property Codigo_Pais() As Integer
        Get
            Return _Codigo_Pais
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Pais = Value
        End Set
    End Property
    Private _Referencia As String
    Public Property Referencia() As String
        Get
            Return _Referencia
        End Get
        Set(ByVal Value As String)
            _Referencia = Value
        End Set
    End Property
    Private _Telefono2 As String
    Public Property Telefono2() As String
        Get
            Return _Telefono2
        End Get
        Set(ByVal Value As String)
            _Telefono2 = Value
        End Set
    End Property
    Private _Celular As String
    Public Property Celular() As String
        Get
            Return _Celular
        End Get
        Set(ByVal Value As String)
            _Celular = Value
        End Set
    End Property
    ''' <summary>
    ''' Stores only extension text, not image data. Whether a leading dot is included is not decided
    ''' by this class.
    ''' </summary>
    Private _Extension_Foto As String
    Public Property Extension_Foto() As String
        Get
            Return _Extension_Foto
        End Get
        Set(ByVal Value As String)
            _Extension_Foto = Value
        End Set
    End Property
    Private _Abreviado As String
    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal Value As String)
            _Abreviado = Value
        End Set
    End Property
    Private _Nombre_Tienda As String
    Public Property Nombre_Tienda() As String
        Get
            Return _Nombre_Tienda
        End Get
        Set(ByVal Value As String)
            _Nombre_Tienda = Value
        End Set
    End Property
    Private _Movil As String
    Public Property Movil() As String
        Get
            Return _Movil
        End Get
        Set(ByVal Value As String)
            _Movil = Value
        End Set
    End Property
    Private _Flag_Personal As String
    Public Property Flag_Personal() As String
        Get
            Return _Flag_Personal
        End Get
        Set(ByVal Value As String)
            _Flag_Personal = Value
        End Set
    End Property
    Private _Obs_Auxiliar As String
    Public Property Obs_Auxiliar() As String
        Get
            Return _Obs_Auxiliar
        End Get
        Set(ByVal Value As String)
            _Obs_Auxiliar = Value
        End Set
    End Property
    Private _Flag_Web As String
    Public Property Flag_Web() As String
        Get
            Return _Flag_Web
        End Get
        Set(ByVal Value As String)
            _Flag_Web = Value
        End Set
    End Property
    Private _Flag_Central As String
    Public Property Flag_Central() As String
        Get
            Return _Flag_Central
        End Get
        Set(ByVal Value As String)
            _Flag_Central = Value
        End Set
    End Property
    Private _Flag_Extranjero As String
    Public Property Flag_Extranjero() As String
        Get
            Return _Flag_Extranjero
        End Get
        Set(ByVal Value As String)
            _Flag_Extranjero = Value
        End Set
    End Property
    Private _Pais As String
    Public Property Pais() As String
        Get
            Return _Pais
        End Get
        Set(ByVal Value As String)
            _Pais = Value
        End Set
    End Property
    ''' <summary>
    ''' Held as a String, so any code format is accepted. It is not linked to Cuenta_Contable.
    ''' </summary>
    Private _Centro_Costo As String
    Public Property Centro_Costo() As String
        Get
            Return _Centro_Costo
        End Get
        Set(ByVal Value As String)
            _Centro_Costo = Value
        End Set
    End Property
    Private _Flag_Madre As String
    Public Property Flag_Madre() As String
        Get
            Return _Flag_Madre
        End Get
        Set(ByVal Value As String)
            _Flag_Madre = Value
        End Set
    End Property
    Private _Flag_NoMailing As String
    Public Property Flag_NoMailing() As String
        Get
            Return _Flag_NoMailing
        End Get
        Set(ByVal Value As String)
            _Flag_NoMailing = Value
        End Set
    End Property
    Private _Flag_Taller As String
    Public Property Flag_Taller() As String
        Get
            Return _Flag_Taller
        End Get
        Set(ByVal Value As String)
            _Flag_Taller = Value
        End Set
    End Property
    Private _Representante_Legal As String
    Public Property Representante_Legal() As String
        Get
            Return _Representante_Legal
        End Get
        Set(ByVal Value As String)
            _Representante_Legal = Value
        End Set
    End Property
    Private _Nextel As String
    Public Property Nextel() As String
        Get
            Return _Nextel
        End Get
        Set(ByVal Value As String)
            _Nextel = Value
        End Set
    End Property
    ''' <summary>
    ''' The backing field is spelled in lower case, unlike the others. Visual Basic identifiers are
    ''' case-insensitive, so a second field named _Origen could not be declared beside it.
    ''' </summary>
    Private _origen As String
    Public Property Origen() As String
        Get
            Return _origen
        End Get
        Set(ByVal Value As String)
            _origen = Value
        End Set
    End Property
End Class
