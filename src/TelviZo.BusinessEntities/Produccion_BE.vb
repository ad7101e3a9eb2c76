''' <summary>
''' Holds one production record as plain properties, mostly get/set over private fields with no
''' validation, plus two nested row types and a separate TallasyColores_BE record. Only FECHA_CIERRE
''' does work: it keeps its date as invariant round-trip text and parses it back on each read, while
''' FECHA_CREACION, FECHA_ACTUALIZA, FECHA_CIERRE_USER and FECHA_EXTORNO are strings stored exactly
''' as given. Amounts are Decimal and default to 0D, and the lists DETALLES and Servicios start as
''' Nothing. Nothing links paired fields such as CODIGO_EMPRESA and IDEMPRESA or CODIGO_FASE and
''' IdFase; callers must keep them consistent.
''' </summary>
Public Class Produccion_BE

    ''' <summary>
    ''' Record key; 0 on a new instance, so this field alone cannot tell an unsaved record from one
    ''' with id 0.
    ''' </summary>
    Private _CODIGO_PRODUCCION As Integer
    Public Property CODIGO_PRODUCCION() As Integer
        Get
            Return _CODIGO_PRODUCCION
        End Get
        Set(ByVal value As Integer)
            _CODIGO_PRODUCCION = value
        End Set
    End Property

    ''' <summary>
    ''' Text code kept apart from the Int32 IDEMPRESA further down; setting one does not change the
    ''' other.
    ''' </summary>
    Private _CODIGO_EMPRESA As String
    Public Property CODIGO_EMPRESA() As String
        Get
            Return _CODIGO_EMPRESA
        End Get
        Set(ByVal value As String)
            _CODIGO_EMPRESA = value
        End Set
    End Property

    ''' <summary>
    ''' TIPO_AUXILIAR and CODIGO_AUXILIAR are independent of each other and of the Auxiliar
    ''' auto-property near the end.
    ''' </summary>
    Private _TIPO_AUXILIAR As String
    Public Property TIPO_AUXILIAR() As String
        Get
            Return _TIPO_AUXILIAR
        End Get
        Set(ByVal value As String)
            _TIPO_AUXILIAR = value
        End Set
    End Property

    Private _CODIGO_AUXILIAR As Integer
    Public Property CODIGO_AUXILIAR() As Integer
        Get
            Return _CODIGO_AUXILIAR
        End Get
        Set(ByVal value As Integer)
            _CODIGO_AUXILIAR = value
        End Set
    End Property

    ''' <summary>
    ''' Plain Date that reads Date.MinValue when unset; unlike FECHA_CIERRE, it is held as a Date,
    ''' not as text.
    ''' </summary>
    Private _FECHA_INICIO As Date
    Public Property FECHA_INICIO() As Date
        Get
            Return _FECHA_INICIO
        End Get
        Set(ByVal value As Date)
            _FECHA_INICIO = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until the FECHA_CIERRE setter first runs; only that setter writes it, so once set it
    ''' holds the setter's round-trip text.
    ''' </summary>
    Private _FECHA_CIERRE As String
    ''' <summary>
    ''' FECHA_CIERRE is stored as text and converted on each access. The setter writes the value in
    ''' round-trip form under the invariant culture, and the getter parses it the same way. An unset
    ''' value reads back as Date's default value.
    ''' </summary>
    Public Property FECHA_CIERRE() As Date
        Get

            ' Date.Parse throws on a Nothing string, so this guard is what lets an unset value
            ' come back as Date's default instead of an exception.
            If _FECHA_CIERRE Is Nothing Then Return Nothing
            ' RoundtripKind restores the stored Kind: a Utc value was written with a trailing Z
            ' and reads back as Utc, a Local one carries an offset and reads back as Local, and an
            ' Unspecified one has neither.
            Return Date.Parse(_FECHA_CIERRE, System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.RoundtripKind)
        End Get
        Set(ByVal value As Date)
            ' The "o" format writes all seven fractional-second digits, so the ticks survive the
            ' round trip through the getter.
            _FECHA_CIERRE = value.ToString("o", System.Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property

    ''' <summary>
    ''' COSTO_DIRECTO, COSTO_INDIRECTO and their _MN and _ME variants below are stored separately;
    ''' no property is computed from another, TIPO_CAMBIO included.
    ''' </summary>
    Private _COSTO_DIRECTO As Decimal
    Public Property COSTO_DIRECTO() As Decimal
        Get
            Return _COSTO_DIRECTO
        End Get
        Set(ByVal value As Decimal)
            _COSTO_DIRECTO = value
        End Set
    End Property

    Private _COSTO_INDIRECTO As Decimal
    Public Property COSTO_INDIRECTO() As Decimal
        Get
            Return _COSTO_INDIRECTO
        End Get
        Set(ByVal value As Decimal)
            _COSTO_INDIRECTO = value
        End Set
    End Property

    Private _PRODUCCION As Decimal
    Public Property PRODUCCION() As Decimal
        Get
            Return _PRODUCCION
        End Get
        Set(ByVal value As Decimal)
            _PRODUCCION = value
        End Set
    End Property

    Private _GLOSA As String
    Public Property GLOSA() As String
        Get
            Return _GLOSA
        End Get
        Set(ByVal value As String)
            _GLOSA = value
        End Set
    End Property

    Private _USUARIO_CREACION As String
    Public Property USUARIO_CREACION() As String
        Get
            Return _USUARIO_CREACION
        End Get
        Set(ByVal value As String)
            _USUARIO_CREACION = value
        End Set
    End Property

    Private _MAQUINA_CREACION As String
    Public Property MAQUINA_CREACION() As String
        Get
            Return _MAQUINA_CREACION
        End Get
        Set(ByVal value As String)
            _MAQUINA_CREACION = value
        End Set
    End Property

    Private _CODIGO_ESTADO As String
    Public Property CODIGO_ESTADO() As String
        Get
            Return _CODIGO_ESTADO
        End Get
        Set(ByVal value As String)
            _CODIGO_ESTADO = value
        End Set
    End Property

    ''' <summary>
    ''' Like FECHA_ACTUALIZA, FECHA_CIERRE_USER and FECHA_EXTORNO, this is raw text with no parsing,
    ''' so its format is whatever the caller supplies.
    ''' </summary>
    Private _FECHA_CREACION As String
    Public Property FECHA_CREACION() As String
        Get
            Return _FECHA_CREACION
        End Get
        Set(ByVal value As String)
            _FECHA_CREACION = value
        End Set
    End Property

    Private _USUARIO_ACTUALIZA As String
    Public Property USUARIO_ACTUALIZA() As String
        Get
            Return _USUARIO_ACTUALIZA
        End Get
        Set(ByVal value As String)
            _USUARIO_ACTUALIZA = value
        End Set
    End Property

    Private _MAQUINA_ACTUALIZA As String
    Public Property MAQUINA_ACTUALIZA() As String
        Get
            Return _MAQUINA_ACTUALIZA
        End Get
        Set(ByVal value As String)
            _MAQUINA_ACTUALIZA = value
        End Set
    End Property

    Private _FECHA_ACTUALIZA As String
    Public Property FECHA_ACTUALIZA() As String
        Get
            Return _FECHA_ACTUALIZA
        End Get
        Set(ByVal value As String)
            _FECHA_ACTUALIZA = value
        End Set
    End Property

    ''' <summary>
    ''' CODIGO_FASE, IdFase and Idfase_Anterior are three independent Int32 values; setting one
    ''' updates neither of the others.
    ''' </summary>
    Private _CODIGO_FASE As Integer
    Public Property CODIGO_FASE() As Integer
        Get
            Return _CODIGO_FASE
        End Get
        Set(ByVal value As Integer)
            _CODIGO_FASE = value
        End Set
    End Property

    ''' <summary>
    ''' Plain Date; Date.MinValue when unset, and no check orders it against FECHA_INICIO.
    ''' </summary>
    Private _Fecha_Inicio_Fase As Date
    Public Property Fecha_Inicio_Fase() As Date
        Get
            Return _Fecha_Inicio_Fase
        End Get
        Set(ByVal value As Date)
            _Fecha_Inicio_Fase = value
        End Set
    End Property

    ''' <summary>
    ''' No range check, so zero or negative counts are stored as given.
    ''' </summary>
    Private _NUMERO_LOTES As Integer
    Public Property NUMERO_LOTES() As Integer
        Get
            Return _NUMERO_LOTES
        End Get
        Set(ByVal value As Integer)
            _NUMERO_LOTES = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given with 0D as its unset value; no property in this class multiplies or divides
    ''' by it.
    ''' </summary>
    Private _TIPO_CAMBIO As Decimal
    Public Property TIPO_CAMBIO() As Decimal
        Get
            Return _TIPO_CAMBIO
        End Get
        Set(ByVal value As Decimal)
            _TIPO_CAMBIO = value
        End Set
    End Property

    Private _IMPRESION As String
    Public Property IMPRESION() As String
        Get
            Return _IMPRESION
        End Get
        Set(ByVal value As String)
            _IMPRESION = value
        End Set
    End Property

    ''' <summary>
    ''' Each _MN and _ME amount is set on its own; none is filled from its partner.
    ''' </summary>
    Private _GASTOS_MENSUALES_MN As Decimal
    Public Property GASTOS_MENSUALES_MN() As Decimal
        Get
            Return _GASTOS_MENSUALES_MN
        End Get
        Set(ByVal value As Decimal)
            _GASTOS_MENSUALES_MN = value
        End Set
    End Property

    Private _GASTOS_MENSUALES_ME As Decimal
    Public Property GASTOS_MENSUALES_ME() As Decimal
        Get
            Return _GASTOS_MENSUALES_ME
        End Get
        Set(ByVal value As Decimal)
            _GASTOS_MENSUALES_ME = value
        End Set
    End Property

    Private _COSTO_DIRECTO_ME As Decimal
    Public Property COSTO_DIRECTO_ME() As Decimal
        Get
            Return _COSTO_DIRECTO_ME
        End Get
        Set(ByVal value As Decimal)
            _COSTO_DIRECTO_ME = value
        End Set
    End Property

    Private _COSTO_INDIRECTO_ME As Decimal
    Public Property COSTO_INDIRECTO_ME() As Decimal
        Get
            Return _COSTO_INDIRECTO_ME
        End Get
        Set(ByVal value As Decimal)
            _COSTO_INDIRECTO_ME = value
        End Set
    End Property

    ''' <summary>
    ''' No check keeps this projected date after FECHA_INICIO or relates it to FECHA_CIERRE.
    ''' </summary>
    Private _FECHA_TERMINO_PROYECTADO As Date
    Public Property FECHA_TERMINO_PROYECTADO() As Date
        Get
            Return _FECHA_TERMINO_PROYECTADO
        End Get
        Set(ByVal value As Date)
            _FECHA_TERMINO_PROYECTADO = value
        End Set
    End Property

    Private _OBS As String
    Public Property OBS() As String
        Get
            Return _OBS
        End Get
        Set(ByVal value As String)
            _OBS = value
        End Set
    End Property

    Private _COSTO_DIRECTO_MN As Decimal
    Public Property COSTO_DIRECTO_MN() As Decimal
        Get
            Return _COSTO_DIRECTO_MN
        End Get
        Set(ByVal value As Decimal)
            _COSTO_DIRECTO_MN = value
        End Set
    End Property

    Private _COSTO_INDIRECTO_MN As Decimal
    Public Property COSTO_INDIRECTO_MN() As Decimal
        Get
            Return _COSTO_INDIRECTO_MN
        End Get
        Set(ByVal value As Decimal)
            _COSTO_INDIRECTO_MN = value
        End Set
    End Property

    Private _CODIGO_MARCA As Integer
    Public Property CODIGO_MARCA() As Integer
        Get
            Return _CODIGO_MARCA
        End Get
        Set(ByVal value As Integer)
            _CODIGO_MARCA = value
        End Set
    End Property

    Private _CODIGO_PLANTA As Integer
    Public Property CODIGO_PLANTA() As Integer
        Get
            Return _CODIGO_PLANTA
        End Get
        Set(ByVal value As Integer)
            _CODIGO_PLANTA = value
        End Set
    End Property

    Private _ANIO As Integer
    Public Property ANIO() As Integer
        Get
            Return _ANIO
        End Get
        Set(ByVal value As Integer)
            _ANIO = value
        End Set
    End Property

    Private _ORDEN As Integer
    Public Property ORDEN() As Integer
        Get
            Return _ORDEN
        End Get
        Set(ByVal value As Integer)
            _ORDEN = value
        End Set
    End Property

    Private _CODIGO_TIPO_PRODUCCION As Integer
    Public Property CODIGO_TIPO_PRODUCCION() As Integer
        Get
            Return _CODIGO_TIPO_PRODUCCION
        End Get
        Set(ByVal value As Integer)
            _CODIGO_TIPO_PRODUCCION = value
        End Set
    End Property

    Private _USUARIO_CIERRE As String
    Public Property USUARIO_CIERRE() As String
        Get
            Return _USUARIO_CIERRE
        End Get
        Set(ByVal value As String)
            _USUARIO_CIERRE = value
        End Set
    End Property

    Private _MAQUINA_CIERRE As String
    Public Property MAQUINA_CIERRE() As String
        Get
            Return _MAQUINA_CIERRE
        End Get
        Set(ByVal value As String)
            _MAQUINA_CIERRE = value
        End Set
    End Property

    ''' <summary>
    ''' Text kept apart from the Date-typed FECHA_CIERRE; nothing keeps the two in step.
    ''' </summary>
    Private _FECHA_CIERRE_USER As String
    Public Property FECHA_CIERRE_USER() As String
        Get
            Return _FECHA_CIERRE_USER
        End Get
        Set(ByVal value As String)
            _FECHA_CIERRE_USER = value
        End Set
    End Property

    Private _USUARIO_EXTORNO As String
    Public Property USUARIO_EXTORNO() As String
        Get
            Return _USUARIO_EXTORNO
        End Get
        Set(ByVal value As String)
            _USUARIO_EXTORNO = value
        End Set
    End Property

    Private _MAQUINA_EXTORNO As String
    Public Property MAQUINA_EXTORNO() As String
        Get
            Return _MAQUINA_EXTORNO
        End Get
        Set(ByVal value As String)
            _MAQUINA_EXTORNO = value
        End Set
    End Property

    Private _FECHA_EXTORNO As String
    Public Property FECHA_EXTORNO() As String
        Get
            Return _FECHA_EXTORNO
        End Get
        Set(ByVal value As String)
            _FECHA_EXTORNO = value
        End Set
    End Property

    ''' <summary>
    ''' Held as text rather than Boolean, so any string is accepted and no allowed set of values is
    ''' enforced here.
    ''' </summary>
    Private _FLAG_GASTOFABRIL As String
    Public Property FLAG_GASTOFABRIL() As String
        Get
            Return _FLAG_GASTOFABRIL
        End Get
        Set(ByVal value As String)
            _FLAG_GASTOFABRIL = value
        End Set
    End Property

    Private _IDPERSONA As Integer
    Public Property IDPERSONA() As Integer
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Integer)
            _IDPERSONA = value
        End Set
    End Property

    Private _IDOT As Integer
    Public Property IDOT() As Integer
        Get
            Return _IDOT
        End Get
        Set(ByVal value As Integer)
            _IDOT = value
        End Set
    End Property


    ''' <summary>
    ''' Auto-implemented, unlike its neighbours; defaults to 0 and is unrelated to IdFase except by
    ''' name.
    ''' </summary>
    Public Property Idfase_Anterior() As Integer


    Private _IdFase As Integer
    Public Property IdFase() As Integer
        Get
            Return _IdFase
        End Get
        Set(value As Integer)
            _IdFase = value
        End Set
    End Property

    Private _IDEMPRESA As Integer
    Public Property IDEMPRESA() As Integer
        Get
            Return _IDEMPRESA
        End Get
        Set(ByVal value As Integer)
            _IDEMPRESA = value
        End Set
    End Property

    Private _IDAUDITORIA As Integer
    Public Property IDAUDITORIA() As Integer
        Get
            Return _IDAUDITORIA
        End Get
        Set(ByVal value As Integer)
            _IDAUDITORIA = value
        End Set
    End Property

    ''' <summary>
    ''' Not filled from TIPO_AUXILIAR or CODIGO_AUXILIAR; Nothing until assigned.
    ''' </summary>
    Public Property Auxiliar() As String

    ''' <summary>
    ''' Nothing on a new instance, so assign a list before adding rows; inside this class DetalleBE
    ''' names the nested type below, not RegistroDocumentos_BE.DetalleBE.
    ''' </summary>
    Public Property DETALLES() As List(Of DetalleBE)

    ''' <summary>
    ''' Row of product code, IDOT and a Decimal PRODUCCION amount; its IDOT and PRODUCCION are
    ''' separate from the record's properties of the same names.
    ''' </summary>
    Public Class DetalleBE
        Public Property CODIGO_PRODUCTO As String
        Public Property IDOT As Integer
        Public Property PRODUCCION As Decimal
    End Class

    ''' <summary>
    ''' Nothing until assigned, like DETALLES.
    ''' </summary>
    Public Property Servicios() As List(Of DetalleOS)

    ''' <summary>
    ''' Row with its own tipo_Cambio, codigo_moneda and codigo_estado, apart from the record's
    ''' TIPO_CAMBIO and CODIGO_ESTADO; idorden is text while the record's IDOT is Int32.
    ''' </summary>
    Public Class DetalleOS
        Public Property idorden As String
        Public Property precio_unitario As Decimal
        Public Property cantidad As Decimal
        Public Property fecha As Date
        Public Property tipo_Cambio As Decimal
        Public Property codigo_moneda As String
        Public Property codigo_estado As String
        Public Property codigo_producto As String
    End Class

End Class

''' <summary>
''' Separate record of four Int32 values defaulting to 0; no property of Produccion_BE refers to it.
''' </summary>
Public Class TallasyColores_BE
    Public Property idod As Integer
    Public Property idtalla As Integer
    Public Property idcolor As Integer
    Public Property cantidad As Integer
End Class
