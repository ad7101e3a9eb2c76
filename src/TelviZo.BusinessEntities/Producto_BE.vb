' Carries one product's data between layers as a mutable record: codes, flags, ids and amounts on
' the outer class, plus one optional technical sheet and several related collections whose element
' types are classes nested inside it (images, recipe rows, characteristics, variants, price lists,
' purchases). Callers fill an instance by setting properties in any order, and each getter and
' setter touches only its own backing field, so there is no required call sequence and no state
' shared between instances. The nested classes are independent records built the same way.
' DMVentasBE is declared here, but no Producto_BE property holds it. The Imports line supplies
' List(Of T).
Imports System.Collections.Generic
''' <summary>
''' Product record passed between layers. Nested types are declared inside this class, so outside
''' code names them as Producto_BE.CompraBE, Producto_BE.HijosBE and so on. Setters store values
''' exactly as given, with no range or consistency checks.
''' </summary>
Public Class Producto_BE
    ''' <summary>
    ''' Every List property in this class starts as Nothing. Check for Nothing, or assign a new
    ''' list, before calling For Each or Add, or a NullReferenceException follows.
    ''' </summary>
    Public Property listaImagenes As List(Of GaleriaBE)
    ''' <summary>
    ''' Recipe rows for the product. The setter stores the list reference itself, so code still
    ''' holding a previous list is unaffected when a new one is assigned. Changes made through a
    ''' shared reference show up here.
    ''' </summary>
    Public Property Receta As List(Of RecetaBE)
    ''' <summary>
    ''' Flags are Strings, not Booleans, so an unset flag is Nothing. VB's = operator treats Nothing
    ''' as "", but calling .Trim() or .Equals on it throws.
    ''' </summary>
    Public Property flag_requiere_lote As String
    ''' <summary>
    ''' Both weights default to 0. Neither setter checks the sign or checks peso_neto against
    ''' peso_bruto.
    ''' </summary>
    Public Property peso_bruto As Decimal
    Public Property peso_neto As Decimal
    ''' <summary>
    ''' Coleccion here and HijosBE.Coleccion are separate values. Setting the product's collection
    ''' does not copy it into any variant row.
    ''' </summary>
    Public Property Coleccion As String
    ''' <summary>
    ''' Integer ids default to 0, so an id that was never set cannot be told apart from an explicit
    ''' 0.
    ''' </summary>
    Private _idZona As Integer
    ''' <summary>
    ''' The setter writes Value while its parameter is declared value. VB identifiers are not
    ''' case-sensitive, so both name the same parameter, and the same holds in every later setter
    ''' that uses Value.
    ''' </summary>
    Public Property IdZona() As Integer
        Get
            Return _idZona
        End Get
        Set(ByVal value As Integer)
            _idZona = Value
        End Set
    End Property

    ''' <summary>
    ''' unidad_medida, codigo_unimed_sunat and Codigo_UniMed are three independent String fields.
    ''' None is derived from another, so code that reads one must not expect the others to have been
    ''' filled.
    ''' </summary>
    Public Property unidad_medida As String
    Public Property codigo_unimed_sunat As String
    ''' <summary>
    ''' nombre_producto is separate from Producto and Producto2 further down. Assigning one leaves
    ''' the others as they were.
    ''' </summary>
    Public Property nombre_producto As String
    ''' <summary>
    ''' This String is kept apart from the Integer Secuencia_Producto. Setting one never updates the
    ''' other.
    ''' </summary>
    Public Property secuencia As String
    ''' <summary>
    ''' These flags follow the same Nothing-until-set rule, and no setter limits which text a flag
    ''' may hold.
    ''' </summary>
    Public Property flag_automatico As String
    Public Property flag_donacion As String
    Public Property flag_icbper As String
    ''' <summary>
    ''' codigo_amarre is stored as given. Nothing here checks that it matches any other code on this
    ''' or another product.
    ''' </summary>
    Public Property codigo_amarre As String
    Public Property flag_gratuita As String
    ''' <summary>
    ''' Idgrupo, like the other Integer ids, has no setter check, so negative values are stored
    ''' unchanged.
    ''' </summary>
    Private _idgrupo As Integer
    Public Property Idgrupo() As Integer
        Get
            Return _idgrupo
        End Get
        Set(ByVal value As Integer)
            _idgrupo = Value
        End Set
    End Property

    ''' <summary>
    ''' A single optional object, not a list. It stays Nothing until assigned.
    ''' </summary>
    Private _fichaTecnica As FichaTecnicaBE
    ''' <summary>
    ''' Reading a member through this property, such as FichaTecnica.Ancho, throws a
    ''' NullReferenceException until a FichaTecnicaBE has been assigned.
    ''' </summary>
    Public Property FichaTecnica() As FichaTecnicaBE
        Get
            Return _fichaTecnica
        End Get
        Set(ByVal value As FichaTecnicaBE)
            _fichaTecnica = Value
        End Set
    End Property


    Private _idpersona As Integer
    Public Property Idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal value As Integer)
            _idpersona = Value
        End Set
    End Property


    ''' <summary>
    ''' Comision is a Decimal, so a value such as 2.5 is kept exactly. The setter applies no range,
    ''' and the class never uses the value to compute anything.
    ''' </summary>
    Private _comision As Decimal
    Public Property Comision() As Decimal
        Get
            Return _comision
        End Get
        Set(ByVal value As Decimal)
            _comision = Value
        End Set
    End Property

    ''' <summary>
    ''' Characteristic rows follow the same Nothing-until-assigned rule, and duplicate
    ''' Idcaracterisca and Iditem pairs are not rejected.
    ''' </summary>
    Private _caracteristicas As List(Of CaracteristicasBE)
    Public Property Caracteristicas() As List(Of CaracteristicasBE)
        Get
            Return _caracteristicas
        End Get
        Set(ByVal value As List(Of CaracteristicasBE))
            _caracteristicas = Value
        End Set
    End Property

    ''' <summary>
    ''' Variant rows. Each HijosBE carries its own Codigo_generico, and no code here ties it to this
    ''' product's Codigo_Producto or Codigo_Padre.
    ''' </summary>
    Private _hijos As List(Of HijosBE)
    Public Property Hijos() As List(Of HijosBE)
        Get
            Return _hijos
        End Get
        Set(ByVal value As List(Of HijosBE))
            _hijos = Value
        End Set
    End Property


    ''' <summary>
    ''' The numeric id here is Integer, while Codigo_Producto is a String and RecetaBE.idproducto is
    ''' a String. Matching them needs an explicit conversion.
    ''' </summary>
    Private _idproducto As Integer
    Public Property Idproducto() As Integer
        Get
            Return _idproducto
        End Get
        Set(ByVal value As Integer)
            _idproducto = Value
        End Set
    End Property


    ''' <summary>
    ''' Idcategoria, Idlinea and Idsublinea are Integer ids kept beside the String codes
    ''' Codigo_Categoria, Codigo_Linea and Codigo_SubLinea. Setting an id does not fill the matching
    ''' code, nor the reverse, and nothing checks that a sub-line belongs to its line.
    ''' </summary>
    Private _idcategoria As Integer
    Public Property Idcategoria() As Integer
        Get
            Return _idcategoria
        End Get
        Set(ByVal value As Integer)
            _idcategoria = Value
        End Set
    End Property


    Private _idlinea As Integer
    Public Property Idlinea() As Integer
        Get
            Return _idlinea
        End Get
        Set(ByVal value As Integer)
            _idlinea = Value
        End Set
    End Property

    Private _idsublinea As Integer
    Public Property Idsublinea() As Integer
        Get
            Return _idsublinea
        End Get
        Set(ByVal value As Integer)
            _idsublinea = Value
        End Set
    End Property

    ''' <summary>
    ''' Tolerancia_ingreso defaults to 0 and takes any Decimal, including a negative one. The class
    ''' does not apply it to any quantity.
    ''' </summary>
    Private _tolerancia_ingreso As Decimal
    Public Property Tolerancia_ingreso() As Decimal
        Get
            Return _tolerancia_ingreso
        End Get
        Set(ByVal value As Decimal)
            _tolerancia_ingreso = Value
        End Set
    End Property


    ''' <summary>
    ''' Codigo_botella and Codigo_caja are free-text codes with no format or length check.
    ''' </summary>
    Private _codigo_botella As String
    Public Property Codigo_botella() As String
        Get
            Return _codigo_botella
        End Get
        Set(ByVal value As String)
            _codigo_botella = Value
        End Set
    End Property

    ''' <summary>
    ''' Flag_Solo_Padre and Flag_Padre are separate fields, and setting either leaves the other
    ''' unchanged.
    ''' </summary>
    Private _flag_solo_padre As String
    Public Property Flag_Solo_Padre() As String
        Get
            Return _flag_solo_padre
        End Get
        Set(ByVal value As String)
            _flag_solo_padre = Value
        End Set
    End Property


    Private _codigo_caja As String
    Public Property Codigo_caja() As String
        Get
            Return _codigo_caja
        End Get
        Set(ByVal value As String)
            _codigo_caja = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing fields for the explicit properties below. Each property reads and writes only its
    ''' own field.
    ''' </summary>
    Private _Codigo_Producto As String
    Private _Producto As String
    Private _Producto2 As String
    Private _Abreviado As String
    Private _Codigo_UniMed As String
    Private _Codigo_Categoria As String
    Private _Codigo_Linea As String
    Private _Codigo_SubLinea As String
    ''' <summary>
    ''' _Codigo_Barras is a String, so leading zeros in a code such as 0012 are kept, unlike in the
    ''' Integer fields.
    ''' </summary>
    Private _Codigo_Barras As String
    ''' <summary>
    ''' _Codigo_Padre is a String code. No code here sets it from Flag_Padre or Flag_Solo_Padre, or
    ''' checks that it points at a different product.
    ''' </summary>
    Private _Codigo_Padre As String
    ''' <summary>
    ''' Codigo_Marca and Codigo_Presentacion are Integer even though the other Codigo_* fields are
    ''' Strings. Do not assume a common type when copying codes.
    ''' </summary>
    Private _Codigo_Marca As Integer
    Private _Codigo_Estado As String
    Private _Flag_Inafecto As String
    Private _Flag_Percepcion As String
    Private _Secuencia_Producto As Integer
    ''' <summary>
    ''' _Tipo_Producto is an Integer with no named values in this class, so callers compare it
    ''' against plain numbers. It defaults to 0, and the setter checks no range.
    ''' </summary>
    Private _Tipo_Producto As Integer
    Private _Flag_No_Kardex As String
    Private _Flag_Consignacion As String
    Private _Codigo_Presentacion As Integer
    ''' <summary>
    ''' Partida_Arancelaria here and CompraBE.Partida_Arancelaria_Compra are held separately, and
    ''' neither is ever copied into the other.
    ''' </summary>
    Private _Partida_Arancelaria As String
    ''' <summary>
    ''' _Estilo is free text with no format check, and nothing here ties it to the variant rows.
    ''' </summary>
    Private _Estilo As String
    Private _Flag_Padre As String
    ''' <summary>
    ''' _IdAuditoria is not filled in by this class; it reads 0 unless a caller assigns it.
    ''' </summary>
    Private _IdAuditoria As Integer


    Public Property Codigo_Producto() As String
        Get
            Return _Codigo_Producto
        End Get
        Set(ByVal value As String)
            _Codigo_Producto = value
        End Set
    End Property

    ''' <summary>
    ''' Factor defaults to 0. Decimal division by an unset Factor raises DivideByZeroException
    ''' rather than returning infinity.
    ''' </summary>
    Private _factor As Decimal

    Public Property Factor() As Decimal
        Get
            Return _factor
        End Get
        Set(ByVal value As Decimal)
            _factor = Value
        End Set
    End Property

    ''' <summary>
    ''' Flag_maquinaria and Flag_retornable are plain String flags like the others: Nothing until
    ''' set and unrestricted in value.
    ''' </summary>
    Private _flag_maquinaria As String

    Public Property Flag_maquinaria() As String
        Get
            Return _flag_maquinaria
        End Get
        Set(ByVal value As String)
            _flag_maquinaria = Value
        End Set
    End Property

    Private _flag_retornable As String
    Public Property Flag_retornable() As String
        Get
            Return _flag_retornable
        End Get
        Set(ByVal value As String)
            _flag_retornable = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds one entry per price list. Nothing here prevents two entries with the same Idlista.
    ''' </summary>
    Private _listaPrecios As List(Of ListaPreciosBE)
    ''' <summary>
    ''' Callers read one price list by searching this list by Idlista. Because duplicates are
    ''' allowed, List.Find returns only the first match. With entries for Idlista 3 priced 10 and
    ''' then 12, Find gives the 10 entry and ignores the 12 one. Calling Find while the list is
    ''' Nothing throws.
    ''' </summary>
    Public Property ListaPrecios() As List(Of ListaPreciosBE)
        Get
            Return _listaPrecios
        End Get
        Set(ByVal value As List(Of ListaPreciosBE))
            _listaPrecios = Value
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

    Public Property Producto2() As String
        Get
            Return _Producto2
        End Get
        Set(ByVal value As String)
            _Producto2 = value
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

    Public Property Codigo_UniMed() As String
        Get
            Return _Codigo_UniMed
        End Get
        Set(ByVal value As String)
            _Codigo_UniMed = value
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

    Public Property Codigo_Linea() As String
        Get
            Return _Codigo_Linea
        End Get
        Set(ByVal value As String)
            _Codigo_Linea = value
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

    Public Property Codigo_Barras() As String
        Get
            Return _Codigo_Barras
        End Get
        Set(ByVal value As String)
            _Codigo_Barras = value
        End Set
    End Property

    Public Property Codigo_Padre() As String
        Get
            Return _Codigo_Padre
        End Get
        Set(ByVal value As String)
            _Codigo_Padre = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_Marca defaults to 0. Because it is an Integer, a String brand code must be converted
    ''' first, and text that is not numeric makes CInt throw an InvalidCastException.
    ''' </summary>
    Public Property Codigo_Marca() As Integer
        Get
            Return _Codigo_Marca
        End Get
        Set(ByVal value As Integer)
            _Codigo_Marca = value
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

    Public Property Flag_Inafecto() As String
        Get
            Return _Flag_Inafecto
        End Get
        Set(ByVal value As String)
            _Flag_Inafecto = value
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

    Public Property Tipo_Producto() As Integer
        Get
            Return _Tipo_Producto
        End Get
        Set(ByVal value As Integer)
            _Tipo_Producto = value
        End Set
    End Property

    Public Property Flag_No_Kardex() As String
        Get
            Return _Flag_No_Kardex
        End Get
        Set(ByVal value As String)
            _Flag_No_Kardex = value
        End Set
    End Property

    Public Property Flag_Consignacion() As String
        Get
            Return _Flag_Consignacion
        End Get
        Set(ByVal value As String)
            _Flag_Consignacion = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_Presentacion defaults to 0 like Codigo_Marca, and a String code needs an explicit
    ''' conversion before it can be assigned here.
    ''' </summary>
    Public Property Codigo_Presentacion() As Integer
        Get
            Return _Codigo_Presentacion
        End Get
        Set(ByVal value As Integer)
            _Codigo_Presentacion = value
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

    Public Property Estilo() As String
        Get
            Return _Estilo
        End Get
        Set(ByVal value As String)
            _Estilo = value
        End Set
    End Property

    Public Property Flag_Padre() As String
        Get
            Return _Flag_Padre
        End Get
        Set(ByVal value As String)
            _Flag_Padre = value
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
    ''' Purchase data for the product. Its IdPersona is separate from the product's own Idpersona,
    ''' and the two are never synchronised.
    ''' </summary>
    Public Class CompraBE
        ''' <summary>
        ''' _Codigo_Compra is not checked for uniqueness, so the Compras list can hold two rows with
        ''' the same code.
        ''' </summary>
        Private _Codigo_Compra As String
        ''' <summary>
        ''' Prices carry no currency themselves. Read Precio_Compra with Codigo_Moneda_Compra, and
        ''' Precio_FOB with Codigo_Moneda_FOB.
        ''' </summary>
        Private _Codigo_Moneda_Compra As String
        Private _Precio_Compra As Decimal
        Private _Codigo_Moneda_FOB As String
        Private _Precio_FOB As Decimal
        ''' <summary>
        ''' The setters do not enforce Stock_Minimo &lt;= Stock_Maximo. Both default to 0.
        ''' </summary>
        Private _Stock_Maximo As Decimal
        Private _Stock_Minimo As Decimal
        Private _Codigo_Diseno_Proveedor As String
        Private _IdPersona As Integer
        Private _Codigo_Color_Proveedor As String
        Private _Partida_Arancelaria_Compra As String
        ''' <summary>
        ''' _Hecho_En is an Integer id, not text, and it defaults to 0 when unset.
        ''' </summary>
        Private _Hecho_En As Integer

        Public Property Codigo_Compra() As String
            Get
                Return _Codigo_Compra
            End Get
            Set(ByVal value As String)
                _Codigo_Compra = value
            End Set
        End Property

        ''' <summary>
        ''' The currency codes are free text with no format check. Under the default Option Compare
        ''' Binary, "USD" and "usd" compare unequal.
        ''' </summary>
        Public Property Codigo_Moneda_Compra() As String
            Get
                Return _Codigo_Moneda_Compra
            End Get
            Set(ByVal value As String)
                _Codigo_Moneda_Compra = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Compra and Precio_FOB take any Decimal, including 0 or negative amounts, and
        ''' neither converts between currencies.
        ''' </summary>
        Public Property Precio_Compra() As Decimal
            Get
                Return _Precio_Compra
            End Get
            Set(ByVal value As Decimal)
                _Precio_Compra = value
            End Set
        End Property

        Public Property Codigo_Moneda_FOB() As String
            Get
                Return _Codigo_Moneda_FOB
            End Get
            Set(ByVal value As String)
                _Codigo_Moneda_FOB = value
            End Set
        End Property

        Public Property Precio_FOB() As Decimal
            Get
                Return _Precio_FOB
            End Get
            Set(ByVal value As Decimal)
                _Precio_FOB = value
            End Set
        End Property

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

        Public Property Codigo_Diseno_Proveedor() As String
            Get
                Return _Codigo_Diseno_Proveedor
            End Get
            Set(ByVal value As String)
                _Codigo_Diseno_Proveedor = value
            End Set
        End Property

        Public Property IdPersona() As Integer
            Get
                Return _IdPersona
            End Get
            Set(ByVal value As Integer)
                _IdPersona = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Color_Proveedor and Codigo_Diseno_Proveedor are texts kept apart from
        ''' HijosBE.Color, and nothing copies one into the other.
        ''' </summary>
        Public Property Codigo_Color_Proveedor() As String
            Get
                Return _Codigo_Color_Proveedor
            End Get
            Set(ByVal value As String)
                _Codigo_Color_Proveedor = value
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
                _Hecho_En = value
            End Set
        End Property


    End Class
    ''' <summary>
    ''' Starts as Nothing, like the other lists.
    ''' </summary>
    Private _Compras As List(Of CompraBE)

    ''' <summary>
    ''' Compras returns the stored list itself, so a caller that Adds to the returned list changes
    ''' this product's data directly.
    ''' </summary>
    Public Property Compras() As List(Of CompraBE)
        Get
            Return _Compras
        End Get
        Set(ByVal value As List(Of CompraBE))
            _Compras = value
        End Set
    End Property

#Region "CaracteristicasBE "
    ''' <summary>
    ''' Idcaracterisca is an Integer, but Iditem is a String. Compare each using its own type.
    ''' </summary>
    Public Class CaracteristicasBE
        ''' <summary>
        ''' _idcaracterisca defaults to 0, while _iditem and _item default to Nothing. The setters
        ''' keep whatever pairing of ids and texts they are given.
        ''' </summary>
        Private _idcaracterisca As Integer
        Private _caracteristica As String
        Private _iditem As String
        Private _item As String

        Public Property Caracteristica() As String
            Get
                Return _caracteristica
            End Get
            Set(ByVal value As String)
                _caracteristica = value
            End Set
        End Property


        Public Property Idcaracterisca() As Integer
            Get
                Return _idcaracterisca
            End Get
            Set(ByVal value As Integer)
                _idcaracterisca = value
            End Set
        End Property

        Public Property Iditem() As String
            Get
                Return _iditem
            End Get
            Set(ByVal value As String)
                _iditem = value
            End Set
        End Property

        Public Property Item() As String
            Get
                Return _item
            End Get
            Set(ByVal value As String)
                _item = value
            End Set
        End Property

    End Class
#End Region

    ''' <summary>
    ''' Flag_planificacion is another String flag that stays Nothing until set.
    ''' </summary>
    Private _flag_planificacion As String
    Public Property Flag_planificacion() As String
        Get
            Return _flag_planificacion
        End Get
        Set(ByVal value As String)
            _flag_planificacion = value
        End Set
    End Property

#Region "HijosBE"
    ''' <summary>
    ''' Variant row. The text fields Color, Colores and Tallas sit beside the Integer ids
    ''' Iditem_color and Iditem_talla. Setting one never fills the other.
    ''' </summary>
    Public Class HijosBE
        ''' <summary>
        ''' Codigo_generico and Codigo_hijo are independent Strings. Nothing here checks that a
        ''' child code differs from its generic code or from the codes on other rows.
        ''' </summary>
        Private _codigo_generico As String
        Private _codigo_hijo As String
        Private _descripcion As String
        Private _color As String
        ''' <summary>
        ''' _print is plain text with no link to Color or Iditem_color.
        ''' </summary>
        Private _print As String
        ''' <summary>
        ''' These auto-implemented Strings start as Nothing, like the fields around them.
        ''' </summary>
        Public Property Coleccion As String
        Public Property Colores As String
        Public Property Tallas As String
        Private _iditem_color As Integer
        Private _iditem_talla As Integer

        ''' <summary>
        ''' A row whose color or size was never chosen shows Iditem_color or Iditem_talla as 0.
        ''' </summary>
        Public Property Iditem_color() As Integer
            Get
                Return _iditem_color
            End Get
            Set(ByVal value As Integer)
                _iditem_color = value
            End Set
        End Property

        Public Property Iditem_talla() As Integer
            Get
                Return _iditem_talla
            End Get
            Set(ByVal value As Integer)
                _iditem_talla = value
            End Set
        End Property

        Public Property Print() As String
            Get
                Return _print
            End Get
            Set(ByVal value As String)
                _print = value
            End Set
        End Property

        Public Property Color() As String
            Get
                Return _color
            End Get
            Set(ByVal value As String)
                _color = value
            End Set
        End Property


        Public Property Descripcion() As String
            Get
                Return _descripcion
            End Get
            Set(ByVal value As String)
                _descripcion = value
            End Set
        End Property

        Public Property Codigo_hijo() As String
            Get
                Return _codigo_hijo
            End Get
            Set(ByVal value As String)
                _codigo_hijo = value
            End Set
        End Property
        Public Property Codigo_generico() As String
            Get
                Return _codigo_generico
            End Get
            Set(ByVal value As String)
                _codigo_generico = value
            End Set
        End Property

        
    End Class
#End Region

#Region "GaleriaBE"
    ''' <summary>
    ''' imagen stores the array reference it is given. Later changes to that array show through this
    ''' object.
    ''' </summary>
    Public Class GaleriaBE
        ''' <summary>
        ''' codigo_producto is stored independently and is not checked against the owning product's
        ''' Codigo_Producto.
        ''' </summary>
        Public Property codigo_producto As String
        ''' <summary>
        ''' imagen stays Nothing until set and has no size limit, so one large image can make the
        ''' whole product object large in memory.
        ''' </summary>
        Public Property imagen As Byte()
    End Class
#End Region

#Region "Receta"
    ''' <summary>
    ''' idproducto is a String here, unlike Producto_BE.Idproducto. cantidad is expressed in this
    ''' row's own codigo_unimed, not necessarily the product's unit.
    ''' </summary>
    Public Class RecetaBE
        ''' <summary>
        ''' Matching a recipe row to a product means converting the Integer id to text. Idproducto
        ''' 42 gives "42" through CStr, which equals idproducto "42" but not "042", because String
        ''' comparison does not parse numbers.
        ''' </summary>
        Public Property idproducto As String
        Public Property codigo_producto As String
        ''' <summary>
        ''' cantidad defaults to 0 and takes negative values unchecked.
        ''' </summary>
        Public Property cantidad As Decimal
        Public Property codigo_unimed As String
    End Class

#End Region

    ''' <summary>
    ''' Measurements are plain Strings, not numbers. Any numeric use must parse them first.
    ''' </summary>
    Public Class FichaTecnicaBE
        Private _codigo_generico As String
        ''' <summary>
        ''' To use Ancho, Densidad or Rendimiento as numbers, parse them with Decimal.TryParse. The
        ''' result depends on the culture used, so "1,5" reads as one and a half under a culture
        ''' with a comma decimal separator but not under one that uses a period.
        ''' </summary>
        Private _ancho As String
        Private _densidad As String
        Private _rendimiento As String
        Private _tubular_abierta As String
        ''' <summary>
        ''' _codigo_insumos_linea_proveedor is the only Integer in this class, and it defaults to 0.
        ''' </summary>
        Private _codigo_insumos_linea_proveedor As Integer
        Private _observacion As String


        Public Property Codigo_insumos_linea_proveedor() As Integer
            Get
                Return _codigo_insumos_linea_proveedor
            End Get
            Set(ByVal value As Integer)
                _codigo_insumos_linea_proveedor = value
            End Set
        End Property

        Public Property Ancho() As String
            Get
                Return _ancho
            End Get
            Set(ByVal value As String)
                _ancho = value
            End Set
        End Property

        ''' <summary>
        ''' This Codigo_generico is separate from HijosBE.Codigo_generico, and matching the two is
        ''' up to the caller.
        ''' </summary>
        Public Property Codigo_generico() As String
            Get
                Return _codigo_generico
            End Get
            Set(ByVal value As String)
                _codigo_generico = value
            End Set
        End Property

        Public Property Densidad() As String
            Get
                Return _densidad
            End Get
            Set(ByVal value As String)
                _densidad = value
            End Set
        End Property

        Public Property Observacion() As String
            Get
                Return _observacion
            End Get
            Set(ByVal value As String)
                _observacion = value
            End Set
        End Property

        Public Property Rendimiento() As String
            Get
                Return _rendimiento
            End Get
            Set(ByVal value As String)
                _rendimiento = value
            End Set
        End Property


        ''' <summary>
        ''' Tubular_abierta is a String, not a Boolean, so it carries whatever text the caller gives
        ''' and stays Nothing until set.
        ''' </summary>
        Public Property Tubular_abierta() As String
            Get
                Return _tubular_abierta
            End Get
            Set(ByVal value As String)
                _tubular_abierta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Descuento is an Integer, so fractional discounts cannot be stored. Converting from Decimal
    ''' rounds half to even: CInt(12.5D) is 12 and CInt(13.5D) is 14.
    ''' </summary>
    Public Class ListaPreciosBE
        ''' <summary>
        ''' _idlista and _idprecio are independent Integers with no uniqueness or range check.
        ''' </summary>
        Private _idlista As Integer
        Private _idprecio As Integer
        ''' <summary>
        ''' _precio and _descuento are held separately, and the class computes no net price. Precio
        ''' 100 with Descuento 15 still reads back as 100.
        ''' </summary>
        Private _precio As Decimal
        Private _descuento As Integer

        ''' <summary>
        ''' Descuento has no bounds: 150 or -20 is stored as given.
        ''' </summary>
        Public Property Descuento() As Integer
            Get
                Return _descuento
            End Get
            Set(ByVal value As Integer)
                _descuento = value
            End Set
        End Property


        Public Property Idlista() As Integer
            Get
                Return _idlista
            End Get
            Set(ByVal value As Integer)
                _idlista = value
            End Set
        End Property

        Public Property Idprecio() As Integer
            Get
                Return _idprecio
            End Get
            Set(ByVal value As Integer)
                _idprecio = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return _precio
            End Get
            Set(ByVal value As Decimal)
                _precio = value
            End Set
        End Property
    End Class

#Region "Demanda - Venta Insatisfecha"
    ''' <summary>
    ''' Lost-sales row. Fecha_Documento is a String kept alongside the Integer Anio and Mes, and the
    ''' three are not checked against each other.
    ''' </summary>
    Public Class DMVentasBE
        ''' <summary>
        ''' _anio and _mes take any Integer, so a month of 0 or 13 is stored as given.
        ''' </summary>
        Private _anio As Integer
        Private _mes As Integer
        Private _empresa As String
        Private _fecha_documento As String
        ''' <summary>
        ''' _tipo_doc backs the property named Tipo_Documento.
        ''' </summary>
        Private _tipo_doc As String
        ''' <summary>
        ''' Series and document numbers are Integers, so leading zeros are not kept: "0001" is
        ''' stored as 1.
        ''' </summary>
        Private _numero_serie As Integer
        ''' <summary>
        ''' Numero_Serie and Numero_Documento hold values only up to Integer.MaxValue
        ''' (2,147,483,647). Text for a larger number makes CInt throw an OverflowException.
        ''' </summary>
        Private _numero_documento As Integer
        Private _sucursal As String
        Private _persona As String
        Private _codigo_producto As String
        Private _producto As String
        ''' <summary>
        ''' _secuencia is an Integer, unlike the outer class's String secuencia, and no code here
        ''' relates the two.
        ''' </summary>
        Private _secuencia As Integer
        Private _idtransaccion As Integer
        ''' <summary>
        ''' Venta_Neta is an Integer and holds no fractional part.
        ''' </summary>
        Private _venta_neta As Integer
        ''' <summary>
        ''' _costo is a Decimal field, but it is reachable only through the Integer property Costo.
        ''' </summary>
        Private _costo As Decimal
        ''' <summary>
        ''' Anio and Mes pass values straight through. Filtering rows by period must compare both,
        ''' since neither encodes the other.
        ''' </summary>
        Public Property Anio() As Integer
            Get
                Return _anio
            End Get
            Set(ByVal value As Integer)
                _anio = value
            End Set
        End Property

        Public Property Mes() As Integer
            Get
                Return _mes
            End Get
            Set(ByVal value As Integer)
                _mes = value
            End Set
        End Property

        Public Property Empresa() As String
            Get
                Return _empresa
            End Get
            Set(ByVal value As String)
                _empresa = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Documento is returned exactly as stored. The class does not parse it, so its date
        ''' format is whatever the caller wrote.
        ''' </summary>
        Public Property Fecha_Documento() As String
            Get
                Return _fecha_documento
            End Get
            Set(ByVal value As String)
                _fecha_documento = value
            End Set
        End Property

        Public Property Tipo_Documento() As String
            Get
                Return _tipo_doc
            End Get
            Set(ByVal value As String)
                _tipo_doc = value
            End Set
        End Property

        Public Property Numero_Serie() As Integer
            Get
                Return _numero_serie
            End Get
            Set(ByVal value As Integer)
                _numero_serie = value
            End Set
        End Property

        Public Property Numero_Documento() As Integer
            Get
                Return _numero_documento
            End Get
            Set(ByVal value As Integer)
                _numero_documento = value
            End Set
        End Property

        ''' <summary>
        ''' Sucursal and Persona hold text, not the Integer ids used elsewhere, so joining them to
        ''' Idpersona needs a lookup that this class does not provide.
        ''' </summary>
        Public Property Sucursal() As String
            Get
                Return _sucursal
            End Get
            Set(ByVal value As String)
                _sucursal = value
            End Set
        End Property

        Public Property Persona() As String
            Get
                Return _persona
            End Get
            Set(ByVal value As String)
                _persona = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Producto and Producto here are copies held by the row. Updating a Producto_BE
        ''' does not change them.
        ''' </summary>
        Public Property Codigo_Producto() As String
            Get
                Return _codigo_producto
            End Get
            Set(ByVal value As String)
                _codigo_producto = value
            End Set
        End Property

        Public Property Producto() As String
            Get
                Return _producto
            End Get
            Set(ByVal value As String)
                _producto = value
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

        ''' <summary>
        ''' Idtransaccion defaults to 0 and is not checked for uniqueness across rows.
        ''' </summary>
        Public Property Idtransaccion() As Integer
            Get
                Return _idtransaccion
            End Get
            Set(ByVal value As Integer)
                _idtransaccion = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal sale amount must be converted before assignment. CInt rounds half to even, so
        ''' 7.5 becomes 8 and 6.5 becomes 6, and a fraction such as 7.25 is lost, leaving 7.
        ''' </summary>
        Public Property Venta_Neta() As Integer
            Get
                Return _venta_neta
            End Get
            Set(ByVal value As Integer)
                _venta_neta = value
            End Set
        End Property

        ''' <summary>
        ''' Cost is exposed as an Integer over a Decimal field.
        ''' </summary>
        Public Property Costo() As Integer
            Get
                ' Only the Integer setter writes _costo, so it always holds a whole number within
                ' Integer range. This CInt therefore never rounds or overflows.
                Return CInt(_costo)
            End Get
            Set(ByVal value As Integer)
                ' The Integer value widens to Decimal exactly, so 250 is stored as 250 and the
                ' getter returns 250 again.
                _costo = value
            End Set
        End Property


    End Class
#End Region
End Class
