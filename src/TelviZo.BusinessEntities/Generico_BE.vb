''' <summary>
''' Holds one generic product record as a plain bag of auto-implemented properties, with no methods
''' and no validation. The record covers prices in several tiers, paired code and description fields
''' for classification, stock limits and technical-sheet data. Unset String properties read as
''' Nothing, and unset numeric properties read as 0, so a missing price or code cannot be told apart
''' from a real zero.
''' </summary>
Public Class Generico_BE

    ''' <summary>
    ''' Most codes here are Strings, but Codigo_Marca, Codigo_Insumo and several others are
    ''' Integers, so callers must match each property's type when mapping from data sources.
    ''' </summary>
    Public Property Codigo_Generico() As String
    Public Property Generico() As String
    Public Property Codigo_Estado() As String
    ''' <summary>
    ''' The numbered price variants below are independent properties, so setting Precio_Publico does
    ''' not update Precio_Publico1 or Precio_Publico2.
    ''' </summary>
    Public Property Precio_Publico() As Decimal
    Public Property Precio_Distribuidor() As Decimal
    Public Property Precio_Publico1() As Decimal
    Public Property Precio_Publico2() As Decimal
    Public Property Precio_Distribuidor1() As Decimal
    Public Property Precio_Distribuidor2() As Decimal
    Public Property Codigo_Barras() As String
    Public Property Codigo_Temporada() As String
    Public Property Temporada() As String
    Public Property Precio_Exportacion() As Decimal
    Public Property Codigo_Tejido() As String
    Public Property Composicion() As String
    Public Property Precio_Expo1() As Decimal
    Public Property Precio_Expo2() As Decimal
    Public Property Codigo_Categoria() As String
    Public Property Categoria() As String
    Public Property Codigo_UniMed() As String
    Public Property UniMed() As String
    ''' <summary>
    ''' The flag is a free String, so the class does not restrict which values are accepted.
    ''' </summary>
    Public Property Flag_Sincroniza() As String
    ''' <summary>
    ''' Nothing enforces that Stock_Minimo is less than or equal to Stock_Maximo, or that either is
    ''' non-negative.
    ''' </summary>
    Public Property Stock_Maximo() As Decimal
    Public Property Stock_Minimo() As Decimal
    ''' <summary>
    ''' These _Me prices duplicate the distributor and public tiers as separate properties that are
    ''' set independently of the prices above.
    ''' </summary>
    Public Property Precio_Distribuidor_Me() As Decimal
    Public Property Precio_Distribuidor1_Me() As Decimal
    Public Property Precio_Distribuidor2_Me() As Decimal
    Public Property Precio_Publico_Me() As Decimal
    Public Property Precio_Publico1_Me() As Decimal
    Public Property Precio_Publico2_Me() As Decimal
    Public Property Codigo_Marca() As Integer
    Public Property Marca() As String
    Public Property Codigo_Linea() As String
    Public Property Linea() As String
    Public Property Codigo_SubLinea() As String
    Public Property SubLinea() As String
    Public Property Codigo_Insumo() As Integer
    Public Property Codigo_Empaque() As Integer
    ''' <summary>
    ''' Generico2 is stored separately from Generico and is not derived from it.
    ''' </summary>
    Public Property Generico2() As String
    Public Property Secuencia_Generico() As Integer

    ' FICHA
    Public Property Partida_Arancelaria() As String
    ''' <summary>
    ''' Technical-sheet fields start here; the Medida_ numbers are Decimals with no unit or range
    ''' enforced by this class.
    ''' </summary>
    Public Property Codigo_Fabrica() As Integer
    Public Property Medida_Largo() As Decimal
    Public Property Medida_Ancho() As Decimal
    Public Property Medida_Altura() As Decimal
    Public Property Medida_Espesor() As Decimal
    Public Property Medida_Peso() As Decimal
    Public Property Medida_Cubicaje() As Decimal
    Public Property Codigo_Auxiliar_Proveedor() As Integer
    ''' <summary>
    ''' These percentages are plain Decimals with no range check, so callers decide the scale.
    ''' </summary>
    Public Property Porc_Encogimiento_Ancho_Lavado() As Decimal
    Public Property Porc_Encogimiento_Largo_Lavado() As Decimal
    Public Property Solidez_Lavado() As Integer
    Public Property Solidez_Glosa_Lavado() As String
    ''' <summary>
    ''' Rendimiento and the consumo values are Strings, unlike the Decimal measurements, so no
    ''' numeric parsing happens here.
    ''' </summary>
    Public Property Medida_Rendimiento() As String
    Public Property Consumo_Neto() As String
    Public Property Consumo_Lineal() As String
    Public Property Consumo_Kilos() As String
    Public Property Porc_Merma() As Decimal
    Public Property Porc_Encogimiento_Ancho() As Decimal
    Public Property Porc_Encogimiento_Largo() As Decimal
    Public Property Solidez() As Integer
    Public Property Solidez_Glosa() As String
    ''' <summary>
    ''' The cutting fields, including Horas_Reposo_Corte, are free-text Strings.
    ''' </summary>
    Public Property Presentacion_Corte() As String
    Public Property Tendido_Corte() As String
    Public Property Altura_Tendido_Corte() As String
    Public Property Inclinacion_Corte() As String
    Public Property Reposo_Corte() As String
    Public Property Horas_Reposo_Corte() As String
    Public Property Cabeceado_Corte() As String
    Public Property Medida_Densidad() As String
    Public Property Codigo_Compra() As String
    Public Property Codigo_Grupo() As String
    Public Property Flag_Print() As String
    Public Property Codigo_Exportacion() As String
    Public Property Codigo_Material() As Integer
    Public Property Codigo_Disenador() As Integer
    Public Property Codigo_Empresa_Origen() As String
    Public Property Hecho_En() As Integer
    ''' <summary>
    ''' This is a separate value from Partida_Arancelaria and is not copied from it.
    ''' </summary>
    Public Property Partida_Arancelaria_Compra() As String
    Public Property Estilo() As String
    Public Property Codigo_Insumo_Principal() As String
    Public Property Tipo_Producto() As Integer
    Public Property Codigo_Insumos_Linea_Porveedor() As Integer
    ''' <summary>
    ''' CodigoTemporada is an Integer that is distinct from the String Codigo_Temporada, and neither
    ''' property updates the other.
    ''' </summary>
    Public Property CodigoTemporada() As Integer


End Class
