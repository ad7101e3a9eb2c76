' Carries the attributes of one product as private fields, each exposed by a read-write property:
' codes with their descriptions, several price tiers and currencies, stock limits, physical and
' textile measures, cutting settings and flags. The class declares no constructor, method or
' event, so all state lives in the fields and properties can be read or written in any order. Data
' goes in only through the setters and comes out only through the getters, unchanged. Because
' nothing ties one property to another, whoever fills an instance decides which groups of fields
' belong together.
Imports System
Imports System.Data.SqlClient

''' <summary>
''' Mutable holder for one product row. No property validates, converts or links its value to
''' another, so every rule about ranges, allowed codes or consistency between fields belongs to
''' whatever fills or reads the object.
''' </summary>
Public Class Producto_POS_BE

    ''' <summary>
    ''' Until set, String fields hold Nothing and Decimal and Integer fields hold 0. A reader
    ''' therefore cannot tell an unset price, stock limit or numeric code from one explicitly set to
    ''' zero.
    ''' </summary>
    Private _Codigo_Producto As String
    ''' <summary>
    ''' Producto is the main description. Abreviado and Producto2 are never produced from it, so a
    ''' shortened or second description stays Nothing until a caller writes it.
    ''' </summary>
    Private _Producto As String
    ''' <summary>
    ''' No length limit applies here, so a 200-character abbreviation is kept whole. Any column
    ''' width limit has to be enforced by the code that fills or saves the object.
    ''' </summary>
    Private _Abreviado As String
    ''' <summary>
    ''' Codigo_Compra and Codigo_Venta are separate strings with no rule between them. One can be
    ''' Nothing while the other is set, or both can hold the same text.
    ''' </summary>
    Private _Codigo_Compra As String
    Private _Codigo_Venta As String
    ''' <summary>
    ''' Each code and its text form (Codigo_UniMed and UniMed, Codigo_Categoria and Categoria,
    ''' Codigo_Marca and Marca, and so on) are separate fields. Setting the code never refreshes the
    ''' text, so both must be filled together.
    ''' </summary>
    Private _Codigo_UniMed As String
    Private _UniMed As String
    Private _Codigo_Categoria As String
    Private _Categoria As String
    ''' <summary>
    ''' Codigo_Ubicacion, Codigo_Fabrica and Codigo_Marca are Integer while most other codes are
    ''' String. For these, 0 is the only "unset" value, and comparisons against String codes need a
    ''' conversion.
    ''' </summary>
    Private _Codigo_Ubicacion As Integer
    ''' <summary>
    ''' Stored as given. No other field in this class refers to this code, so any meaning it has
    ''' comes from the code that reads it.
    ''' </summary>
    Private _Codigo_CatNivel As String
    Private _Codigo_Generico As String
    ''' <summary>
    ''' The Integer codes have a VB conversion rule. Assigning DBNull.Value to one, as when copying
    ''' straight from a data row, raises InvalidCastException, so a null column must be replaced
    ''' with a number before the setter runs.
    ''' </summary>
    Private _Codigo_Fabrica As Integer
    Private _Codigo_Marca As Integer
    Private _Marca As String
    ''' <summary>
    ''' Because this is a String, leading zeros and any length survive. A code such as "0012345"
    ''' keeps both zeros, where an Integer would drop them. No check digit or format is verified.
    ''' </summary>
    Private _Codigo_Barras As String
    ''' <summary>
    ''' The price tiers sit side by side and none is computed from another here. These include
    ''' Precio_Publico, Precio_Publico1 and Precio_Publico2, the distributor, export, _Me and Kardex
    ''' variants. Changing one never updates the rest.
    ''' </summary>
    Private _Precio_Publico As Decimal
    ''' <summary>
    ''' Codigo_Grupo is a String while Codigo_SubGrupo is an Integer. Matching a subgroup to its
    ''' group therefore needs the caller's own conversion and lookup, since neither field refers to
    ''' the other.
    ''' </summary>
    Private _Codigo_Grupo As String
    Private _Codigo_Familia As String
    ''' <summary>
    ''' Moneda_Venta, Codigo_Moneda_Compra and Codigo_Moneda_Fob pair with their prices only by
    ''' name. Nothing here checks that a price and its currency code are set together.
    ''' </summary>
    Private _Moneda_Venta As String
    ''' <summary>
    ''' Decimal holds these prices exactly in base ten, so 12.345 stays 12.345. No rounding to a
    ''' number of currency decimals happens here; any rounding is up to the caller.
    ''' </summary>
    Private _Precio_Distribuidor As Decimal
    Private _Codigo_Moneda_Compra As String
    ''' <summary>
    ''' A purchase price above Precio_Publico is accepted. No margin or ordering between cost and
    ''' sale prices is checked, and negative values such as -5 are stored as given.
    ''' </summary>
    Private _Precio_Compra As Decimal
    Private _Codigo_Moneda_Fob As String
    Private _Precio_Fob As Decimal
    ''' <summary>
    ''' Free text. No format or length is checked, and nothing in the class reads it.
    ''' </summary>
    Private _Cuenta As String
    ''' <summary>
    ''' Any string is accepted as a state code. No list of allowed states exists here, and changing
    ''' it does not alter prices, flags or stock limits.
    ''' </summary>
    Private _Codigo_Estado As String
    ''' <summary>
    ''' No ordering among tiers is kept. Precio_Publico1 may be higher or lower than Precio_Publico,
    ''' and a tier left at 0 reads the same as a free item.
    ''' </summary>
    Private _Precio_Publico1 As Decimal
    Private _Precio_Publico2 As Decimal
    Private _Precio_Distribuidor1 As Decimal
    Private _Precio_Distribuidor2 As Decimal
    ''' <summary>
    ''' The classification levels are not checked against each other. Codigo_SubLinea can be set
    ''' while Codigo_Linea is Nothing, and a sub-line from one line can sit beside a different
    ''' line's code.
    ''' </summary>
    Private _Codigo_Linea As String
    Private _Linea As String
    Private _Codigo_SubLinea As String
    Private _SubLinea As String
    ''' <summary>
    ''' Codigo_Color and Codigo_Color_Proveedor are separate fields. Setting one copies nothing into
    ''' the other, so a supplier color code can differ from the product's own.
    ''' </summary>
    Private _Codigo_Color As String
    Private _Color As String
    ''' <summary>
    ''' This String season code and the Integer CodigoTemporada further down are independent fields.
    ''' Setting one leaves the other untouched.
    ''' </summary>
    Private _Codigo_Temporada As String
    Private _Temporada As String
    ''' <summary>
    ''' Composition is free text that is never parsed. A composition whose parts do not add up to
    ''' 100 is stored exactly as written.
    ''' </summary>
    Private _Composicion As String
    Private _Precio_Exportacion As Decimal
    ''' <summary>
    ''' Codigo_Diseno and Codigo_Diseno_Proveedor are unrelated fields, and Diseno is not looked up
    ''' from either code.
    ''' </summary>
    Private _Codigo_Diseno As String
    Private _Diseno As String
    ''' <summary>
    ''' Unlike Color and Diseno, this code has no matching description field in this class. Its text
    ''' has to come from wherever the code is resolved.
    ''' </summary>
    Private _Codigo_Tejido As String
    Private _Precio_Expo1 As Decimal
    Private _Precio_Expo2 As Decimal
    ''' <summary>
    ''' Every Flag_ property is free text. Any value, including Nothing or an empty string, is
    ''' accepted, so the allowed values are defined by the code that reads them.
    ''' </summary>
    Private _Flag_Sincroniza As String
    ''' <summary>
    ''' Both stock limits accept any Decimal. Nothing here enforces Stock_Minimo &lt;= Stock_Maximo
    ''' or non-negative values, so a product with minimum 10 and maximum 5 can be stored.
    ''' </summary>
    Private _Stock_Maximo As Decimal
    Private _Stock_Minimo As Decimal
    ''' <summary>
    ''' No exchange rate is held in this class. Setting Precio_Distribuidor to 100 leaves this field
    ''' at 0 on a new object until a caller converts the price and writes it.
    ''' </summary>
    Private _Precio_Distribuidor_Me As Decimal
    Private _Precio_Distribuidor1_Me As Decimal
    Private _Precio_Distribuidor2_Me As Decimal
    Private _Precio_Publico_Me As Decimal
    Private _Precio_Publico1_Me As Decimal
    Private _Precio_Publico2_Me As Decimal
    ''' <summary>
    ''' Stored exactly as given, with no range applied. This class does not fix whether 12.5 means
    ''' 12.5 percent or 1250 percent, so writers and readers of every Porc_ field must agree on the
    ''' scale.
    ''' </summary>
    Private _Porc_Descuento As Decimal
    ''' <summary>
    ''' The two Kardex prices are plain values. Neither is derived from purchase, public or
    ''' distributor prices, so all four can disagree.
    ''' </summary>
    Private _Precio_Kardex_mn As Decimal
    Private _Precio_Kardex_me As Decimal
    ''' <summary>
    ''' Codigo_Insumo is Integer while Codigo_Insumo_Principal is String. The two are not linked and
    ''' cannot be compared without a conversion.
    ''' </summary>
    Private _Codigo_Insumo As Integer
    ''' <summary>
    ''' A second text description, never filled from Producto.
    ''' </summary>
    Private _Producto2 As String
    ''' <summary>
    ''' Stored as a Decimal with no range. Negative and zero amounts are accepted, and nothing here
    ''' compares it with any price.
    ''' </summary>
    Private _Linea_Credito As Decimal
    ''' <summary>
    ''' Any Integer is accepted as a packaging code. With no matching description field here, its
    ''' text lives elsewhere.
    ''' </summary>
    Private _Codigo_Empaque As Integer
    Private _Flag_New As String
    Private _Flag_Inafecto As String
    Private _Flag_Enviado As String
    ''' <summary>
    ''' Medida_Cubicaje is stored, not derived from the other measures. Setting Largo 2, Ancho 3 and
    ''' Altura 4 leaves Cubicaje at its previous value (0 on a new object), not 24.
    ''' </summary>
    Private _Medida_Largo As Decimal
    ''' <summary>
    ''' No unit of measure is stored with these dimensions or with Medida_Peso. A length of 2 reads
    ''' the same whether the writer meant meters or centimeters, so writers and readers must share
    ''' the unit.
    ''' </summary>
    Private _Medida_Ancho As Decimal
    Private _Medida_Altura As Decimal
    Private _Medida_Espesor As Decimal
    Private _Medida_Peso As Decimal
    Private _Medida_Cubicaje As Decimal
    Private _Flag_Percepcion As String
    ''' <summary>
    ''' Not assigned or incremented here. Two instances can hold the same sequence number, and a new
    ''' object starts at 0.
    ''' </summary>
    Private _Secuencia_Producto As Integer
    ''' <summary>
    ''' Any Integer is accepted, including 0 and negative counts.
    ''' </summary>
    Private _Numero_Tomos As Integer
    Private _Codigo_SubGrupo As Integer
    ''' <summary>
    ''' Kept as text, so separators and leading zeros in a tariff code are preserved.
    ''' Partida_Arancelaria_Compra is a separate field and is not copied from this one.
    ''' </summary>
    Private _Partida_Arancelaria As String
    ''' <summary>
    ''' The supplier-side codes are plain strings with no link to the product's own design, color or
    ''' auxiliary codes.
    ''' </summary>
    Private _Codigo_Diseno_Proveedor As String
    Private _Codigo_Auxiliar_Proveedor As String
    Private _Codigo_Color_Proveedor As String
    ''' <summary>
    ''' Medida_Densidad, Medida_Rendimiento and the Consumo_ fields are text, unlike the Decimal
    ''' measures above. Any arithmetic on them needs parsing by the caller, and no number format is
    ''' fixed here.
    ''' </summary>
    Private _Medida_Densidad As String
    ''' <summary>
    ''' Free text. No set of allowed values is defined here.
    ''' </summary>
    Private _Tubular_Abierta As String
    ''' <summary>
    ''' The washed shrinkage figures (_Lavado) and the plain shrinkage figures further down are
    ''' independent Decimals. A change to one pair leaves the other at its earlier value.
    ''' </summary>
    Private _Porc_Encogimiento_Ancho_Lavado As Decimal
    Private _Porc_Encogimiento_Largo_Lavado As Decimal
    ''' <summary>
    ''' The numeric Solidez_Lavado and its text Solidez_Glosa_Lavado are kept separately. Nothing
    ''' keeps them in step, and the same holds for Solidez and Solidez_Glosa.
    ''' </summary>
    Private _Solidez_Lavado As Integer
    Private _Solidez_Glosa_Lavado As String
    Private _Medida_Rendimiento As String
    Private _Consumo_Neto As String
    Private _Consumo_Lineal As String
    Private _Consumo_Kilos As String
    ''' <summary>
    ''' Waste percentage is only stored. It is never applied to the consumption fields, so
    ''' Consumo_Neto reads the same whatever Porc_Merma holds.
    ''' </summary>
    Private _Porc_Merma As Decimal
    Private _Porc_Encogimiento_Ancho As Decimal
    Private _Porc_Encogimiento_Largo As Decimal
    Private _Solidez As Integer
    Private _Solidez_Glosa As String
    ''' <summary>
    ''' All cutting settings are text, including Horas_Reposo_Corte. Hours are not numeric here and
    ''' are not range-checked.
    ''' </summary>
    Private _Presentacion_Corte As String
    Private _Tendido_Corte As String
    Private _Altura_Tendido_Corte As String
    Private _Inclinacion_Corte As String
    Private _Reposo_Corte As String
    Private _Horas_Reposo_Corte As String
    Private _Cabeceado_Corte As String
    ''' <summary>
    ''' Free text with no check. Nothing here compares it with any other company field.
    ''' </summary>
    Private _Codigo_Empresa_Origen As String
    Private _Flag_Print As String
    ''' <summary>
    ''' Designer and material are Integer codes without description fields in this class, so 0 is
    ''' what a reader sees when they were never set.
    ''' </summary>
    Private _Codigo_Disenador As Integer
    Private _Codigo_Material As Integer
    ''' <summary>
    ''' Codigo_Largo is a String code and has no link to the Decimal Medida_Largo. Setting one
    ''' leaves the other unchanged.
    ''' </summary>
    Private _Codigo_Largo As String
    Private _Partida_Arancelaria_Compra As String
    ''' <summary>
    ''' An Integer with no range or lookup. Any value, including 0 and negatives, is stored.
    ''' </summary>
    Private _Hecho_En As Integer
    Private _Estilo As String
    Private _Codigo_Insumo_Principal As String
    ''' <summary>
    ''' Any Integer is accepted. No enumeration limits the product type, so the code that reads it
    ''' defines which values are valid.
    ''' </summary>
    Private _Tipo_Producto As Integer
    ''' <summary>
    ''' The field and property names keep this exact spelling. Binding by name, such as a data
    ''' column mapped to a property, must use the same spelling or the value is not matched.
    ''' </summary>
    Private _Codigo_Insumos_Linea_Porveedor As Integer
    Private _Flag_No_Kardex As String
    ''' <summary>
    ''' Integer, matching Temporada_BE.CodigoTemporada, so it is the field to use when joining to a
    ''' season object rather than the String Codigo_Temporada.
    ''' </summary>
    Private _CodigoTemporada As Integer
    ''' <summary>
    ''' Kept apart from Categoria, Linea and SubLinea. Changing those never copies the old value
    ''' here; whoever changes a classification must set the matching _Anterior field.
    ''' </summary>
    Private _Categoria_Anterior As String
    Private _Linea_Anterior As String
    Private _SubLinea_Anterior As String

    ''' <summary>
    ''' Every property below is a plain pass-through to its backing field, with no trimming, case
    ''' change or null check. Nothing and an empty string are stored as different values.
    ''' </summary>
    Public Property Codigo_Producto() As String
        Get
            ' Returns the stored reference. .NET strings are immutable, so a caller cannot alter
            ' the stored code through the returned value.
            Return _Codigo_Producto
        End Get
        Set(ByVal value As String)
            ' Only this field changes. The class overrides neither Equals nor GetHashCode, so two
            ' instances with the same Codigo_Producto compare as different objects and stay
            ' separate entries in a hash-based collection.
            _Codigo_Producto = value
        End Set
    End Property

    Public Property Producto() As String
        Get
            Return _Producto
        End Get
        Set(ByVal value As String)
            _Producto = value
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

    Public Property Codigo_Compra() As String
        Get
            Return _Codigo_Compra
        End Get
        Set(ByVal value As String)
            _Codigo_Compra = value
        End Set
    End Property

    Public Property Codigo_Venta() As String
        Get
            Return _Codigo_Venta
        End Get
        Set(ByVal value As String)
            _Codigo_Venta = value
        End Set
    End Property

    Public Property Codigo_UniMed() As String
        Get
            ' Returns the code alone. A reader wanting the unit name must read UniMed, which this
            ' getter never fills.
            Return _Codigo_UniMed
        End Get
        Set(ByVal value As String)
            _Codigo_UniMed = value
        End Set
    End Property

    Public Property UniMed() As String
        Get
            Return _UniMed
        End Get
        Set(ByVal value As String)
            _UniMed = value
        End Set
    End Property

    Public Property Codigo_Categoria() As String
        Get
            Return _Codigo_Categoria
        End Get
        Set(ByVal value As String)
            _Codigo_Categoria = value
        End Set
    End Property

    Public Property Categoria() As String
        Get
            Return _Categoria
        End Get
        Set(ByVal value As String)
            _Categoria = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer location code, so a data-row null has to be turned into a number before it
    ''' reaches this setter.
    ''' </summary>
    Public Property Codigo_Ubicacion() As Integer
        Get
            Return _Codigo_Ubicacion
        End Get
        Set(ByVal value As Integer)
            _Codigo_Ubicacion = value
        End Set
    End Property

    Public Property Codigo_CatNivel() As String
        Get
            Return _Codigo_CatNivel
        End Get
        Set(ByVal value As String)
            _Codigo_CatNivel = value
        End Set
    End Property

    Public Property Codigo_Generico() As String
        Get
            Return _Codigo_Generico
        End Get
        Set(ByVal value As String)
            _Codigo_Generico = value
        End Set
    End Property

    Public Property Codigo_Fabrica() As Integer
        Get
            Return _Codigo_Fabrica
        End Get
        Set(ByVal value As Integer)
            _Codigo_Fabrica = value
        End Set
    End Property

    Public Property Codigo_Marca() As Integer
        Get
            Return _Codigo_Marca
        End Get
        Set(ByVal value As Integer)
            _Codigo_Marca = value
        End Set
    End Property

    Public Property Marca() As String
        Get
            Return _Marca
        End Get
        Set(ByVal value As String)
            _Marca = value
        End Set
    End Property

    Public Property Codigo_Barras() As String
        Get
            Return _Codigo_Barras
        End Get
        Set(ByVal value As String)
            _Codigo_Barras = value
        End Set
    End Property

    Public Property Precio_Publico() As Decimal
        Get
            ' Decimal is a value type, so the caller gets a copy. Changing that copy leaves the
            ' stored price untouched until the setter is called.
            Return _Precio_Publico
        End Get
        Set(ByVal value As Decimal)
            ' Whatever Decimal is passed is stored, with no rounding and no check for zero or
            ' negative prices.
            _Precio_Publico = value
        End Set
    End Property

    Public Property Codigo_Grupo() As String
        Get
            Return _Codigo_Grupo
        End Get
        Set(ByVal value As String)
            _Codigo_Grupo = value
        End Set
    End Property

    Public Property Codigo_Familia() As String
        Get
            Return _Codigo_Familia
        End Get
        Set(ByVal value As String)
            _Codigo_Familia = value
        End Set
    End Property

    Public Property Moneda_Venta() As String
        Get
            Return _Moneda_Venta
        End Get
        Set(ByVal value As String)
            _Moneda_Venta = value
        End Set
    End Property

    Public Property Precio_Distribuidor() As Decimal
        Get
            Return _Precio_Distribuidor
        End Get
        Set(ByVal value As Decimal)
            _Precio_Distribuidor = value
        End Set
    End Property

    Public Property Codigo_Moneda_Compra() As String
        Get
            Return _Codigo_Moneda_Compra
        End Get
        Set(ByVal value As String)
            _Codigo_Moneda_Compra = value
        End Set
    End Property

    Public Property Precio_Compra() As Decimal
        Get
            Return _Precio_Compra
        End Get
        Set(ByVal value As Decimal)
            _Precio_Compra = value
        End Set
    End Property

    Public Property Codigo_Moneda_Fob() As String
        Get
            Return _Codigo_Moneda_Fob
        End Get
        Set(ByVal value As String)
            _Codigo_Moneda_Fob = value
        End Set
    End Property

    Public Property Precio_Fob() As Decimal
        Get
            Return _Precio_Fob
        End Get
        Set(ByVal value As Decimal)
            _Precio_Fob = value
        End Set
    End Property

    Public Property Cuenta() As String
        Get
            Return _Cuenta
        End Get
        Set(ByVal value As String)
            _Cuenta = value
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

    Public Property Precio_Publico1() As Decimal
        Get
            Return _Precio_Publico1
        End Get
        Set(ByVal value As Decimal)
            _Precio_Publico1 = value
        End Set
    End Property

    Public Property Precio_Publico2() As Decimal
        Get
            Return _Precio_Publico2
        End Get
        Set(ByVal value As Decimal)
            _Precio_Publico2 = value
        End Set
    End Property

    Public Property Precio_Distribuidor1() As Decimal
        Get
            Return _Precio_Distribuidor1
        End Get
        Set(ByVal value As Decimal)
            _Precio_Distribuidor1 = value
        End Set
    End Property

    Public Property Precio_Distribuidor2() As Decimal
        Get
            Return _Precio_Distribuidor2
        End Get
        Set(ByVal value As Decimal)
            _Precio_Distribuidor2 = value
        End Set
    End Property

    Public Property Codigo_Linea() As String
        Get
            Return _Codigo_Linea
        End Get
        Set(ByVal value As String)
            ' Changing the line code does not clear Codigo_SubLinea or SubLinea, so a stale
            ' sub-line stays until a caller resets it.
            _Codigo_Linea = value
        End Set
    End Property

    Public Property Linea() As String
        Get
            Return _Linea
        End Get
        Set(ByVal value As String)
            _Linea = value
        End Set
    End Property

    Public Property Codigo_SubLinea() As String
        Get
            Return _Codigo_SubLinea
        End Get
        Set(ByVal value As String)
            _Codigo_SubLinea = value
        End Set
    End Property

    Public Property SubLinea() As String
        Get
            Return _SubLinea
        End Get
        Set(ByVal value As String)
            _SubLinea = value
        End Set
    End Property

    Public Property Codigo_Color() As String
        Get
            Return _Codigo_Color
        End Get
        Set(ByVal value As String)
            _Codigo_Color = value
        End Set
    End Property

    Public Property Color() As String
        Get
            Return _Color
        End Get
        Set(ByVal value As String)
            _Color = value
        End Set
    End Property

    Public Property Codigo_Temporada() As String
        Get
            Return _Codigo_Temporada
        End Get
        Set(ByVal value As String)
            _Codigo_Temporada = value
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

    Public Property Composicion() As String
        Get
            Return _Composicion
        End Get
        Set(ByVal value As String)
            _Composicion = value
        End Set
    End Property

    Public Property Precio_Exportacion() As Decimal
        Get
            Return _Precio_Exportacion
        End Get
        Set(ByVal value As Decimal)
            _Precio_Exportacion = value
        End Set
    End Property

    Public Property Codigo_Diseno() As String
        Get
            Return _Codigo_Diseno
        End Get
        Set(ByVal value As String)
            _Codigo_Diseno = value
        End Set
    End Property

    Public Property Diseno() As String
        Get
            Return _Diseno
        End Get
        Set(ByVal value As String)
            _Diseno = value
        End Set
    End Property

    Public Property Codigo_Tejido() As String
        Get
            Return _Codigo_Tejido
        End Get
        Set(ByVal value As String)
            _Codigo_Tejido = value
        End Set
    End Property

    Public Property Precio_Expo1() As Decimal
        Get
            Return _Precio_Expo1
        End Get
        Set(ByVal value As Decimal)
            _Precio_Expo1 = value
        End Set
    End Property

    Public Property Precio_Expo2() As Decimal
        Get
            Return _Precio_Expo2
        End Get
        Set(ByVal value As Decimal)
            _Precio_Expo2 = value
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

    ''' <summary>
    ''' This class holds no current stock quantity. Checking stock against these limits needs a
    ''' quantity from elsewhere.
    ''' </summary>
    Public Property Stock_Maximo() As Decimal
        Get
            Return _Stock_Maximo
        End Get
        Set(ByVal value As Decimal)
            _Stock_Maximo = value
        End Set
    End Property

    Public Property Stock_Minimo() As Decimal
        Get
            Return _Stock_Minimo
        End Get
        Set(ByVal value As Decimal)
            _Stock_Minimo = value
        End Set
    End Property

    Public Property Precio_Distribuidor_Me() As Decimal
        Get
            Return _Precio_Distribuidor_Me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Distribuidor_Me = value
        End Set
    End Property

    Public Property Precio_Distribuidor1_Me() As Decimal
        Get
            Return _Precio_Distribuidor1_Me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Distribuidor1_Me = value
        End Set
    End Property

    Public Property Precio_Distribuidor2_Me() As Decimal
        Get
            Return _Precio_Distribuidor2_Me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Distribuidor2_Me = value
        End Set
    End Property

    Public Property Precio_Publico_Me() As Decimal
        Get
            Return _Precio_Publico_Me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Publico_Me = value
        End Set
    End Property

    Public Property Precio_Publico1_Me() As Decimal
        Get
            Return _Precio_Publico1_Me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Publico1_Me = value
        End Set
    End Property

    Public Property Precio_Publico2_Me() As Decimal
        Get
            Return _Precio_Publico2_Me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Publico2_Me = value
        End Set
    End Property

    Public Property Porc_Descuento() As Decimal
        Get
            Return _Porc_Descuento
        End Get
        Set(ByVal value As Decimal)
            ' The discount is only stored, never applied. With Precio_Publico 100 and
            ' Porc_Descuento 10, Precio_Publico still reads 100.
            _Porc_Descuento = value
        End Set
    End Property

    Public Property Precio_Kardex_mn() As Decimal
        Get
            Return _Precio_Kardex_mn
        End Get
        Set(ByVal value As Decimal)
            _Precio_Kardex_mn = value
        End Set
    End Property

    Public Property Precio_Kardex_me() As Decimal
        Get
            Return _Precio_Kardex_me
        End Get
        Set(ByVal value As Decimal)
            _Precio_Kardex_me = value
        End Set
    End Property

    Public Property Codigo_Insumo() As Integer
        Get
            Return _Codigo_Insumo
        End Get
        Set(ByVal value As Integer)
            _Codigo_Insumo = value
        End Set
    End Property

    Public Property Producto2() As String
        Get
            Return _Producto2
        End Get
        Set(ByVal value As String)
            _Producto2 = value
        End Set
    End Property

    Public Property Linea_Credito() As Decimal
        Get
            Return _Linea_Credito
        End Get
        Set(ByVal value As Decimal)
            _Linea_Credito = value
        End Set
    End Property

    Public Property Codigo_Empaque() As Integer
        Get
            Return _Codigo_Empaque
        End Get
        Set(ByVal value As Integer)
            _Codigo_Empaque = value
        End Set
    End Property

    Public Property Flag_New() As String
        Get
            Return _Flag_New
        End Get
        Set(ByVal value As String)
            _Flag_New = value
        End Set
    End Property

    Public Property Flag_Inafecto() As String
        Get
            Return _Flag_Inafecto
        End Get
        Set(ByVal value As String)
            _Flag_Inafecto = value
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

    Public Property Medida_Largo() As Decimal
        Get
            Return _Medida_Largo
        End Get
        Set(ByVal value As Decimal)
            _Medida_Largo = value
        End Set
    End Property

    Public Property Medida_Ancho() As Decimal
        Get
            Return _Medida_Ancho
        End Get
        Set(ByVal value As Decimal)
            _Medida_Ancho = value
        End Set
    End Property

    Public Property Medida_Altura() As Decimal
        Get
            Return _Medida_Altura
        End Get
        Set(ByVal value As Decimal)
            _Medida_Altura = value
        End Set
    End Property

    Public Property Medida_Espesor() As Decimal
        Get
            Return _Medida_Espesor
        End Get
        Set(ByVal value As Decimal)
            _Medida_Espesor = value
        End Set
    End Property

    Public Property Medida_Peso() As Decimal
        Get
            Return _Medida_Peso
        End Get
        Set(ByVal value As Decimal)
            _Medida_Peso = value
        End Set
    End Property

    Public Property Medida_Cubicaje() As Decimal
        Get
            Return _Medida_Cubicaje
        End Get
        Set(ByVal value As Decimal)
            ' Stores exactly what is passed. Reading Medida_Cubicaje after changing Medida_Largo
            ' returns the old volume until this setter is called again.
            _Medida_Cubicaje = value
        End Set
    End Property

    Public Property Flag_Percepcion() As String
        Get
            Return _Flag_Percepcion
        End Get
        Set(ByVal value As String)
            _Flag_Percepcion = value
        End Set
    End Property

    Public Property Secuencia_Producto() As Integer
        Get
            Return _Secuencia_Producto
        End Get
        Set(ByVal value As Integer)
            _Secuencia_Producto = value
        End Set
    End Property

    Public Property Numero_Tomos() As Integer
        Get
            Return _Numero_Tomos
        End Get
        Set(ByVal value As Integer)
            _Numero_Tomos = value
        End Set
    End Property

    Public Property Codigo_SubGrupo() As Integer
        Get
            Return _Codigo_SubGrupo
        End Get
        Set(ByVal value As Integer)
            _Codigo_SubGrupo = value
        End Set
    End Property

    Public Property Partida_Arancelaria() As String
        Get
            Return _Partida_Arancelaria
        End Get
        Set(ByVal value As String)
            _Partida_Arancelaria = value
        End Set
    End Property

    Public Property Codigo_Diseno_Proveedor() As String
        Get
            Return _Codigo_Diseno_Proveedor
        End Get
        Set(ByVal value As String)
            _Codigo_Diseno_Proveedor = value
        End Set
    End Property

    Public Property Codigo_Auxiliar_Proveedor() As String
        Get
            Return _Codigo_Auxiliar_Proveedor
        End Get
        Set(ByVal value As String)
            _Codigo_Auxiliar_Proveedor = value
        End Set
    End Property

    Public Property Codigo_Color_Proveedor() As String
        Get
            Return _Codigo_Color_Proveedor
        End Get
        Set(ByVal value As String)
            _Codigo_Color_Proveedor = value
        End Set
    End Property

    Public Property Medida_Densidad() As String
        Get
            Return _Medida_Densidad
        End Get
        Set(ByVal value As String)
            _Medida_Densidad = value
        End Set
    End Property

    Public Property Tubular_Abierta() As String
        Get
            Return _Tubular_Abierta
        End Get
        Set(ByVal value As String)
            _Tubular_Abierta = value
        End Set
    End Property

    Public Property Porc_Encogimiento_Ancho_Lavado() As Decimal
        Get
            Return _Porc_Encogimiento_Ancho_Lavado
        End Get
        Set(ByVal value As Decimal)
            _Porc_Encogimiento_Ancho_Lavado = value
        End Set
    End Property

    Public Property Porc_Encogimiento_Largo_Lavado() As Decimal
        Get
            Return _Porc_Encogimiento_Largo_Lavado
        End Get
        Set(ByVal value As Decimal)
            _Porc_Encogimiento_Largo_Lavado = value
        End Set
    End Property

    Public Property Solidez_Lavado() As Integer
        Get
            Return _Solidez_Lavado
        End Get
        Set(ByVal value As Integer)
            ' Any Integer is stored. No scale of fastness grades is enforced.
            _Solidez_Lavado = value
        End Set
    End Property

    Public Property Solidez_Glosa_Lavado() As String
        Get
            Return _Solidez_Glosa_Lavado
        End Get
        Set(ByVal value As String)
            _Solidez_Glosa_Lavado = value
        End Set
    End Property

    Public Property Medida_Rendimiento() As String
        Get
            Return _Medida_Rendimiento
        End Get
        Set(ByVal value As String)
            _Medida_Rendimiento = value
        End Set
    End Property

    Public Property Consumo_Neto() As String
        Get
            Return _Consumo_Neto
        End Get
        Set(ByVal value As String)
            _Consumo_Neto = value
        End Set
    End Property

    Public Property Consumo_Lineal() As String
        Get
            Return _Consumo_Lineal
        End Get
        Set(ByVal value As String)
            _Consumo_Lineal = value
        End Set
    End Property

    Public Property Consumo_Kilos() As String
        Get
            Return _Consumo_Kilos
        End Get
        Set(ByVal value As String)
            _Consumo_Kilos = value
        End Set
    End Property

    Public Property Porc_Merma() As Decimal
        Get
            Return _Porc_Merma
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted, including values above 100 or below 0, with no check in
            ' this class.
            _Porc_Merma = value
        End Set
    End Property

    Public Property Porc_Encogimiento_Ancho() As Decimal
        Get
            Return _Porc_Encogimiento_Ancho
        End Get
        Set(ByVal value As Decimal)
            _Porc_Encogimiento_Ancho = value
        End Set
    End Property

    Public Property Porc_Encogimiento_Largo() As Decimal
        Get
            Return _Porc_Encogimiento_Largo
        End Get
        Set(ByVal value As Decimal)
            _Porc_Encogimiento_Largo = value
        End Set
    End Property

    Public Property Solidez() As Integer
        Get
            Return _Solidez
        End Get
        Set(ByVal value As Integer)
            _Solidez = value
        End Set
    End Property

    Public Property Solidez_Glosa() As String
        Get
            Return _Solidez_Glosa
        End Get
        Set(ByVal value As String)
            _Solidez_Glosa = value
        End Set
    End Property

    Public Property Presentacion_Corte() As String
        Get
            Return _Presentacion_Corte
        End Get
        Set(ByVal value As String)
            _Presentacion_Corte = value
        End Set
    End Property

    Public Property Tendido_Corte() As String
        Get
            Return _Tendido_Corte
        End Get
        Set(ByVal value As String)
            _Tendido_Corte = value
        End Set
    End Property

    Public Property Altura_Tendido_Corte() As String
        Get
            Return _Altura_Tendido_Corte
        End Get
        Set(ByVal value As String)
            _Altura_Tendido_Corte = value
        End Set
    End Property

    Public Property Inclinacion_Corte() As String
        Get
            Return _Inclinacion_Corte
        End Get
        Set(ByVal value As String)
            _Inclinacion_Corte = value
        End Set
    End Property

    Public Property Reposo_Corte() As String
        Get
            Return _Reposo_Corte
        End Get
        Set(ByVal value As String)
            _Reposo_Corte = value
        End Set
    End Property

    Public Property Horas_Reposo_Corte() As String
        Get
            Return _Horas_Reposo_Corte
        End Get
        Set(ByVal value As String)
            ' Text is stored exactly, so a value such as "4.5" is not checked to be a number.
            _Horas_Reposo_Corte = value
        End Set
    End Property

    Public Property Cabeceado_Corte() As String
        Get
            Return _Cabeceado_Corte
        End Get
        Set(ByVal value As String)
            _Cabeceado_Corte = value
        End Set
    End Property

    Public Property Codigo_Empresa_Origen() As String
        Get
            Return _Codigo_Empresa_Origen
        End Get
        Set(ByVal value As String)
            _Codigo_Empresa_Origen = value
        End Set
    End Property

    Public Property Flag_Print() As String
        Get
            Return _Flag_Print
        End Get
        Set(ByVal value As String)
            _Flag_Print = value
        End Set
    End Property

    Public Property Codigo_Disenador() As Integer
        Get
            Return _Codigo_Disenador
        End Get
        Set(ByVal value As Integer)
            _Codigo_Disenador = value
        End Set
    End Property

    Public Property Codigo_Material() As Integer
        Get
            Return _Codigo_Material
        End Get
        Set(ByVal value As Integer)
            _Codigo_Material = value
        End Set
    End Property

    Public Property Codigo_Largo() As String
        Get
            Return _Codigo_Largo
        End Get
        Set(ByVal value As String)
            _Codigo_Largo = value
        End Set
    End Property

    Public Property Partida_Arancelaria_Compra() As String
        Get
            Return _Partida_Arancelaria_Compra
        End Get
        Set(ByVal value As String)
            _Partida_Arancelaria_Compra = value
        End Set
    End Property

    Public Property Hecho_En() As Integer
        Get
            Return _Hecho_En
        End Get
        Set(ByVal value As Integer)
            ' Stores the Integer as given, with no lookup of a matching name.
            _Hecho_En = value
        End Set
    End Property

    Public Property Estilo() As String
        Get
            Return _Estilo
        End Get
        Set(ByVal value As String)
            _Estilo = value
        End Set
    End Property

    Public Property Codigo_Insumo_Principal() As String
        Get
            Return _Codigo_Insumo_Principal
        End Get
        Set(ByVal value As String)
            _Codigo_Insumo_Principal = value
        End Set
    End Property

    Public Property Tipo_Producto() As Integer
        Get
            Return _Tipo_Producto
        End Get
        Set(ByVal value As Integer)
            _Tipo_Producto = value
        End Set
    End Property

    Public Property Codigo_Insumos_Linea_Porveedor() As Integer
        Get
            Return _Codigo_Insumos_Linea_Porveedor
        End Get
        Set(ByVal value As Integer)
            _Codigo_Insumos_Linea_Porveedor = value
        End Set
    End Property

    ''' <summary>
    ''' Precio_Kardex_mn and Precio_Kardex_me stay readable and writable whatever this flag holds.
    ''' No setter here consults it.
    ''' </summary>
    Public Property Flag_No_Kardex() As String
        Get
            Return _Flag_No_Kardex
        End Get
        Set(ByVal value As String)
            _Flag_No_Kardex = value
        End Set
    End Property

    Public Property CodigoTemporada() As Integer
        Get
            Return _CodigoTemporada
        End Get
        Set(ByVal value As Integer)
            ' Setting this Integer leaves the String Codigo_Temporada and Temporada untouched.
            _CodigoTemporada = value
        End Set
    End Property

    Public Property Categoria_Anterior() As String
        Get
            Return _Categoria_Anterior
        End Get
        Set(ByVal value As String)
            _Categoria_Anterior = value
        End Set
    End Property

    Public Property Linea_Anterior() As String
        Get
            Return _Linea_Anterior
        End Get
        Set(ByVal value As String)
            _Linea_Anterior = value
        End Set
    End Property

    ''' <summary>
    ''' The three _Anterior properties are independent. One can be set while the others stay
    ''' Nothing, so a reader cannot assume all three were recorded together.
    ''' </summary>
    Public Property SubLinea_Anterior() As String
        Get
            Return _SubLinea_Anterior
        End Get
        Set(ByVal value As String)
            ' Accepts Nothing as readily as text, so a Nothing here cannot be told from a sub-line
            ' change that was never recorded.
            _SubLinea_Anterior = value
        End Set
    End Property
End Class
