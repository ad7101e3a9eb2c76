''' <summary>
''' Venta hecha en una tienda que llega por la cola venta_asincrona como JSON. Lleva los campos de
''' cabecera de Documento_Transaccion_BE y sus lineas; los nombres siguen la escritura con que el
''' consumidor C# (RabbitMQ) los lee (Idpersona, idSucursal, Maquina_creacion), que C# distingue
''' por mayusculas.
''' </summary>
Public Class DocumentoVentaAsincrono_BE

    Public Property Codigo_Documento As String
    Public Property Numero_Serie As Integer
    Public Property Numero_Documento As Integer
    Public Property Fecha_Documento As Date
    Public Property Idpersona As Integer
    Public Property Tipo_Persona As Integer
    Public Property Identidad As String
    Public Property Nombre As String
    Public Property idSucursal As Integer
    ''' <summary>Empresa y documento (serie-numero) de la venta; el mensaje no los trae: los pone DocumentoVentaAsincrono_BL.</summary>
    Public Property IdEmpresa As Integer
    Public Property Documento As String
    Public Property Codigo_Moneda As String
    Public Property Tipo_Cambio As Decimal
    Public Property Importe_SubTotal As Decimal
    Public Property Importe_Descuento As Decimal
    Public Property Importe_IGV As Decimal
    ''' <summary>El impuesto con el nombre de su columna en CABECERA_DOCUMENTO: el Importe_IGV del mensaje.</summary>
    Public ReadOnly Property Importe_Impuesto As Decimal
        Get
            Return Importe_IGV
        End Get
    End Property
    Public Property Importe_Total As Decimal
    ''' <summary>Lo cobrado (importe_acuenta): la venta de tienda llega cobrada en su caja, como la venta rapida: su total.</summary>
    Public ReadOnly Property Importe_ACuenta As Decimal
        Get
            Return Importe_Total
        End Get
    End Property
    Public Property Codigo_Estado As String
    Public Property Glosa As String
    Public Property Usuario_Creacion As String
    Public Property Maquina_creacion As String
    Public Property Detalles As List(Of Documento_Transaccion_BE.DetalleBE)

    ''' <summary>
    ''' Mensaje de la cola de validacion: la venta por su sucursal, serie, numero y documento.
    ''' </summary>
    Public Class VALIDA_DOC_VTA_UPBE
        Public Property IDORDER As String
        Public Property IDSUCURSAL As Integer
        Public Property NUMERO_SERIE As Integer
        Public Property NUMERO_DOCUMENTO As Integer
        Public Property CODIGO_DOCUMENTO As String
    End Class

End Class
