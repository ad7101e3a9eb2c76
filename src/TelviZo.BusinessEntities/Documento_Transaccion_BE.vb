''' <summary>
''' Holds one transaction document as an in-memory record: header values on the outer class, line
''' items in a list of DetalleBE, and payment or settlement entries in a list of MovimientoBE, with
''' SeguimientoBE and Vales_AplicadosBE as further nested record shapes. Each property only stores
''' and returns its value; the one exception is DetalleBE.idkardex, which converts between text and
''' a number. Nothing is validated, derived or kept in step, so callers may fill and read members in
''' any order, and every related value has to be set by hand. Unassigned members keep the language
''' defaults: 0 for numbers, Nothing for strings and lists, and the minimum Date for dates.
''' </summary>
Public Class Documento_Transaccion_BE

''' <summary>
''' Dim at class level makes this field Private. Its property is declared further down, apart from
''' it. The MovimientoBE and SeguimientoBE entries each carry their own transaction id, and nothing
''' copies this value into them.
''' </summary>
Dim _IdTransaccion As Int32
''' <summary>
''' The venta-inafecta and transferencia-gratuita flags are free text. No setter checks what is
''' stored, so the accepted codes are whatever the readers and writers of this record agree on.
''' </summary>
Private _flagVentaInafecta As String

Private _flagTransferenciaGratuita As String
''' <summary>
''' Has no access modifier, so like the other bare Property declarations in this file it is Public
''' by default.
''' </summary>
Property FlagTransferenciaGratuita As String
    Get
        Return _flagTransferenciaGratuita
    End Get
    Set(value As String)
        _flagTransferenciaGratuita = value
    End Set
End Property

''' <summary>
''' Setting this flag does not change Importe_Inafecto or Importe_IGV. The header amounts must be
''' filled to match it separately.
''' </summary>
Property FlagVentaInafecta As String
    Get
        Return _flagVentaInafecta
    End Get
    Set(value As String)
        _flagVentaInafecta = value
    End Set
End Property

''' <summary>
''' An unassigned Integer id reads 0. For this and every other numeric id in the record, 0 cannot be
''' told apart from "not set".
''' </summary>
Private _idliqconripley As Integer
Property Idliqconripley As Integer
    Get
        Return _idliqconripley
    End Get
    Set(value As Integer)
        _idliqconripley = value
    End Set
End Property

''' <summary>
''' Because this is held as String, a code such as "01" keeps its leading zero, which the Int32
''' number fields below cannot do.
''' </summary>
Private _codigo_motivo As String
Public Property Codigo_motivo() As String
    Get
        Return _codigo_motivo
    End Get
    Set(ByVal Value As String)
        _codigo_motivo = Value
    End Set
End Property

''' <summary>
''' VB names are case-insensitive, so no other member of this class can be named Flag_Contra_Guia.
''' The lower-case spelling is how callers refer to it.
''' </summary>
Private _flag_contra_guia As String
Public Property flag_contra_guia() As String
    Get
        Return _flag_contra_guia
    End Get
    Set(ByVal Value As String)
        _flag_contra_guia = Value
    End Set
End Property

''' <summary>
''' A single movement id on the header. It is separate from the ids held by each MovimientoBE in
''' Movimientos, and nothing copies one into the other.
''' </summary>
Private _idmovimiento As Integer

Public Property Idmovimiento() As Integer
    Get
        Return _idmovimiento
    End Get
    Set(ByVal Value As Integer)
        _idmovimiento = Value
    End Set
End Property

Public Property IdTransaccion() As Int32
    Get
        Return _IdTransaccion
    End Get
    Set(ByVal Value As Int32)
        _IdTransaccion = Value
    End Set
End Property

''' <summary>
''' The internal document code and its SUNAT counterpart are stored independently. No mapping
''' between them happens here, so a caller that reads both must have filled both.
''' </summary>
Dim _Codigo_Documento As String
Public Property Codigo_Documento() As String
    Get
        Return _Codigo_Documento
    End Get
    Set(ByVal Value As String)
        _Codigo_Documento = Value
    End Set
End Property

Dim _Codigo_Documento_SUNAT As String
Public Property Codigo_Documento_SUNAT() As String
    Get
        Return _Codigo_Documento_SUNAT
    End Get
    Set(ByVal Value As String)
        _Codigo_Documento_SUNAT = Value
    End Set
End Property

''' <summary>
''' Stored as Int32, so a series written with leading zeros does not keep them. For example,
''' assigning "001" through implicit conversion stores 1, and formatting it back out needs its own
''' padding.
''' </summary>
Dim _Numero_Serie As Int32
Public Property Numero_Serie() As Int32
    Get
        Return _Numero_Serie
    End Get
    Set(ByVal Value As Int32)
        _Numero_Serie = Value
    End Set
End Property

''' <summary>
''' Limited to the Int32 range of up to 2,147,483,647. Assigning a larger number through conversion
''' raises an OverflowException instead of wrapping.
''' </summary>
Dim _Numero_Documento As Int32
Public Property Numero_Documento() As Int32
    Get
        Return _Numero_Documento
    End Get
    Set(ByVal Value As Int32)
        _Numero_Documento = Value
    End Set
End Property

Dim _abreviado_documento As String

Public Property Abreviado_documento() As String
    Get
        Return _abreviado_documento
    End Get
    Set(ByVal Value As String)
        _abreviado_documento = Value
    End Set
End Property


''' <summary>
''' Reads as 01/01/0001 00:00:00 until assigned. A caller cannot tell an unset date from that value
''' without its own check.
''' </summary>
Dim _Fecha_Documento As Date
Public Property Fecha_Documento() As Date
    Get
        Return _Fecha_Documento
    End Get
    Set(ByVal Value As Date)
        _Fecha_Documento = Value
    End Set
End Property

''' <summary>
''' As with the document codes, the internal currency code and the SUNAT currency code are two
''' separate strings. Setting one leaves the other Nothing.
''' </summary>
Dim _Codigo_Moneda As String
Public Property Codigo_Moneda() As String
    Get
        Return _Codigo_Moneda
    End Get
    Set(ByVal Value As String)
        _Codigo_Moneda = Value
    End Set
End Property

Dim _Codigo_Moneda_SUNAT As String
Public Property Codigo_Moneda_SUNAT() As String
    Get
        Return _Codigo_Moneda_SUNAT
    End Get
    Set(ByVal Value As String)
        _Codigo_Moneda_SUNAT = Value
    End Set
End Property

''' <summary>
''' IdPersona and Tipo_Persona are independent Int32 values. Changing the person id does not reset
''' the type, and vice versa.
''' </summary>
Dim _IdPersona As Int32
Public Property IdPersona() As Int32
    Get
        Return _IdPersona
    End Get
    Set(ByVal Value As Int32)
        _IdPersona = Value
    End Set
End Property

Dim _Tipo_Persona As Int32
Public Property Tipo_Persona() As Int32
    Get
        Return _Tipo_Persona
    End Get
    Set(ByVal Value As Int32)
        _Tipo_Persona = Value
    End Set
End Property

''' <summary>
''' Not derived from Fecha_Documento or from any payment term. Setting only Fecha_Documento leaves
''' this at the minimum Date.
''' </summary>
Dim _Fecha_Vencimiento As Date
Public Property Fecha_Vencimiento() As Date
    Get
        Return _Fecha_Vencimiento
    End Get
    Set(ByVal Value As Date)
        _Fecha_Vencimiento = Value
    End Set
End Property

Dim _Fecha_Entrega As Date
Public Property Fecha_Entrega() As Date
    Get
        Return _Fecha_Entrega
    End Get
    Set(ByVal Value As Date)
        _Fecha_Entrega = Value
    End Set
End Property

''' <summary>
''' The payment-form code is kept as text on the header. Each MovimientoBE entry has its own
''' codigo_forma_pagoventa, which is not synchronised with this one.
''' </summary>
Dim _Codigo_ForPag As String
Public Property Codigo_ForPag() As String
    Get
        Return _Codigo_ForPag
    End Get
    Set(ByVal Value As String)
        _Codigo_ForPag = Value
    End Set
End Property

''' <summary>
''' The header amounts below are plain stored values. For example, setting Importe_SubTotal to 100
''' and Importe_IGV to 18 leaves Importe_Total at 0 until a caller assigns it.
''' </summary>
Dim _Importe_SubTotal As Decimal
Public Property Importe_SubTotal() As Decimal
    Get
        Return _Importe_SubTotal
    End Get
    Set(ByVal Value As Decimal)
        _Importe_SubTotal = Value
    End Set
End Property

''' <summary>
''' Not computed from Porc_Descuento. With Porc_Descuento at 10 and Importe_SubTotal at 200, this
''' still reads 0 unless assigned.
''' </summary>
Dim _Importe_Descuento As Decimal
Public Property Importe_Descuento() As Decimal
    Get
        Return _Importe_Descuento
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Descuento = Value
    End Set
End Property

Dim _Importe_Retencion As Decimal
Public Property Importe_Retencion() As Decimal
    Get
        Return _Importe_Retencion
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Retencion = Value
    End Set
End Property

''' <summary>
''' The scale of this percentage (for example 18 against 0.18) is not fixed anywhere in this class.
''' Readers and writers must use the same convention.
''' </summary>
Dim _Porc_Impuesto As Decimal
Public Property Porc_Impuesto() As Decimal
    Get
        Return _Porc_Impuesto
    End Get
    Set(ByVal Value As Decimal)
        _Porc_Impuesto = Value
    End Set
End Property

Dim _Importe_IGV As Decimal
Public Property Importe_IGV() As Decimal
    Get
        Return _Importe_IGV
    End Get
    Set(ByVal Value As Decimal)
        _Importe_IGV = Value
    End Set
End Property

''' <summary>
''' The header keeps its inafecto amount apart from Importe_IGV. Nothing here sums the line items'
''' Flag_Inafecto values into it.
''' </summary>
Dim _Importe_Inafecto As Decimal
Public Property Importe_Inafecto() As Decimal
    Get
        Return _Importe_Inafecto
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Inafecto = Value
    End Set
End Property

Dim _Importe_Total As Decimal
Public Property Importe_Total() As Decimal
    Get
        Return _Importe_Total
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Total = Value
    End Set
End Property

''' <summary>
''' Unlike the other amounts, this is held as text. A caller that needs the number must parse it,
''' and parsing without an explicit culture follows the current culture's decimal separator.
''' </summary>
Dim _Importe_ACuenta As String
Public Property Importe_ACuenta() As String
    Get
        Return _Importe_ACuenta
    End Get
    Set(ByVal Value As String)
        _Importe_ACuenta = Value
    End Set
End Property

''' <summary>
''' The status code is free text. DetalleBE, MovimientoBE and SeguimientoBE each have their own
''' Codigo_Estado, and changing the header status does not cascade to them.
''' </summary>
Dim _Codigo_Estado As String
Public Property Codigo_Estado() As String
    Get
        Return _Codigo_Estado
    End Get
    Set(ByVal Value As String)
        _Codigo_Estado = Value
    End Set
End Property

''' <summary>
''' Reads 0 until assigned. Any code that divides by this rate needs it set first. It is independent
''' of the tipo_cambio held on each MovimientoBE.
''' </summary>
Dim _Tipo_Cambio As Decimal
Public Property Tipo_Cambio() As Decimal
    Get
        Return _Tipo_Cambio
    End Get
    Set(ByVal Value As Decimal)
        _Tipo_Cambio = Value
    End Set
End Property

''' <summary>
''' The reference is stored as one free-text value. The auto-implemented
''' Codigo_Documento_Referencia_SUNAT and Referencia near the end of the class are separate members
''' and are not filled from it.
''' </summary>
Dim _Documento_Referencia As String
Public Property Documento_Referencia() As String
    Get
        Return _Documento_Referencia
    End Get
    Set(ByVal Value As String)
        _Documento_Referencia = Value
    End Set
End Property

''' <summary>
''' Glosa and the auto-implemented Glosa_SUNAT are separate strings. Neither is copied into the
''' other.
''' </summary>
Dim _Glosa As String
Public Property Glosa() As String
    Get
        Return _Glosa
    End Get
    Set(ByVal Value As String)
        _Glosa = Value
    End Set
End Property

''' <summary>
''' The party's name and addresses are stored as values on the document itself, independent of
''' IdPersona. Changing IdPersona does not refresh them.
''' </summary>
Dim _Nombre As String
Public Property Nombre() As String
    Get
        Return _Nombre
    End Get
    Set(ByVal Value As String)
        _Nombre = Value
    End Set
End Property

Dim _Direccion As String
Public Property Direccion() As String
    Get
        Return _Direccion
    End Get
    Set(ByVal Value As String)
        _Direccion = Value
    End Set
End Property

Dim _Direccion_Entrega As String
Public Property Direccion_Entrega() As String
    Get
        Return _Direccion_Entrega
    End Get
    Set(ByVal Value As String)
        _Direccion_Entrega = Value
    End Set
End Property

''' <summary>
''' The header's accounting flag is separate from the flag_contabilizado on each MovimientoBE.
''' Marking one does not mark the others.
''' </summary>
Dim _Flag_Contabilizado As String
Public Property Flag_Contabilizado() As String
    Get
        Return _Flag_Contabilizado
    End Get
    Set(ByVal Value As String)
        _Flag_Contabilizado = Value
    End Set
End Property

''' <summary>
''' Vaucher_Contable and IdVoucher are two distinct Int32 fields with no link between them. Readers
''' must know which one the rest of the program fills.
''' </summary>
Dim _Vaucher_Contable As Int32
Public Property Vaucher_Contable() As Int32
    Get
        Return _Vaucher_Contable
    End Get
    Set(ByVal Value As Int32)
        _Vaucher_Contable = Value
    End Set
End Property

''' <summary>
''' The header's Numero_Unico and SeguimientoBE.Numero_Unico are separate strings. A tracking entry
''' gets this value only if a caller copies it.
''' </summary>
Dim _Numero_Unico As String
Public Property Numero_Unico() As String
    Get
        Return _Numero_Unico
    End Get
    Set(ByVal Value As String)
        _Numero_Unico = Value
    End Set
End Property

''' <summary>
''' A plain Int32 with no auto-increment. Any uniqueness or ordering of sequence numbers has to come
''' from whatever assigns them.
''' </summary>
Dim _Secuencia_Documento As Int32
Public Property Secuencia_Documento() As Int32
    Get
        Return _Secuencia_Documento
    End Get
    Set(ByVal Value As Int32)
        _Secuencia_Documento = Value
    End Set
End Property

''' <summary>
''' Bank code and account are repeated on MovimientoBE and SeguimientoBE. Each copy is stored
''' separately, so a bank change on the header is not seen by the entries.
''' </summary>
Dim _Codigo_Banco As String
Public Property Codigo_Banco() As String
    Get
        Return _Codigo_Banco
    End Get
    Set(ByVal Value As String)
        _Codigo_Banco = Value
    End Set
End Property

Dim _Cuenta_Banco As String
Public Property Cuenta_Banco() As String
    Get
        Return _Cuenta_Banco
    End Get
    Set(ByVal Value As String)
        _Cuenta_Banco = Value
    End Set
End Property

Dim _Flag_Generico As String
Public Property Flag_Generico() As String
    Get
        Return _Flag_Generico
    End Get
    Set(ByVal Value As String)
        _Flag_Generico = Value
    End Set
End Property

Dim _Telefono As String
Public Property Telefono() As String
    Get
        Return _Telefono
    End Get
    Set(ByVal Value As String)
        _Telefono = Value
    End Set
End Property

''' <summary>
''' The customer tax number, Identidad and Tipo_Identidad_Sunat are three independent strings.
''' Setting one neither fills nor checks the others.
''' </summary>
Dim _RucCliente As String
Public Property RucCliente() As String
    Get
        Return _RucCliente
    End Get
    Set(ByVal Value As String)
        _RucCliente = Value
    End Set
End Property

Dim _Correo_Electronico As String
Public Property Correo_Electronico() As String
    Get
        Return _Correo_Electronico
    End Get
    Set(ByVal Value As String)
        _Correo_Electronico = Value
    End Set
End Property

Dim _Flag_Descuento As String
Public Property Flag_Descuento() As String
    Get
        Return _Flag_Descuento
    End Get
    Set(ByVal Value As String)
        _Flag_Descuento = Value
    End Set
End Property

Dim _Flag_Precio_Imponible As String
Public Property Flag_Precio_Imponible() As String
    Get
        Return _Flag_Precio_Imponible
    End Get
    Set(ByVal Value As String)
        _Flag_Precio_Imponible = Value
    End Set
End Property

''' <summary>
''' The header percentage is separate from DetalleBE.Porc_Descuento on each line. Changing it does
''' not update the lines.
''' </summary>
Dim _Porc_Descuento As Decimal
Public Property Porc_Descuento() As Decimal
    Get
        Return _Porc_Descuento
    End Get
    Set(ByVal Value As Decimal)
        _Porc_Descuento = Value
    End Set
End Property

Dim _Flag_Imprime_Detallado As String
Public Property Flag_Imprime_Detallado() As String
    Get
        Return _Flag_Imprime_Detallado
    End Get
    Set(ByVal Value As String)
        _Flag_Imprime_Detallado = Value
    End Set
End Property

''' <summary>
''' The POS code and flags live on the header. MovimientoBE has its own flag_pos and documento_pos,
''' which are not synchronised with these.
''' </summary>
Dim _Codigo_Documento_Pos As String
Public Property Codigo_Documento_Pos() As String
    Get
        Return _Codigo_Documento_Pos
    End Get
    Set(ByVal Value As String)
        _Codigo_Documento_Pos = Value
    End Set
End Property

Dim _Flag_Pos As String
Public Property Flag_Pos() As String
    Get
        Return _Flag_Pos
    End Get
    Set(ByVal Value As String)
        _Flag_Pos = Value
    End Set
End Property

Dim _Flag_Pos_Manual As String
Public Property Flag_Pos_Manual() As String
    Get
        Return _Flag_Pos_Manual
    End Get
    Set(ByVal Value As String)
        _Flag_Pos_Manual = Value
    End Set
End Property

Dim _Flag_Enviado As String
Public Property Flag_Enviado() As String
    Get
        Return _Flag_Enviado
    End Get
    Set(ByVal Value As String)
        _Flag_Enviado = Value
    End Set
End Property

Dim _Comentario As String
Public Property Comentario() As String
    Get
        Return _Comentario
    End Get
    Set(ByVal Value As String)
        _Comentario = Value
    End Set
End Property

Dim _Flag_Entregado As String
Public Property Flag_Entregado() As String
    Get
        Return _Flag_Entregado
    End Get
    Set(ByVal Value As String)
        _Flag_Entregado = Value
    End Set
End Property

Dim _IdAuditoria As Int32
Public Property IdAuditoria() As Int32
    Get
        Return _IdAuditoria
    End Get
    Set(ByVal Value As Int32)
        _IdAuditoria = Value
    End Set
End Property

Dim _Flag_Venta_Personal As String
Public Property Flag_Venta_Personal() As String
    Get
        Return _Flag_Venta_Personal
    End Get
    Set(ByVal Value As String)
        _Flag_Venta_Personal = Value
    End Set
End Property

''' <summary>
''' Points to another transaction only by its Int32 id. It reads 0 both when there is no origin and
''' when it was never set.
''' </summary>
Dim _IdTransaccion_Origen As Int32
Public Property IdTransaccion_Origen() As Int32
    Get
        Return _IdTransaccion_Origen
    End Get
    Set(ByVal Value As Int32)
        _IdTransaccion_Origen = Value
    End Set
End Property

Dim _Identidad As String
Public Property Identidad() As String
    Get
        Return _Identidad
    End Get
    Set(ByVal Value As String)
        _Identidad = Value
    End Set
End Property

Dim _Tipo_Identidad_Sunat As String

Public Property Tipo_Identidad_Sunat() As String
    Get
        Return _Tipo_Identidad_Sunat
    End Get
    Set(ByVal Value As String)
        _Tipo_Identidad_Sunat = Value
    End Set
End Property

Dim _IdVoucher As Int32
Public Property IdVoucher() As Int32
    Get
        Return _IdVoucher
    End Get
    Set(ByVal Value As Int32)
        _IdVoucher = Value
    End Set
End Property

''' <summary>
''' The header stores the kardex id as Int32, while DetalleBE.idkardex exposes its own id as String.
''' They are separate values.
''' </summary>
Dim _IdKardex As Int32
Public Property IdKardex() As Int32
    Get
        Return _IdKardex
    End Get
    Set(ByVal Value As Int32)
        _IdKardex = Value
    End Set
End Property

''' <summary>
''' Numero_Establecimiento, Numero_Punto_Emision and the later Codigo_punto_emision are three
''' separate integers. Setting one does not fill the others.
''' </summary>
Dim _Numero_Establecimiento As Int32
Public Property Numero_Establecimiento() As Int32
    Get
        Return _Numero_Establecimiento
    End Get
    Set(ByVal Value As Int32)
        _Numero_Establecimiento = Value
    End Set
End Property

Dim _Numero_Punto_Emision As Int32
Public Property Numero_Punto_Emision() As Int32
    Get
        Return _Numero_Punto_Emision
    End Get
    Set(ByVal Value As Int32)
        _Numero_Punto_Emision = Value
    End Set
End Property

Dim _IdVendedor As Int32
Public Property IdVendedor() As Int32
    Get
        Return _IdVendedor
    End Get
    Set(ByVal Value As Int32)
        _IdVendedor = Value
    End Set
End Property

Dim _IdProyecto As Int32
Public Property IdProyecto() As Int32
    Get
        Return _IdProyecto
    End Get
    Set(ByVal Value As Int32)
        _IdProyecto = Value
    End Set
End Property

''' <summary>
''' Authorization is free text, with no format or length check in the setter.
''' </summary>
Dim _Autorizacion As String
Public Property Autorizacion() As String
    Get
        Return _Autorizacion
    End Get
    Set(ByVal Value As String)
        _Autorizacion = Value
    End Set
End Property

Dim _Flag_Afecta_Inventario As String
Public Property Flag_Afecta_Inventario() As String
    Get
        Return _Flag_Afecta_Inventario
    End Get
    Set(ByVal Value As String)
        _Flag_Afecta_Inventario = Value
    End Set
End Property

''' <summary>
''' The header warehouse id is separate from DetalleBE.IdAlmacen, so each line can carry a different
''' warehouse or none at all.
''' </summary>
Dim _IdSucursal As Int32
Public Property IdSucursal() As Int32
    Get
        Return _IdSucursal
    End Get
    Set(ByVal Value As Int32)
        _IdSucursal = Value
    End Set
End Property

''' <summary>
''' The creating machine and user are ordinary settable strings. Nothing stamps them automatically
''' on construction.
''' </summary>
Dim _Maquina_Creacion As String
Public Property Maquina_Creacion() As String
    Get
        Return _Maquina_Creacion
    End Get
    Set(ByVal Value As String)
        _Maquina_Creacion = Value
    End Set
End Property

''' <summary>
''' Not derived from the other amounts. For example, with Importe_Total at 1000 and
''' Importe_Detraccion at 100, this stays 0 until assigned.
''' </summary>
Dim _Importe_Neto_Cobrar As Decimal
Public Property Importe_Neto_Cobrar() As Decimal
    Get
        Return _Importe_Neto_Cobrar
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Neto_Cobrar = Value
    End Set
End Property

''' <summary>
''' Only a stored flag. No property in this class changes its behaviour based on it.
''' </summary>
Dim _Flag_Calculo_Manual As String
Public Property Flag_Calculo_Manual() As String
    Get
        Return _Flag_Calculo_Manual
    End Get
    Set(ByVal Value As String)
        _Flag_Calculo_Manual = Value
    End Set
End Property

''' <summary>
''' The guarantee-fund amount, percentage and flag are independent. Setting
''' Porcentaje_Fondo_Garantia to 5 on a total of 1000 does not make this 50.
''' </summary>
Dim _Importe_Fondo_Garantia As Decimal
Public Property Importe_Fondo_Garantia() As Decimal
    Get
        Return _Importe_Fondo_Garantia
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Fondo_Garantia = Value
    End Set
End Property

Dim _Porcentaje_Fondo_Garantia As Decimal
Public Property Porcentaje_Fondo_Garantia() As Decimal
    Get
        Return _Porcentaje_Fondo_Garantia
    End Get
    Set(ByVal Value As Decimal)
        _Porcentaje_Fondo_Garantia = Value
    End Set
End Property

Dim _Flag_Fondo_Garantia As String
Public Property Flag_Fondo_Garantia() As String
    Get
        Return _Flag_Fondo_Garantia
    End Get
    Set(ByVal Value As String)
        _Flag_Fondo_Garantia = Value
    End Set
End Property

''' <summary>
''' The detraccion code, reference, flags, percentage and amount are all set separately.
''' MovimientoBE also carries its own flag_detraccion.
''' </summary>
Dim _Codigo_Detraccion As String
Public Property Codigo_Detraccion() As String
    Get
        Return _Codigo_Detraccion
    End Get
    Set(ByVal Value As String)
        _Codigo_Detraccion = Value
    End Set
End Property

Dim _Detraccion_Ref As String
Public Property Detraccion_Ref() As String
    Get
        Return _Detraccion_Ref
    End Get
    Set(ByVal Value As String)
        _Detraccion_Ref = Value
    End Set
End Property

Dim _Flag_AutoDetraccion As String
Public Property Flag_AutoDetraccion() As String
    Get
        Return _Flag_AutoDetraccion
    End Get
    Set(ByVal Value As String)
        _Flag_AutoDetraccion = Value
    End Set
End Property

Dim _Porcentaje_Detraccion As Decimal
Public Property Porcentaje_Detraccion() As Decimal
    Get
        Return _Porcentaje_Detraccion
    End Get
    Set(ByVal Value As Decimal)
        _Porcentaje_Detraccion = Value
    End Set
End Property

Dim _Importe_Detraccion As Decimal
Public Property Importe_Detraccion() As Decimal
    Get
        Return _Importe_Detraccion
    End Get
    Set(ByVal Value As Decimal)
        _Importe_Detraccion = Value
    End Set
End Property

Dim _Flag_Detraccion As String
Public Property Flag_Detraccion() As String
    Get
        Return _Flag_Detraccion
    End Get
    Set(ByVal Value As String)
        _Flag_Detraccion = Value
    End Set
End Property

Dim _Codigo_Cars As String
Public Property Codigo_Cars() As String
    Get
        Return _Codigo_Cars
    End Get
    Set(ByVal Value As String)
        _Codigo_Cars = Value
    End Set
End Property

Dim _Usuario_Creacion As String
Public Property Usuario_Creacion() As String
    Get
        Return _Usuario_Creacion
    End Get
    Set(ByVal Value As String)
        _Usuario_Creacion = Value
    End Set
End Property

Dim _IdAlmacen As Int32
Public Property IdAlmacen() As Int32
    Get
        Return _IdAlmacen
    End Get
    Set(ByVal Value As Int32)
        _IdAlmacen = Value
    End Set
End Property

''' <summary>
''' Free-text flag, not linked to Importe_IGV.
''' </summary>
Dim _Flag_IGV_Diferido As String
Public Property Flag_IGV_Diferido() As String
    Get
        Return _Flag_IGV_Diferido
    End Get
    Set(ByVal Value As String)
        _Flag_IGV_Diferido = Value
    End Set
End Property

''' <summary>
''' Nothing until a list is assigned, so calling Detalles.Add on a new instance throws
''' NullReferenceException. The setter keeps the caller's List instance, so later changes made
''' through either reference are seen by both.
''' </summary>
Dim _Detalles As List(Of DetalleBE)
Public Property Detalles() As List(Of DetalleBE)
    Get
        Return _Detalles
    End Get
    Set(ByVal Value As List(Of DetalleBE))
        _Detalles = Value
    End Set
End Property

''' <summary>
''' Like Detalles, this starts as Nothing and holds the caller's own List reference, so a list must
''' be assigned before entries are added.
''' </summary>
Dim _Movimientos As List(Of MovimientoBE)
Public Property Movimientos() As List(Of MovimientoBE)
    Get
        Return _Movimientos
    End Get
    Set(ByVal Value As List(Of MovimientoBE))
        _Movimientos = Value
    End Set
End Property

Dim _importe_transporte As Decimal
Public Property Importe_transporte() As Decimal
    Get
        Return _importe_transporte
    End Get
    Set(ByVal Value As Decimal)
        _importe_transporte = Value
    End Set
End Property


''' <summary>
''' Integer is the same type as Int32 in VB. The different spelling from the neighbouring Int32
''' fields has no effect.
''' </summary>
Private _codigo_punto_emision As Integer

Public Property Codigo_punto_emision() As Integer
    Get
        Return _codigo_punto_emision
    End Get
    Set(ByVal value As Integer)
        _codigo_punto_emision = value
    End Set
End Property


''' <summary>
''' The header's distribution id and consignment flag are separate from MovimientoBE.iddistribucion.
''' </summary>
Private _idDistribucion As Integer
Private _flag_consignacion As String

Public Property IdDistribucion() As Integer
    Get
        Return _idDistribucion
    End Get
    Set(ByVal value As Integer)
        _idDistribucion = value
    End Set
End Property

Public Property Flag_consignacion() As String
    Get
        Return _flag_consignacion
    End Get
    Set(ByVal value As String)
        _flag_consignacion = value
    End Set
End Property

''' <summary>
''' Nested with no modifier, so it is Public. Outside code names it
''' Documento_Transaccion_BE.DetalleBE. It holds no reference back to its header, so a line belongs
''' to a document only by being in that document's Detalles list.
''' </summary>
Class DetalleBE

    Dim _idpedido As Int32

    Property idpedido() As Int32
        Get
            Return _idpedido
        End Get
        Set(ByVal value As Int32)
            _idpedido = value
        End Set
    End Property

    ''' <summary>
    ''' Holds only an Int32 id of another transaction. It stays 0 unless a caller sets it.
    ''' </summary>
    Dim _idtransaccion_percepcion As Int32

    Property idtransaccion_percepcion() As Int32
        Get
            Return _idtransaccion_percepcion
        End Get
        Set(ByVal value As Int32)
            _idtransaccion_percepcion = value
        End Set
    End Property

    ''' <summary>
    ''' codigo_padre and Codigo_Producto are two separate strings. Setting the product code does not
    ''' set the parent code.
    ''' </summary>
    Dim _codigo_padre As String

    Property codigo_padre() As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property


    ''' <summary>
    ''' Producto2 and Producto are separate text fields, and neither is filled from the other.
    ''' </summary>
    Dim _Producto2 As String

    Property Producto2() As String
        Get
            Return _Producto2
        End Get
        Set(ByVal value As String)
            _Producto2 = value
        End Set
    End Property


    Dim _flag_promocion As String

    Property flag_promocion() As String
        Get
            Return _flag_promocion
        End Get
        Set(ByVal value As String)
            _flag_promocion = value
        End Set
    End Property


    ''' <summary>
    ''' This line carries four unit fields (unidad_medida, Unidad_medida_SUNAT, Codigo_UniMed,
    ''' Codigo_UniMed_SUNAT), all stored independently. Readers must pick the one their writer
    ''' filled.
    ''' </summary>
    Dim _unidad_medida As String

    Property unidad_medida() As String
        Get
            Return _unidad_medida
        End Get
        Set(ByVal value As String)
            _unidad_medida = value
        End Set
    End Property

    Dim _unidad_medida_SUNAT As String
    Public Property Unidad_medida_SUNAT() As String
        Get
            Return _unidad_medida_SUNAT
        End Get
        Set(ByVal Value As String)
            _unidad_medida_SUNAT = Value
        End Set
    End Property


    Dim _flag_gasto_envio As String

    Property flag_gasto_envio() As String
        Get
            Return _flag_gasto_envio
        End Get
        Set(ByVal value As String)
            _flag_gasto_envio = value
        End Set
    End Property


    ''' <summary>
    ''' The backing field is Int32 but the property is String, so each set converts text to a number
    ''' and each get converts back. Assigning "25" stores 25 and reads back "25". An unset line
    ''' reads "0", and non-numeric text such as "ABC" raises InvalidCastException in the setter.
    ''' </summary>
    Dim _idkardex As Int32
    Public Property idkardex() As String
        Get
            Return _idkardex
        End Get
        Set(ByVal Value As String)
            _idkardex = Value
        End Set
    End Property

    Dim _DH As String
    Public Property DH() As String
        Get
            Return _DH
        End Get
        Set(ByVal Value As String)
            _DH = Value
        End Set
    End Property


    Dim _Referencia_Detalle As String
    Public Property Referencia_Detalle() As String
        Get
            Return _Referencia_Detalle
        End Get
        Set(ByVal Value As String)
            _Referencia_Detalle = Value
        End Set
    End Property

    ''' <summary>
    ''' The approver's user code and the approval work area are independent of Area_Trabajo below.
    ''' Each is set on its own.
    ''' </summary>
    Dim _Codigo_Usuario_Gasto_Aprobacion As String
    Public Property Codigo_Usuario_Gasto_Aprobacion() As String
        Get
            Return _Codigo_Usuario_Gasto_Aprobacion
        End Get
        Set(ByVal Value As String)
            _Codigo_Usuario_Gasto_Aprobacion = Value
        End Set
    End Property


    Dim _Area_Trabajo_Gasto_Aprobacion As Int32
    Public Property Area_Trabajo_Gasto_Aprobacion() As Int32
        Get
            Return _Area_Trabajo_Gasto_Aprobacion
        End Get
        Set(ByVal Value As Int32)
            _Area_Trabajo_Gasto_Aprobacion = Value
        End Set
    End Property


    Dim _Area_Trabajo As Int32
    Public Property Area_Trabajo() As Int32
        Get
            Return _Area_Trabajo
        End Get
        Set(ByVal Value As Int32)
            _Area_Trabajo = Value
        End Set
    End Property


    Dim _Centro_Costo As String
    Public Property Centro_Costo() As String
        Get
            Return _Centro_Costo
        End Get
        Set(ByVal Value As String)
            _Centro_Costo = Value
        End Set
    End Property

    Dim _IdAnexo As Int32
    Public Property IdAnexo() As Int32
        Get
            Return _IdAnexo
        End Get
        Set(ByVal Value As Int32)
            _IdAnexo = Value
        End Set
    End Property

    ''' <summary>
    ''' The rounding adjustment is a stored value only and is not applied to any amount here.
    ''' MovimientoBE has its own redondeo.
    ''' </summary>
    Private _Redondeo As Decimal

    Public Property Redondeo() As Decimal
        Get
            Return _Redondeo
        End Get
        Set(ByVal value As Decimal)
            _Redondeo = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer count. When a Decimal is assigned through implicit conversion it is rounded half
    ''' to even, so 2.5 stores 2 and 3.5 stores 4.
    ''' </summary>
    Private _botellas As Integer

    Public Property Botellas() As Integer
        Get
            Return _botellas
        End Get
        Set(ByVal value As Integer)
            _botellas = value
        End Set
    End Property

    Private _cajas As Integer

    Public Property Cajas() As Integer
        Get
            Return _cajas
        End Get
        Set(ByVal value As Integer)
            _cajas = value
        End Set
    End Property

    ''' <summary>
    ''' The line sequence is whatever the caller assigns. Nothing stops two lines in one Detalles
    ''' list from sharing a number.
    ''' </summary>
    Dim _Secuencia As Int32
    Public Property Secuencia() As Int32
        Get
            Return _Secuencia
        End Get
        Set(ByVal Value As Int32)
            _Secuencia = Value
        End Set
    End Property

    Dim _Codigo_Producto As String
    Public Property Codigo_Producto() As String
        Get
            Return _Codigo_Producto
        End Get
        Set(ByVal Value As String)
            _Codigo_Producto = Value
        End Set
    End Property

    ''' <summary>
    ''' Cantidad, Cantidad_Atendida, Cantidad_Regalo and Cantidad_Reporte are separate Decimal
    ''' values. Changing one does not adjust the others.
    ''' </summary>
    Dim _Cantidad As Decimal
    Public Property Cantidad() As Decimal
        Get
            Return _Cantidad
        End Get
        Set(ByVal Value As Decimal)
            _Cantidad = Value
        End Set
    End Property

    ''' <summary>
    ''' The line amounts are not calculated. Cantidad 3 with Precio_Unitario 10 leaves
    ''' Importe_SubTotal, Importe_Impuesto and Importe_Total at 0 until assigned.
    ''' </summary>
    Dim _Precio_Unitario As Decimal
    Public Property Precio_Unitario() As Decimal
        Get
            Return _Precio_Unitario
        End Get
        Set(ByVal Value As Decimal)
            _Precio_Unitario = Value
        End Set
    End Property

    Dim _Descuento As Decimal
    Public Property Descuento() As Decimal
        Get
            Return _Descuento
        End Get
        Set(ByVal Value As Decimal)
            _Descuento = Value
        End Set
    End Property

    Dim _Peso As Decimal
    Public Property Peso() As Decimal
        Get
            Return _Peso
        End Get
        Set(ByVal Value As Decimal)
            _Peso = Value
        End Set
    End Property

    Dim _Cantidad_Atendida As Decimal
    Public Property Cantidad_Atendida() As Decimal
        Get
            Return _Cantidad_Atendida
        End Get
        Set(ByVal Value As Decimal)
            _Cantidad_Atendida = Value
        End Set
    End Property

    Dim _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property

    Dim _Codigo_UniMed As String
    Public Property Codigo_UniMed() As String
        Get
            Return _Codigo_UniMed
        End Get
        Set(ByVal Value As String)
            _Codigo_UniMed = Value
        End Set
    End Property

    Dim _Codigo_UniMed_SUNAT As String
    Public Property Codigo_UniMed_SUNAT() As String
        Get
            Return _Codigo_UniMed_SUNAT
        End Get
        Set(ByVal Value As String)
            _Codigo_UniMed_SUNAT = Value
        End Set
    End Property

    Dim _Porc_Descuento As Decimal
    Public Property Porc_Descuento() As Decimal
        Get
            Return _Porc_Descuento
        End Get
        Set(ByVal Value As Decimal)
            _Porc_Descuento = Value
        End Set
    End Property

    ''' <summary>
    ''' The line tax percentage is separate from the header Porc_Impuesto, and neither overrides the
    ''' other.
    ''' </summary>
    Dim _Porc_Impuesto As Decimal
    Public Property Porc_Impuesto() As Decimal
        Get
            Return _Porc_Impuesto
        End Get
        Set(ByVal Value As Decimal)
            _Porc_Impuesto = Value
        End Set
    End Property

    Dim _Importe_SubTotal As Decimal
    Public Property Importe_SubTotal() As Decimal
        Get
            Return _Importe_SubTotal
        End Get
        Set(ByVal Value As Decimal)
            _Importe_SubTotal = Value
        End Set
    End Property

    Dim _Importe_Impuesto As Decimal
    Public Property Importe_Impuesto() As Decimal
        Get
            Return _Importe_Impuesto
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Impuesto = Value
        End Set
    End Property

    Dim _Importe_Total As Decimal
    Public Property Importe_Total() As Decimal
        Get
            Return _Importe_Total
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Total = Value
        End Set
    End Property

    ''' <summary>
    ''' Flag_Titulo and Precio_Titulo are stored independently. Setting the flag does not require or
    ''' set a price.
    ''' </summary>
    Dim _Flag_Titulo As String
    Public Property Flag_Titulo() As String
        Get
            Return _Flag_Titulo
        End Get
        Set(ByVal Value As String)
            _Flag_Titulo = Value
        End Set
    End Property

    Dim _Flag_Muestra As String
    Public Property Flag_Muestra() As String
        Get
            Return _Flag_Muestra
        End Get
        Set(ByVal Value As String)
            _Flag_Muestra = Value
        End Set
    End Property

    Dim _Precio_Titulo As Decimal
    Public Property Precio_Titulo() As Decimal
        Get
            Return _Precio_Titulo
        End Get
        Set(ByVal Value As Decimal)
            _Precio_Titulo = Value
        End Set
    End Property

    ''' <summary>
    ''' The public and gross prices are stand-alone values, not derived from Precio_Unitario or
    ''' Descuento.
    ''' </summary>
    Dim _Precio_Publico As Decimal
    Public Property Precio_Publico() As Decimal
        Get
            Return _Precio_Publico
        End Get
        Set(ByVal Value As Decimal)
            _Precio_Publico = Value
        End Set
    End Property

    Dim _Precio_Bruto As Decimal
    Public Property Precio_Bruto() As Decimal
        Get
            Return _Precio_Bruto
        End Get
        Set(ByVal Value As Decimal)
            _Precio_Bruto = Value
        End Set
    End Property

    Dim _Cantidad_Regalo As Decimal
    Public Property Cantidad_Regalo() As Decimal
        Get
            Return _Cantidad_Regalo
        End Get
        Set(ByVal Value As Decimal)
            _Cantidad_Regalo = Value
        End Set
    End Property

    ''' <summary>
    ''' Several references may be packed into this one string. Any separator convention belongs to
    ''' the code that writes and reads it.
    ''' </summary>
    Dim _Documentos_Referenciales As String
    Public Property Documentos_Referenciales() As String
        Get
            Return _Documentos_Referenciales
        End Get
        Set(ByVal Value As String)
            _Documentos_Referenciales = Value
        End Set
    End Property

    ''' <summary>
    ''' The per-line inafecto flag is independent of the header's FlagVentaInafecta and
    ''' Importe_Inafecto.
    ''' </summary>
    Dim _Flag_Inafecto As String
    Public Property Flag_Inafecto() As String
        Get
            Return _Flag_Inafecto
        End Get
        Set(ByVal Value As String)
            _Flag_Inafecto = Value
        End Set
    End Property

    Dim _Serie_Equipo As String
    Public Property Serie_Equipo() As String
        Get
            Return _Serie_Equipo
        End Get
        Set(ByVal Value As String)
            _Serie_Equipo = Value
        End Set
    End Property

    Dim _Folio_Producto As String
    Public Property Folio_Producto() As String
        Get
            Return _Folio_Producto
        End Get
        Set(ByVal Value As String)
            _Folio_Producto = Value
        End Set
    End Property

    Dim _Abonado As String
    Public Property Abonado() As String
        Get
            Return _Abonado
        End Get
        Set(ByVal Value As String)
            _Abonado = Value
        End Set
    End Property

    Dim _Color As String
    Public Property Color() As String
        Get
            Return _Color
        End Get
        Set(ByVal Value As String)
            _Color = Value
        End Set
    End Property

    Dim _Talla As String
    Public Property Talla() As String
        Get
            Return _Talla
        End Get
        Set(ByVal Value As String)
            _Talla = Value
        End Set
    End Property

    Dim _Importe_Documento As Decimal
    Public Property Importe_Documento() As Decimal
        Get
            Return _Importe_Documento
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Documento = Value
        End Set
    End Property

    ''' <summary>
    ''' The line percepcion percentage and amount are separate from the header's auto-implemented
    ''' porc_percepcion and importe_percepcion.
    ''' </summary>
    Dim _Porc_Percepcion As Decimal
    Public Property Porc_Percepcion() As Decimal
        Get
            Return _Porc_Percepcion
        End Get
        Set(ByVal Value As Decimal)
            _Porc_Percepcion = Value
        End Set
    End Property

    Dim _Importe_Percepcion As Decimal
    Public Property Importe_Percepcion() As Decimal
        Get
            Return _Importe_Percepcion
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Percepcion = Value
        End Set
    End Property

    Dim _Cantidad_Reporte As Decimal
    Public Property Cantidad_Reporte() As Decimal
        Get
            Return _Cantidad_Reporte
        End Get
        Set(ByVal Value As Decimal)
            _Cantidad_Reporte = Value
        End Set
    End Property

    ''' <summary>
    ''' Year and month are plain Int32 values with no range check, so a month of 13 or 0 is stored
    ''' as given.
    ''' </summary>
    Dim _Anio_Afiliado As Int32
    Public Property Anio_Afiliado() As Int32
        Get
            Return _Anio_Afiliado
        End Get
        Set(ByVal Value As Int32)
            _Anio_Afiliado = Value
        End Set
    End Property

    Dim _Mes_Afiliado As Int32
    Public Property Mes_Afiliado() As Int32
        Get
            Return _Mes_Afiliado
        End Get
        Set(ByVal Value As Int32)
            _Mes_Afiliado = Value
        End Set
    End Property

    Dim _Placa_Afiliado As String
    Public Property Placa_Afiliado() As String
        Get
            Return _Placa_Afiliado
        End Get
        Set(ByVal Value As String)
            _Placa_Afiliado = Value
        End Set
    End Property

    Dim _IdAlmacen As Int32
    Public Property IdAlmacen() As Int32
        Get
            Return _IdAlmacen
        End Get
        Set(ByVal Value As Int32)
            _IdAlmacen = Value
        End Set
    End Property

    ''' <summary>
    ''' Account, partida and concept codes are held apart from their names. Setting a code does not
    ''' look up or change the matching name field.
    ''' </summary>
    Dim _Cuenta As String
    Public Property Cuenta() As String
        Get
            Return _Cuenta
        End Get
        Set(ByVal Value As String)
            _Cuenta = Value
        End Set
    End Property

    Dim _Partida As String
    Public Property Partida() As String
        Get
            Return _Partida
        End Get
        Set(ByVal Value As String)
            _Partida = Value
        End Set
    End Property

    Dim _Codigo_Concepto As Int32
    Public Property Codigo_Concepto() As Int32
        Get
            Return _Codigo_Concepto
        End Get
        Set(ByVal Value As Int32)
            _Codigo_Concepto = Value
        End Set
    End Property

    Dim _Cuenta_Nombre As String
    Public Property Cuenta_Nombre() As String
        Get
            Return _Cuenta_Nombre
        End Get
        Set(ByVal Value As String)
            _Cuenta_Nombre = Value
        End Set
    End Property

    Dim _Partida_Nombre As String
    Public Property Partida_Nombre() As String
        Get
            Return _Partida_Nombre
        End Get
        Set(ByVal Value As String)
            _Partida_Nombre = Value
        End Set
    End Property

    Dim _Concepto_Nombre As String
    Public Property Concepto_Nombre() As String
        Get
            Return _Concepto_Nombre
        End Get
        Set(ByVal Value As String)
            _Concepto_Nombre = Value
        End Set
    End Property

    Dim _Producto As String
    Public Property Producto() As String
        Get
            Return _Producto
        End Get
        Set(ByVal Value As String)
            _Producto = Value
        End Set
    End Property

    Dim _Glosa As String
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
        End Set
    End Property
End Class

''' <summary>
''' Nested and Public by default, reached as Documento_Transaccion_BE.MovimientoBE. Entries are
''' grouped under a document only through its Movimientos list, and each one carries its own
''' idtransaccion that nothing ties to the header's.
''' </summary>
Class MovimientoBE

    Private _IdTransaccion As Int32

    ''' <summary>
    ''' VB is case-insensitive, so this lower-case property and the _IdTransaccion field are matched
    ''' by name only in the spelling chosen. Callers may write it as IdTransaccion.
    ''' </summary>
    Property idtransaccion() As Int32
        Get
            Return _IdTransaccion
        End Get
        Set(ByVal value As Int32)
            _IdTransaccion = value
        End Set
    End Property

    Private _movimiento As Int32

    Property movimiento() As Int32
        Get
            Return _movimiento
        End Get
        Set(ByVal value As Int32)
            _movimiento = value
        End Set
    End Property


    Dim _Fecha As Date
    Public Property fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal Value As Date)
            _Fecha = Value
        End Set
    End Property


    ''' <summary>
    ''' importe, importe_mn, importe_me and tipo_cambio are independent. Setting importe_mn to 350
    ''' and tipo_cambio to 3.5 does not fill importe_me with 100.
    ''' </summary>
    Dim _Importe As Decimal
    Public Property importe() As Decimal
        Get
            Return _Importe
        End Get
        Set(ByVal Value As Decimal)
            _Importe = Value
        End Set
    End Property

    Dim _Importe_MN As Decimal
    Public Property importe_mn() As Decimal
        Get
            Return _Importe_MN
        End Get
        Set(ByVal Value As Decimal)
            _Importe_MN = Value
        End Set
    End Property

    Dim _Importe_ME As Decimal
    Public Property importe_me() As Decimal
        Get
            Return _Importe_ME
        End Get
        Set(ByVal Value As Decimal)
            _Importe_ME = Value
        End Set
    End Property

    Dim _Tipo_Cambio As Decimal
    Public Property tipo_cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal Value As Decimal)
            _Tipo_Cambio = Value
        End Set
    End Property

    Dim _Codigo_Banco As String
    Public Property codigo_banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(ByVal Value As String)
            _Codigo_Banco = Value
        End Set
    End Property

    Dim _Cuenta_Banco As String
    Public Property cuenta_banco() As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(ByVal Value As String)
            _Cuenta_Banco = Value
        End Set
    End Property

    Dim _Importe_Retenido As Decimal
    Public Property importe_retenido() As Decimal
        Get
            Return _Importe_Retenido
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Retenido = Value
        End Set
    End Property

    ''' <summary>
    ''' The exchange-difference amount is stored as given. It is not computed from the amounts or
    ''' rate above.
    ''' </summary>
    Dim _Dif_TC As Decimal
    Public Property dif_tc() As Decimal
        Get
            Return _Dif_TC
        End Get
        Set(ByVal Value As Decimal)
            _Dif_TC = Value
        End Set
    End Property

    Dim _Codigo_Estado As String
    Public Property codigo_estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property

    Dim _Codigo_Moneda As String
    Public Property codigo_moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal Value As String)
            _Codigo_Moneda = Value
        End Set
    End Property

    Dim _Glosa As String
    Public Property glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
        End Set
    End Property

    Dim _Flag_Contabilizado As String
    Public Property flag_contabilizado() As String
        Get
            Return _Flag_Contabilizado
        End Get
        Set(ByVal Value As String)
            _Flag_Contabilizado = Value
        End Set
    End Property

    ''' <summary>
    ''' The payment form for this entry is separate from the header's Codigo_ForPag.
    ''' </summary>
    Dim _Codigo_Forma_PagoVenta As String
    Public Property codigo_forma_pagoventa() As String
        Get
            Return _Codigo_Forma_PagoVenta
        End Get
        Set(ByVal Value As String)
            _Codigo_Forma_PagoVenta = Value
        End Set
    End Property

    Dim _Flag_Cancelacion_Auto As String
    Public Property flag_cancelacion_auto() As String
        Get
            Return _Flag_Cancelacion_Auto
        End Get
        Set(ByVal Value As String)
            _Flag_Cancelacion_Auto = Value
        End Set
    End Property

    Dim _Flag_Pos As String
    Public Property flag_pos() As String
        Get
            Return _Flag_Pos
        End Get
        Set(ByVal Value As String)
            _Flag_Pos = Value
        End Set
    End Property

    Dim _Documento_Pos As String
    Public Property documento_pos() As String
        Get
            Return _Documento_Pos
        End Get
        Set(ByVal Value As String)
            _Documento_Pos = Value
        End Set
    End Property

    Dim _Flag_Migrado As String
    Public Property flag_migrado() As String
        Get
            Return _Flag_Migrado
        End Get
        Set(ByVal Value As String)
            _Flag_Migrado = Value
        End Set
    End Property

    Dim _IdAuditoria As Int32
    Public Property idauditoria() As Int32
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Int32)
            _IdAuditoria = Value
        End Set
    End Property

    ''' <summary>
    ''' The compensation, liquidation and financing ids are separate Int32 values. All of them read
    ''' 0 unless assigned.
    ''' </summary>
    Dim _IdCompensacion As Int32
    Public Property idcompensacion() As Int32
        Get
            Return _IdCompensacion
        End Get
        Set(ByVal Value As Int32)
            _IdCompensacion = Value
        End Set
    End Property

    Dim _IdLiquidacion As Int32
    Public Property idliquidacion() As Int32
        Get
            Return _IdLiquidacion
        End Get
        Set(ByVal Value As Int32)
            _IdLiquidacion = Value
        End Set
    End Property

    Dim _IdFinanciamiento As Int32
    Public Property idfinanciamiento() As Int32
        Get
            Return _IdFinanciamiento
        End Get
        Set(ByVal Value As Int32)
            _IdFinanciamiento = Value
        End Set
    End Property

    Dim _Secuencia As Int32
    Public Property secuencia() As Int32
        Get
            Return _Secuencia
        End Get
        Set(ByVal Value As Int32)
            _Secuencia = Value
        End Set
    End Property

    ''' <summary>
    ''' cheque is an Int32, while numero_cheque below is a String. They are distinct fields, and a
    ''' cheque number with leading zeros only survives in the String one.
    ''' </summary>
    Dim _Cheque As Int32
    Public Property cheque() As Int32
        Get
            Return _Cheque
        End Get
        Set(ByVal Value As Int32)
            _Cheque = Value
        End Set
    End Property

    Private _flag_retencion As String

    Property flag_retencion() As String
        Get
            Return _flag_retencion
        End Get
        Set(ByVal value As String)
            _flag_retencion = value
        End Set
    End Property

    Private _iddistribucion As Integer
    Private _documento_referencia As String

    Property iddistribucion() As Integer
        Get
            Return _iddistribucion
        End Get
        Set(ByVal value As Integer)
            _iddistribucion = value
        End Set
    End Property

    Property documento_referencia() As String
        Get
            Return _documento_referencia
        End Get
        Set(ByVal value As String)
            _documento_referencia = value
        End Set
    End Property

    Private _flag_predeterminado As String
    ''' <summary>
    ''' fecha_cobranza is held as text, unlike the Date-typed cheque dates below. Comparing or
    ''' sorting it as a date requires parsing first.
    ''' </summary>
    Private _fecha_cobranza As String
    Private _Flag_Detraccion As String
    Private _Flag_Fondo_Garantia As String
    Private _Redondeo As Decimal

    Property flag_predeterminado() As String
        Get
            Return _flag_predeterminado
        End Get
        Set(ByVal value As String)
            _flag_predeterminado = value
        End Set
    End Property

    Public Property fecha_cobranza() As String
        Get
            Return _fecha_cobranza
        End Get
        Set(ByVal value As String)
            _fecha_cobranza = value
        End Set
    End Property

    Public Property flag_detraccion() As String
        Get
            Return _Flag_Detraccion
        End Get
        Set(ByVal value As String)
            _Flag_Detraccion = value
        End Set
    End Property

    Public Property flag_fondo_garantia() As String
        Get
            Return _Flag_Fondo_Garantia
        End Get
        Set(ByVal value As String)
            _Flag_Fondo_Garantia = value
        End Set
    End Property

    Public Property redondeo() As Decimal
        Get
            Return _Redondeo
        End Get
        Set(ByVal value As Decimal)
            _Redondeo = value
        End Set
    End Property

    ''' <summary>
    ''' The cheque details are grouped as separate fields. Their dates read as the minimum Date
    ''' until assigned, and flag_cheque does not enforce that the others are filled.
    ''' </summary>
    Dim _fecha_emision_cheque As Date
    Dim _fecha_cobranza_cheque As Date
    Dim _banco_cheque As String
    Dim _numero_cheque As String
    Dim _codigo_moneda_cheque As String
    Dim _flag_cheque As String

    Property fecha_emision_cheque() As Date
        Get
            Return _fecha_emision_cheque
        End Get
        Set(ByVal value As Date)
            _fecha_emision_cheque = value
        End Set
    End Property

    Property fecha_cobranza_cheque() As Date
        Get
            Return _fecha_cobranza_cheque
        End Get
        Set(ByVal value As Date)
            _fecha_cobranza_cheque = value
        End Set
    End Property

    Property banco_cheque() As String
        Get
            Return _banco_cheque
        End Get
        Set(ByVal value As String)
            _banco_cheque = value
        End Set
    End Property

    Property numero_cheque() As String
        Get
            Return _numero_cheque
        End Get
        Set(ByVal value As String)
            _numero_cheque = value
        End Set
    End Property

    Property codigo_moneda_cheque() As String
        Get
            Return _codigo_moneda_cheque
        End Get
        Set(ByVal value As String)
            _codigo_moneda_cheque = value
        End Set
    End Property

    Property flag_cheque() As String
        Get
            Return _flag_cheque
        End Get
        Set(ByVal value As String)
            _flag_cheque = value
        End Set
    End Property

    ''' <summary>
    ''' Links to a credit-note transaction only by Int32 id. It stays 0 unless set.
    ''' </summary>
    Dim _idtransaccion_notacredito As Int32
    Property idtransaccion_notacredito() As Int32
        Get
            Return _idtransaccion_notacredito
        End Get
        Set(ByVal value As Int32)
            _idtransaccion_notacredito = value
        End Set
    End Property

    Dim _codigo_transaccion As Int32
    Property codigo_transaccion() As Int32
        Get
            Return _codigo_transaccion
        End Get
        Set(ByVal value As Int32)
            _codigo_transaccion = value
        End Set
    End Property

    ''' <summary>
    ''' The upper-case name is just spelling. Because VB is case-insensitive, callers can write it
    ''' in any case.
    ''' </summary>
    Dim _FLAG_DEVOLUCION_DINERO As String
    Property FLAG_DEVOLUCION_DINERO() As String
        Get
            Return _FLAG_DEVOLUCION_DINERO
        End Get
        Set(ByVal value As String)
            _FLAG_DEVOLUCION_DINERO = value
        End Set
    End Property

End Class

''' <summary>
''' Nested and Public by default. No property of the outer class holds a list of these, so each
''' entry carries its own IdTransaccion and Secuencia to relate it to a document.
''' </summary>
Class SeguimientoBE

    Dim _IdTransaccion As Int32
    Public Property IdTransaccion() As Int32
        Get
            Return _IdTransaccion
        End Get
        Set(ByVal Value As Int32)
            _IdTransaccion = Value
        End Set
    End Property

    Dim _Secuencia As Int32
    Public Property Secuencia() As Int32
        Get
            Return _Secuencia
        End Get
        Set(ByVal Value As Int32)
            _Secuencia = Value
        End Set
    End Property

    Dim _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal Value As Date)
            _Fecha = Value
        End Set
    End Property

    Dim _Glosa As String
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
        End Set
    End Property

    Dim _Numero_Unico As String
    Public Property Numero_Unico() As String
        Get
            Return _Numero_Unico
        End Get
        Set(ByVal Value As String)
            _Numero_Unico = Value
        End Set
    End Property

    ''' <summary>
    ''' The situation id and its detail id are independent Int32 values, with no check that the
    ''' detail belongs to the situation.
    ''' </summary>
    Dim _IdSituacion As Int32
    Public Property IdSituacion() As Int32
        Get
            Return _IdSituacion
        End Get
        Set(ByVal Value As Int32)
            _IdSituacion = Value
        End Set
    End Property

    Dim _IdSituacion_Detalle As Int32
    Public Property IdSituacion_Detalle() As Int32
        Get
            Return _IdSituacion_Detalle
        End Get
        Set(ByVal Value As Int32)
            _IdSituacion_Detalle = Value
        End Set
    End Property

    Dim _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property

    Dim _Codigo_Banco As String
    Public Property Codigo_Banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(ByVal Value As String)
            _Codigo_Banco = Value
        End Set
    End Property

    Dim _Cuenta_Banco As String
    Public Property Cuenta_Banco() As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(ByVal Value As String)
            _Cuenta_Banco = Value
        End Set
    End Property

    Dim _IdAuditoria As Int32
    Public Property IdAuditoria() As Int32
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Int32)
            _IdAuditoria = Value
        End Set
    End Property

End Class

''' <summary>
''' Both of its fields are Public as well as wrapped by properties. Writing through the field or the
''' property changes the same storage.
''' </summary>
Class Vales_AplicadosBE

    Public _numero_vale As String
    Public Property numero_vale() As String
        Get
            Return _numero_vale
        End Get
        Set(ByVal Value As String)
            _numero_vale = Value
        End Set
    End Property

    ''' <summary>
    ''' The applied amount is held as text, so any arithmetic needs parsing, and the parse follows
    ''' the current culture unless one is given.
    ''' </summary>
    Public _importe_aplicado As String
    Public Property importe_aplicado() As String
        Get
            Return _importe_aplicado
        End Get
        Set(ByVal Value As String)
            _importe_aplicado = Value
        End Set
    End Property

End Class

''' <summary>
''' These auto-implemented properties belong to the outer class even though they follow the nested
''' classes. Their position in the file does not change scope.
''' </summary>
Public Property idempresa As Integer
Public Property modo_impresion As Integer
Public Property porc_percepcion As Decimal
Public Property importe_percepcion As Decimal
Public Property flag_percepcion As String
Public Property idpromocion As Integer
''' <summary>
''' Stored as String rather than Boolean, so its accepted values are a convention between writer and
''' reader.
''' </summary>
Public Property isFacturaElectronica As String
Public Property Codigo_Documento_Referencia_SUNAT As String
Public Property Glosa_SUNAT As String
Public Property idtipoventa As Integer
Public Property CodigoTipoNota As String
Public Property TipoVenta As String
''' <summary>
''' The queue flag and order number are text, so an order number keeps any leading zeros.
''' </summary>
Public Property flag_cola_pedido As String
Public Property nroPedido As String
Public Property idcanal As Integer

''' <summary>
''' The explicit initializer runs on construction and sets 0, which matches the Integer default.
''' </summary>
Public Property flagAutorizado As Integer = 0
Public Property flag_PDF As String
''' <summary>
''' Vales is a single string and vales_aplicados is a separate list. Filling one does not build or
''' update the other.
''' </summary>
Public Property Vales As String
Public Property IMPORTE_ICBPER As Decimal

Public Property Referencia As String
''' <summary>
''' Nothing until a list is assigned, as with Detalles and Movimientos, so it must be set before
''' items are added.
''' </summary>
Public Property vales_aplicados As List(Of Vales_AplicadosBE)
End Class
