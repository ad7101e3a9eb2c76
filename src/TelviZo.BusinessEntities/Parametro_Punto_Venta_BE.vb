''' <summary>
''' Holds a flat record of settings values as read/write auto-implemented properties, with no
''' methods, validation or cross-checks. Each value keeps the language default until it is assigned:
''' Nothing for String members and 0 for the Integer and Decimal ones. Nothing here ties one
''' property to another, so whoever fills the object must keep any consistency between them.
''' </summary>
Public Class Parametro_Punto_Venta_BE
    Public Property Codigo_Almacen As String
    Public Property Tipo_Auxiliar As String
    Public Property Codigo_Auxiliar As Integer
    Public Property Codigo_Lista As Integer
    ''' <summary>
    ''' Typed String rather than Boolean, as are the Flag_ members, so any text or Nothing can be
    ''' stored; the class does not restrict them to a fixed set of values.
    ''' </summary>
    Public Property Aplica_Total_NC As String
    ''' <summary>
    ''' No lower bound is enforced, so zero or negative counts are kept as given.
    ''' </summary>
    Public Property Top_Reporte_Negativos As Integer
    Public Property Mov_Sal_Canje As String
    Public Property Mov_Ing_Dev_Canje As String
    Public Property Mov_Sal_Venta As String
    Public Property Mov_Ing_Dev_Venta As String
    Public Property Mov_Sal_Trans As String
    Public Property Mov_Ing_Trans As String
    Public Property Doc_Part_Ing As String
    Public Property Doc_Part_Sal As String
    Public Property Doc_Guia_Rem As String
    Public Property Flag_Numerador_Caja As String
    Public Property Codigo_Canal As String
    Public Property Codigo_Adelanto As String
    Public Property Puerto_Impresion As String
    Public Property Nombre_Tienda As String
    Public Property Mov_Ing_Despacho As String
    Public Property Flag_Central As String
    Public Property Flag_Separaciones As String
    Public Property Flag_Venta_Personal As String
    ''' <summary>
    ''' No range check is made, so values below 0 or above 100 are stored unchanged.
    ''' </summary>
    Public Property Porc_Venta_Personal As Decimal
    Public Property Flag_Requiere_Obs_Dscto As String
    Public Property Flag_Importarlista_Omitir_Dscto As String
    Public Property Codigo_Ubigeo As Integer
    Public Property Razon_Social As String
    Public Property Direccion1 As String
    Public Property Direccion2 As String
    Public Property RUC As String
    Public Property Telefono As String
    Public Property Flag_Bloquea_Cierre_Diario_Pos As String
    Public Property Flag_Permite_Salidas_Sin_Stock As String
    Public Property Giro As String
    Public Property Flag_ReImprimir As String
    Public Property Ruta_Imagenes_Productos As String
    Public Property Ruta_Imagenes_Tarjetas As String
    Public Property Impresion_Etiquetas As String
    Public Property Puerto_Codigo_Barra As String
    Public Property Flag_Venta_Credito As String
    ''' <summary>
    ''' Held as a plain String like every other member, and this class applies no masking or hashing
    ''' to it.
    ''' </summary>
    Public Property PWD_Venta_Credito As String
    Public Property Flag_Doc_Obligatorio As String
    Public Property Importe_Doc_Obligatorio As Decimal
    Public Property Flag_Actualiza_Precio As String
    Public Property Ruta_Imagenes_Categorias As String
    Public Property Flag_Gift_Card As String
    Public Property Flag_Retrail As String
    Public Property Flag_Fast_Food As String
    Public Property Ruta_Imagenes_Lineas As String
    Public Property Ruta_Imagenes_SubLineas As String
    Public Property Ruta_Logo_Comercial As String
    Public Property Flag_Stock_Cero_Consultas As String
    Public Property Flag_Restaurant As String
    ''' <summary>
    ''' Stays 0 until it is assigned, and no minimum is enforced.
    ''' </summary>
    Public Property Columnas_Etiqueta As Integer
    Public Property Flag_Cheque As String
    Public Property Flag_Tarjeta_Credito As String
    Public Property Redondea_Igv As String
    Public Property Flag_No_Ticket_FT As String
    Public Property Flag_No_Ticket_NC As String
    Public Property Ruta_Reportes As String
    Public Property Ruta_Imagenes_Genericos As String
    Public Property Flag_Gift_Card_No_BV_FT As String
    Public Property Flag_Saludo_Onomastico As String
    ''' <summary>
    ''' Neither this nor Dias_Despues_Onomastico is checked to be non-negative, and both stay 0
    ''' until set.
    ''' </summary>
    Public Property Dias_Antes_Onomastico As Integer
    Public Property Dias_Despues_Onomastico As Integer
    Public Property Flag_Mostrar_Imagen As String
    Public Property Codigo_Adelanto_Separacion As String
    Public Property Flag_replicar_clientes_sedecentral As String
End Class
