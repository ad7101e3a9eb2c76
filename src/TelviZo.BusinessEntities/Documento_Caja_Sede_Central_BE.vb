''' <summary>
''' Carries the values of one document header together with its line rows (DetalleBE) and its
''' movement rows (MovimientoBE) as plain mutable objects. Every property is a direct get/set over a
''' private backing field, with no validation, conversion, computation or change notification, so
''' whatever a caller assigns is read back unchanged. Amounts, rates, dates, counters and flags are
''' independent slots: nothing in the class derives one from another, so callers must keep them
''' consistent themselves. The Detalles and Movimientos lists start as Nothing and must be assigned
''' before rows are added, and the nested rows hold no reference back to the header they belong to.
''' </summary>
Public Class Documento_Caja_Sede_Central_BE
    ''' <summary>
    ''' An Integer that defaults to 0 on a new object, so a header whose code was never assigned
    ''' reads the same as one explicitly given code 0. Other links to transactions in this file
    ''' (Origen, Destino, Anterior, and the Ref fields in MovimientoBE) are also bare integers, not
    ''' object references.
    ''' </summary>
    Public Property Codigo_Transaccion() As Integer
        Get
            Return _Codigo_Transaccion
        End Get
        Set(value As Integer)
            _Codigo_Transaccion = value
        End Set
    End Property
    ''' <summary>
    ''' Each backing field sits just after its property, which VB allows. The property reads and
    ''' writes only this field, so renaming either one means editing the getter, the setter and the
    ''' declaration together.
    ''' </summary>
    Private _Codigo_Transaccion As Integer
    ''' <summary>
    ''' Kept as an unbounded String with no trimming or padding, so "01" and "1" are different
    ''' values here. It is Nothing until assigned.
    ''' </summary>
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(value As String)
            _Codigo_Documento = value
        End Set
    End Property
    Private _Codigo_Documento As String
    ''' <summary>
    ''' Being an Integer, any leading zeros are lost on the way in: a text value "0012" converted
    ''' for this property is stored and read back as 12. Any zero padding for display has to be
    ''' added by the caller.
    ''' </summary>
    Public Property Numero_Serie() As Integer
        Get
            Return _Numero_Serie
        End Get
        Set(value As Integer)
            _Numero_Serie = value
        End Set
    End Property
    Private _Numero_Serie As Integer
    ''' <summary>
    ''' Stored apart from Numero_Serie, and nothing here joins the two into one number. The Integer
    ''' range caps it at 2,147,483,647, and converting a larger value into it raises an
    ''' OverflowException in the calling code.
    ''' </summary>
    Public Property Numero_Documento() As Integer
        Get
            Return _Numero_Documento
        End Get
        Set(value As Integer)
            _Numero_Documento = value
        End Set
    End Property
    Private _Numero_Documento As Integer
    ''' <summary>
    ''' DateTime is a value type, so an unassigned date reads DateTime.MinValue, never Nothing. Code
    ''' that needs to know whether a date was set must compare against DateTime.MinValue. The setter
    ''' keeps the Kind and time of day exactly as given.
    ''' </summary>
    Public Property Fecha_Documento() As DateTime
        Get
            Return _Fecha_Documento
        End Get
        Set(value As DateTime)
            _Fecha_Documento = value
        End Set
    End Property
    Private _Fecha_Documento As DateTime
    ''' <summary>
    ''' Held separately from Tipo_Cambio and from the per-movement Codigo_Moneda in MovimientoBE,
    ''' and nothing checks that these agree with one another.
    ''' </summary>
    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(value As String)
            _Codigo_Moneda = value
        End Set
    End Property
    Private _Codigo_Moneda As String
    ''' <summary>
    ''' Tipo_Auxiliar is a String and Codigo_Auxiliar an Integer. They are stored as two unrelated
    ''' slots, so the class does not check that the pair matches anything.
    ''' </summary>
    Public Property Tipo_Auxiliar() As String
        Get
            Return _Tipo_Auxiliar
        End Get
        Set(value As String)
            _Tipo_Auxiliar = value
        End Set
    End Property
    Private _Tipo_Auxiliar As String
    Public Property Codigo_Auxiliar() As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(value As Integer)
            _Codigo_Auxiliar = value
        End Set
    End Property
    Private _Codigo_Auxiliar As Integer
    ''' <summary>
    ''' Stored independently of Anio_Contable and Mes_Contable. Assigning a date in month 3 leaves
    ''' Mes_Contable at 0 unless it is assigned too, so callers that rely on both must set both.
    ''' </summary>
    Public Property Fecha_Contable() As DateTime
        Get
            Return _Fecha_Contable
        End Get
        Set(value As DateTime)
            _Fecha_Contable = value
        End Set
    End Property
    Private _Fecha_Contable As DateTime
    ''' <summary>
    ''' Not derived from Dias_Vencimiento. Setting Dias_Vencimiento to 30 leaves this date
    ''' unchanged, still DateTime.MinValue if it was never assigned.
    ''' </summary>
    Public Property Fecha_Vencimiento() As DateTime
        Get
            Return _Fecha_Vencimiento
        End Get
        Set(value As DateTime)
            _Fecha_Vencimiento = value
        End Set
    End Property
    Private _Fecha_Vencimiento As DateTime
    Public Property Fecha_Entrega() As DateTime
        Get
            Return _Fecha_Entrega
        End Get
        Set(value As DateTime)
            _Fecha_Entrega = value
        End Set
    End Property
    Private _Fecha_Entrega As DateTime
    ''' <summary>
    ''' A String code with no link to the MovimientoBE.Codigo_Forma_PagoVenta values, so copying one
    ''' to the other is up to the caller.
    ''' </summary>
    Public Property Codigo_ForPag() As String
        Get
            Return _Codigo_ForPag
        End Get
        Set(value As String)
            _Codigo_ForPag = value
        End Set
    End Property
    Private _Codigo_ForPag As String
    Public Property Codigo_Vendedor() As Integer
        Get
            Return _Codigo_Vendedor
        End Get
        Set(value As Integer)
            _Codigo_Vendedor = value
        End Set
    End Property
    Private _Codigo_Vendedor As Integer
    ''' <summary>
    ''' Decimal keeps values exactly in base 10, and the setter does no rounding: 10.005 stays
    ''' 10.005. Any rounding to currency places has to happen before assignment.
    ''' </summary>
    Public Property Importe_SubTotal() As Decimal
        Get
            Return _Importe_SubTotal
        End Get
        Set(value As Decimal)
            _Importe_SubTotal = value
        End Set
    End Property
    Private _Importe_SubTotal As Decimal
    ''' <summary>
    ''' Importe_Descuento and Porc_Descuento are both stored, and neither is computed from the other
    ''' or from Importe_SubTotal.
    ''' </summary>
    Public Property Importe_Descuento() As Decimal
        Get
            Return _Importe_Descuento
        End Get
        Set(value As Decimal)
            _Importe_Descuento = value
        End Set
    End Property
    Private _Importe_Descuento As Decimal
    Public Property Importe_Retencion() As Decimal
        Get
            Return _Importe_Retencion
        End Get
        Set(value As Decimal)
            _Importe_Retencion = value
        End Set
    End Property
    Private _Importe_Retencion As Decimal
    ''' <summary>
    ''' The rate is stored without scaling, so both 18 and 0.18 are accepted unchanged. Code that
    ''' multiplies with it must agree on one convention. The DetalleBE rows keep their own
    ''' Porc_Impuesto, which is unaffected by this one.
    ''' </summary>
    Public Property Porc_Impuesto() As Decimal
        Get
            Return _Porc_Impuesto
        End Get
        Set(value As Decimal)
            _Porc_Impuesto = value
        End Set
    End Property
    Private _Porc_Impuesto As Decimal
    Public Property Importe_IGV() As Decimal
        Get
            Return _Importe_IGV
        End Get
        Set(value As Decimal)
            _Importe_IGV = value
        End Set
    End Property
    Private _Importe_IGV As Decimal
    Public Property Importe_Inafecto() As Decimal
        Get
            Return _Importe_Inafecto
        End Get
        Set(value As Decimal)
            _Importe_Inafecto = value
        End Set
    End Property
    Private _Importe_Inafecto As Decimal
    ''' <summary>
    ''' Not recomputed from the other amounts. With SubTotal 100, Descuento 10 and IGV 16.2, this
    ''' still reads whatever was last assigned, or 0 if it was never set.
    ''' </summary>
    Public Property Importe_Total() As Decimal
        Get
            Return _Importe_Total
        End Get
        Set(value As Decimal)
            _Importe_Total = value
        End Set
    End Property
    Private _Importe_Total As Decimal
    ''' <summary>
    ''' Unlike the other header amounts, this one is a String, so arithmetic needs a conversion such
    ''' as CDec or Decimal.Parse. Those conversions follow the current culture's decimal separator
    ''' and fail on Nothing or non-numeric text.
    ''' </summary>
    Public Property Importe_ACuenta() As String
        Get
            Return _Importe_ACuenta
        End Get
        Set(value As String)
            _Importe_ACuenta = value
        End Set
    End Property
    Private _Importe_ACuenta As String
    ''' <summary>
    ''' Because DateTime cannot be Nothing, a document that was never settled still carries
    ''' DateTime.MinValue here, not an empty value.
    ''' </summary>
    Public Property Fecha_Cancelacion() As DateTime
        Get
            Return _Fecha_Cancelacion
        End Get
        Set(value As DateTime)
            _Fecha_Cancelacion = value
        End Set
    End Property
    Private _Fecha_Cancelacion As DateTime
    ''' <summary>
    ''' Any text is accepted. DetalleBE and MovimientoBE each have their own Codigo_Estado, and
    ''' changing this one does not cascade to the rows.
    ''' </summary>
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(value As String)
            _Codigo_Estado = value
        End Set
    End Property
    Private _Codigo_Estado As String
    ''' <summary>
    ''' Defaults to 0. Decimal division by an unassigned rate therefore throws
    ''' DivideByZeroException, while multiplying by it silently gives 0.
    ''' </summary>
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(value As Decimal)
            _Tipo_Cambio = value
        End Set
    End Property
    Private _Tipo_Cambio As Decimal
    ''' <summary>
    ''' A free-text reference, held apart from the integer transaction links below. Nothing here
    ''' parses or checks one against the other.
    ''' </summary>
    Public Property Documento_Referencia() As String
        Get
            Return _Documento_Referencia
        End Get
        Set(value As String)
            _Documento_Referencia = value
        End Set
    End Property
    Private _Documento_Referencia As String
    ''' <summary>
    ''' An Integer defaulting to 0, so an unset order reads as 0.
    ''' </summary>
    Public Property Orden_Compra() As Integer
        Get
            Return _Orden_Compra
        End Get
        Set(value As Integer)
            _Orden_Compra = value
        End Set
    End Property
    Private _Orden_Compra As Integer
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(value As String)
            _Glosa = value
        End Set
    End Property
    Private _Glosa As String
    ''' <summary>
    ''' Nombre, Direccion and Direccion_Entrega are plain Strings with no length limit or trimming
    ''' here, so any limits come from wherever the values are stored.
    ''' </summary>
    Public Property Nombre() As String
        Get
            Return _Nombre
        End Get
        Set(value As String)
            _Nombre = value
        End Set
    End Property
    Private _Nombre As String
    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(value As String)
            _Direccion = value
        End Set
    End Property
    Private _Direccion As String
    Public Property Direccion_Entrega() As String
        Get
            Return _Direccion_Entrega
        End Get
        Set(value As String)
            _Direccion_Entrega = value
        End Set
    End Property
    Private _Direccion_Entrega As String
    ''' <summary>
    ''' Origen and Destino are two independent integers. Setting one does not set the other, and
    ''' neither points to an object.
    ''' </summary>
    Public Property Codigo_Transaccion_Origen() As Integer
        Get
            Return _Codigo_Transaccion_Origen
        End Get
        Set(value As Integer)
            _Codigo_Transaccion_Origen = value
        End Set
    End Property
    Private _Codigo_Transaccion_Origen As Integer
    Public Property Codigo_Transaccion_Destino() As Integer
        Get
            Return _Codigo_Transaccion_Destino
        End Get
        Set(value As Integer)
            _Codigo_Transaccion_Destino = value
        End Set
    End Property
    Private _Codigo_Transaccion_Destino As Integer
    ''' <summary>
    ''' Flags in this class are Strings, not Booleans, so any text is accepted. Under VB's default
    ''' Option Compare Binary, comparisons are case-sensitive, which means "s" and "S" differ.
    ''' MovimientoBE has its own Flag_Contabilizado, and it is not kept in step with this one.
    ''' </summary>
    Public Property Flag_Contabilizado() As String
        Get
            Return _Flag_Contabilizado
        End Get
        Set(value As String)
            _Flag_Contabilizado = value
        End Set
    End Property
    Private _Flag_Contabilizado As String
    ''' <summary>
    ''' The odd property name is used exactly as written. It is an Integer defaulting to 0.
    ''' </summary>
    Public Property Vaucher_Contable() As Integer
        Get
            Return _Vaucher_Contable
        End Get
        Set(value As Integer)
            _Vaucher_Contable = value
        End Set
    End Property
    Private _Vaucher_Contable As Integer
    ''' <summary>
    ''' None of the audit fields (Usuario/Maquina/Fecha for Creacion and Actualiza) is filled
    ''' automatically. Fecha_Creacion stays DateTime.MinValue unless a caller assigns a value such
    ''' as Now.
    ''' </summary>
    Public Property Usuario_Creacion() As String
        Get
            Return _Usuario_Creacion
        End Get
        Set(value As String)
            _Usuario_Creacion = value
        End Set
    End Property
    Private _Usuario_Creacion As String
    Public Property Maquina_Creacion() As String
        Get
            Return _Maquina_Creacion
        End Get
        Set(value As String)
            _Maquina_Creacion = value
        End Set
    End Property
    Private _Maquina_Creacion As String
    Public Property Fecha_Creacion() As DateTime
        Get
            Return _Fecha_Creacion
        End Get
        Set(value As DateTime)
            _Fecha_Creacion = value
        End Set
    End Property
    Private _Fecha_Creacion As DateTime
    Public Property Usuario_Actualiza() As String
        Get
            Return _Usuario_Actualiza
        End Get
        Set(value As String)
            _Usuario_Actualiza = value
        End Set
    End Property
    Private _Usuario_Actualiza As String
    Public Property Maquina_Actualiza() As String
        Get
            Return _Maquina_Actualiza
        End Get
        Set(value As String)
            _Maquina_Actualiza = value
        End Set
    End Property
    Private _Maquina_Actualiza As String
    Public Property Fecha_Actualiza() As DateTime
        Get
            Return _Fecha_Actualiza
        End Get
        Set(value As DateTime)
            _Fecha_Actualiza = value
        End Set
    End Property
    Private _Fecha_Actualiza As DateTime
    Public Property Codigo_Motivo() As String
        Get
            Return _Codigo_Motivo
        End Get
        Set(value As String)
            _Codigo_Motivo = value
        End Set
    End Property
    Private _Codigo_Motivo As String
    ''' <summary>
    ''' Also present as MovimientoBE.Codigo_Credito. The two are separate storage, so a change to
    ''' either one is not copied to the other.
    ''' </summary>
    Public Property Codigo_Credito() As Integer
        Get
            Return _Codigo_Credito
        End Get
        Set(value As Integer)
            _Codigo_Credito = value
        End Set
    End Property
    Private _Codigo_Credito As Integer
    Public Property Numero_Unico() As String
        Get
            Return _Numero_Unico
        End Get
        Set(value As String)
            _Numero_Unico = value
        End Set
    End Property
    Private _Numero_Unico As String
    ''' <summary>
    ''' Stored as given. It has no tie to Numero_Documento or to the DetalleBE.Secuencia values.
    ''' </summary>
    Public Property Secuencia_Documento() As Integer
        Get
            Return _Secuencia_Documento
        End Get
        Set(value As Integer)
            _Secuencia_Documento = value
        End Set
    End Property
    Private _Secuencia_Documento As Integer
    ''' <summary>
    ''' Codigo_Banco and Cuenta_Banco are Strings, so leading zeros survive, unlike the Integer
    ''' numbers above. MovimientoBE holds its own copies of both.
    ''' </summary>
    Public Property Codigo_Banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(value As String)
            _Codigo_Banco = value
        End Set
    End Property
    Private _Codigo_Banco As String
    Public Property Cuenta_Banco() As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(value As String)
            _Cuenta_Banco = value
        End Set
    End Property
    Private _Cuenta_Banco As String
    Public Property Codigo_Situacion() As String
        Get
            Return _Codigo_Situacion
        End Get
        Set(value As String)
            _Codigo_Situacion = value
        End Set
    End Property
    Private _Codigo_Situacion As String
    Public Property Flag_Generico() As String
        Get
            Return _Flag_Generico
        End Get
        Set(value As String)
            _Flag_Generico = value
        End Set
    End Property
    Private _Flag_Generico As String
    Public Property Codigo_Packing() As Integer
        Get
            Return _Codigo_Packing
        End Get
        Set(value As Integer)
            _Codigo_Packing = value
        End Set
    End Property
    Private _Codigo_Packing As Integer
    ''' <summary>
    ''' Telefono and Correo_Electronico are unvalidated Strings, so spaces, dashes or any other
    ''' characters are kept.
    ''' </summary>
    Public Property Telefono() As String
        Get
            Return _Telefono
        End Get
        Set(value As String)
            _Telefono = value
        End Set
    End Property
    Private _Telefono As String
    Public Property Correo_Electronico() As String
        Get
            Return _Correo_Electronico
        End Get
        Set(value As String)
            _Correo_Electronico = value
        End Set
    End Property
    Private _Correo_Electronico As String
    Public Property Flag_Descuento() As String
        Get
            Return _Flag_Descuento
        End Get
        Set(value As String)
            _Flag_Descuento = value
        End Set
    End Property
    Private _Flag_Descuento As String
    Public Property Flag_Precio_Imponible() As String
        Get
            Return _Flag_Precio_Imponible
        End Get
        Set(value As String)
            _Flag_Precio_Imponible = value
        End Set
    End Property
    Private _Flag_Precio_Imponible As String
    ''' <summary>
    ''' The reason codes differ in type: this one is an Integer, while Codigo_Motivo and
    ''' Codigo_Motivo_Anterior are Strings. Copying "05" from a String code into this property
    ''' yields 5.
    ''' </summary>
    Public Property Codigo_Motivo_Anulacion() As Integer
        Get
            Return _Codigo_Motivo_Anulacion
        End Get
        Set(value As Integer)
            _Codigo_Motivo_Anulacion = value
        End Set
    End Property
    Private _Codigo_Motivo_Anulacion As Integer
    ''' <summary>
    ''' Codigo_Lista and Codigo_Lista_Publico are independent integers, each 0 until assigned.
    ''' </summary>
    Public Property Codigo_Lista() As Integer
        Get
            Return _Codigo_Lista
        End Get
        Set(value As Integer)
            _Codigo_Lista = value
        End Set
    End Property
    Private _Codigo_Lista As Integer
    Public Property Flag_Precio_Editable() As String
        Get
            Return _Flag_Precio_Editable
        End Get
        Set(value As String)
            _Flag_Precio_Editable = value
        End Set
    End Property
    Private _Flag_Precio_Editable As String
    Public Property Flag_Descuento_Editable() As String
        Get
            Return _Flag_Descuento_Editable
        End Get
        Set(value As String)
            _Flag_Descuento_Editable = value
        End Set
    End Property
    Private _Flag_Descuento_Editable As String
    Public Property Codigo_Empaque() As Integer
        Get
            Return _Codigo_Empaque
        End Get
        Set(value As Integer)
            _Codigo_Empaque = value
        End Set
    End Property
    Private _Codigo_Empaque As Integer
    ''' <summary>
    ''' An Integer with no range check, so negative values are accepted as they are.
    ''' </summary>
    Public Property Tope_Empaque() As Integer
        Get
            Return _Tope_Empaque
        End Get
        Set(value As Integer)
            _Tope_Empaque = value
        End Set
    End Property
    Private _Tope_Empaque As Integer
    Public Property Codigo_Pedido() As Integer
        Get
            Return _Codigo_Pedido
        End Get
        Set(value As Integer)
            _Codigo_Pedido = value
        End Set
    End Property
    Private _Codigo_Pedido As Integer
    Public Property Codigo_Lista_Publico() As Integer
        Get
            Return _Codigo_Lista_Publico
        End Get
        Set(value As Integer)
            _Codigo_Lista_Publico = value
        End Set
    End Property
    Private _Codigo_Lista_Publico As Integer
    Public Property Porc_Descuento() As Decimal
        Get
            Return _Porc_Descuento
        End Get
        Set(value As Decimal)
            _Porc_Descuento = value
        End Set
    End Property
    Private _Porc_Descuento As Decimal
    Public Property Flag_Imprime_Detallado() As String
        Get
            Return _Flag_Imprime_Detallado
        End Get
        Set(value As String)
            _Flag_Imprime_Detallado = value
        End Set
    End Property
    Private _Flag_Imprime_Detallado As String
    ''' <summary>
    ''' Codigo_Transaccion_Anterior and Codigo_Odi_Anterior are independent integers. Nothing links
    ''' them to Codigo_Transaccion_Origen.
    ''' </summary>
    Public Property Codigo_Transaccion_Anterior() As Integer
        Get
            Return _Codigo_Transaccion_Anterior
        End Get
        Set(value As Integer)
            _Codigo_Transaccion_Anterior = value
        End Set
    End Property
    Private _Codigo_Transaccion_Anterior As Integer
    Public Property Codigo_Odi_Anterior() As Integer
        Get
            Return _Codigo_Odi_Anterior
        End Get
        Set(value As Integer)
            _Codigo_Odi_Anterior = value
        End Set
    End Property
    Private _Codigo_Odi_Anterior As Integer
    Public Property Codigo_Documento_Pos() As String
        Get
            Return _Codigo_Documento_Pos
        End Get
        Set(value As String)
            _Codigo_Documento_Pos = value
        End Set
    End Property
    Private _Codigo_Documento_Pos As String
    ''' <summary>
    ''' MovimientoBE carries its own Codigo_Movimiento_Caja and Codigo_Movimiento_Caja_Ref, and the
    ''' header value is not copied into the rows.
    ''' </summary>
    Public Property Codigo_Movimiento_Caja() As Integer
        Get
            Return _Codigo_Movimiento_Caja
        End Get
        Set(value As Integer)
            _Codigo_Movimiento_Caja = value
        End Set
    End Property
    Private _Codigo_Movimiento_Caja As Integer
    Public Property Codigo_Proceso() As Integer
        Get
            Return _Codigo_Proceso
        End Get
        Set(value As Integer)
            _Codigo_Proceso = value
        End Set
    End Property
    Private _Codigo_Proceso As Integer
    ''' <summary>
    ''' Flag_Pos and Flag_Pos_Manual are separate Strings. Setting one places no constraint on the
    ''' other, and MovimientoBE keeps its own Flag_Pos.
    ''' </summary>
    Public Property Flag_Pos() As String
        Get
            Return _Flag_Pos
        End Get
        Set(value As String)
            _Flag_Pos = value
        End Set
    End Property
    Private _Flag_Pos As String
    Public Property Flag_Pos_Manual() As String
        Get
            Return _Flag_Pos_Manual
        End Get
        Set(value As String)
            _Flag_Pos_Manual = value
        End Set
    End Property
    Private _Flag_Pos_Manual As String
    ''' <summary>
    ''' Repeated as MovimientoBE.Codigo_Punto_Emision, with separate storage and no synchronisation
    ''' between the two.
    ''' </summary>
    Public Property Codigo_Punto_Emision() As Integer
        Get
            Return _Codigo_Punto_Emision
        End Get
        Set(value As Integer)
            _Codigo_Punto_Emision = value
        End Set
    End Property
    Private _Codigo_Punto_Emision As Integer
    Public Property Flag_Enviado() As String
        Get
            Return _Flag_Enviado
        End Get
        Set(value As String)
            _Flag_Enviado = value
        End Set
    End Property
    Private _Flag_Enviado As String
    Public Property Comentario() As String
        Get
            Return _Comentario
        End Get
        Set(value As String)
            _Comentario = value
        End Set
    End Property
    Private _Comentario As String
    Public Property Codigo_Departamento_Venta() As Integer
        Get
            Return _Codigo_Departamento_Venta
        End Get
        Set(value As Integer)
            _Codigo_Departamento_Venta = value
        End Set
    End Property
    Private _Codigo_Departamento_Venta As Integer
    Public Property Flag_Entregado() As String
        Get
            Return _Flag_Entregado
        End Get
        Set(value As String)
            _Flag_Entregado = value
        End Set
    End Property
    Private _Flag_Entregado As String
    Public Property Identidad() As String
        Get
            Return _Identidad
        End Get
        Set(value As String)
            _Identidad = value
        End Set
    End Property
    Private _Identidad As String
    Public Property Obs_Reactiva() As String
        Get
            Return _Obs_Reactiva
        End Get
        Set(value As String)
            _Obs_Reactiva = value
        End Set
    End Property
    Private _Obs_Reactiva As String
    Public Property Codigo_Percepcion() As Integer
        Get
            Return _Codigo_Percepcion
        End Get
        Set(value As Integer)
            _Codigo_Percepcion = value
        End Set
    End Property
    Private _Codigo_Percepcion As Integer
    Public Property Flag_Impreso() As String
        Get
            Return _Flag_Impreso
        End Get
        Set(value As String)
            _Flag_Impreso = value
        End Set
    End Property
    Private _Flag_Impreso As String
    ''' <summary>
    ''' No range check applies, so 0 and negative day counts are accepted, and the value never
    ''' changes Fecha_Vencimiento.
    ''' </summary>
    Public Property Dias_Vencimiento() As Integer
        Get
            Return _Dias_Vencimiento
        End Get
        Set(value As Integer)
            _Dias_Vencimiento = value
        End Set
    End Property
    Private _Dias_Vencimiento As Integer
    ''' <summary>
    ''' Anio_Contable and Mes_Contable accept any Integer. A month of 13 or a year of 0 is stored
    ''' without complaint, so callers must validate them.
    ''' </summary>
    Public Property Anio_Contable() As Integer
        Get
            Return _Anio_Contable
        End Get
        Set(value As Integer)
            _Anio_Contable = value
        End Set
    End Property
    Private _Anio_Contable As Integer
    Public Property Mes_Contable() As Integer
        Get
            Return _Mes_Contable
        End Get
        Set(value As Integer)
            _Mes_Contable = value
        End Set
    End Property
    Private _Mes_Contable As Integer
    ''' <summary>
    ''' A free-form String held apart from the year and month fields.
    ''' </summary>
    Public Property Libro_Contable() As String
        Get
            Return _Libro_Contable
        End Get
        Set(value As String)
            _Libro_Contable = value
        End Set
    End Property
    Private _Libro_Contable As String
    Public Property Codigo_Cobranza_Garantia() As Integer
        Get
            Return _Codigo_Cobranza_Garantia
        End Get
        Set(value As Integer)
            _Codigo_Cobranza_Garantia = value
        End Set
    End Property
    Private _Codigo_Cobranza_Garantia As Integer
    Public Property Flag_Venta_Personal() As String
        Get
            Return _Flag_Venta_Personal
        End Get
        Set(value As String)
            _Flag_Venta_Personal = value
        End Set
    End Property
    Private _Flag_Venta_Personal As String
    Public Property Codigo_Almacen_Salida() As String
        Get
            Return _Codigo_Almacen_Salida
        End Get
        Set(value As String)
            _Codigo_Almacen_Salida = value
        End Set
    End Property
    Private _Codigo_Almacen_Salida As String
    ''' <summary>
    ''' The name is used as it stands. It is a String with no format enforced.
    ''' </summary>
    Public Property AlfaNumerico() As String
        Get
            Return _AlfaNumerico
        End Get
        Set(value As String)
            _AlfaNumerico = value
        End Set
    End Property
    Private _AlfaNumerico As String
    Public Property Codigo_Motivo_Anterior() As String
        Get
            Return _Codigo_Motivo_Anterior
        End Get
        Set(value As String)
            _Codigo_Motivo_Anterior = value
        End Set
    End Property
    Private _Codigo_Motivo_Anterior As String
    Public Property Flag_Migrado() As String
        Get
            Return _Flag_Migrado
        End Get
        Set(value As String)
            _Flag_Migrado = value
        End Set
    End Property
    Private _Flag_Migrado As String

    'Campos Adicionales
    Public Property Saldo() As Decimal
        Get
            Return _Saldo
        End Get
        Set(value As Decimal)
            _Saldo = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 and is not computed from Importe_Total or from the Movimientos rows. It holds
    ''' only what a caller last assigned.
    ''' </summary>
    Private _Saldo As Decimal


    ''' <summary>
    ''' Nothing until a list is assigned, so For Each or Add on a new header throws
    ''' NullReferenceException. The getter returns the same List instance, so adding to it changes
    ''' this object. Assigning one list to two headers makes both share the same rows.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property
    Private _Detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Behaves like Detalles: it starts as Nothing and is shared by reference. Nothing sums these
    ''' rows into Saldo or into any header amount.
    ''' </summary>
    Public Property Movimientos() As List(Of MovimientoBE)
        Get
            Return _Movimientos
        End Get
        Set(value As List(Of MovimientoBE))
            _Movimientos = value
        End Set
    End Property
    Private _Movimientos As List(Of MovimientoBE)

    ''' <summary>
    ''' Declared as a public nested class, so outside code refers to it as
    ''' Documento_Caja_Sede_Central_BE.DetalleBE. A row has no pointer to its header and can be
    ''' placed in any header's list.
    ''' </summary>
    Public Class DetalleBE
        ''' <summary>
        ''' Nothing enforces unique or ordered values. Two rows may both have Secuencia 1, and list
        ''' order follows insertion, not this number.
        ''' </summary>
        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(value As Integer)
                _Secuencia = value
            End Set
        End Property
        Private _Secuencia As Integer
        Public Property Codigo_Producto() As String
            Get
                Return _Codigo_Producto
            End Get
            Set(value As String)
                _Codigo_Producto = value
            End Set
        End Property
        Private _Codigo_Producto As String
        ''' <summary>
        ''' Decimal allows fractional quantities such as 2.5. Cantidad_Atendida, Cantidad_Regalo and
        ''' Cantidad_Reporte are separate, and nothing checks any of them against Cantidad.
        ''' </summary>
        Public Property Cantidad() As Decimal
            Get
                Return _Cantidad
            End Get
            Set(value As Decimal)
                _Cantidad = value
            End Set
        End Property
        Private _Cantidad As Decimal
        ''' <summary>
        ''' Precio_Unitario, Precio_Titulo, Precio_Publico and Precio_Bruto are four independent
        ''' Decimals, and none is derived from another.
        ''' </summary>
        Public Property Precio_Unitario() As Decimal
            Get
                Return _Precio_Unitario
            End Get
            Set(value As Decimal)
                _Precio_Unitario = value
            End Set
        End Property
        Private _Precio_Unitario As Decimal
        ''' <summary>
        ''' An amount held apart from Porc_Descuento. Setting a 10 percent rate leaves Descuento at
        ''' whatever was last assigned.
        ''' </summary>
        Public Property Descuento() As Decimal
            Get
                Return _Descuento
            End Get
            Set(value As Decimal)
                _Descuento = value
            End Set
        End Property
        Private _Descuento As Decimal
        Public Property Peso() As Decimal
            Get
                Return _Peso
            End Get
            Set(value As Decimal)
                _Peso = value
            End Set
        End Property
        Private _Peso As Decimal
        Public Property Cantidad_Atendida() As Decimal
            Get
                Return _Cantidad_Atendida
            End Get
            Set(value As Decimal)
                _Cantidad_Atendida = value
            End Set
        End Property
        Private _Cantidad_Atendida As Decimal
        Public Property Codigo_Alterno() As String
            Get
                Return _Codigo_Alterno
            End Get
            Set(value As String)
                _Codigo_Alterno = value
            End Set
        End Property
        Private _Codigo_Alterno As String
        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(value As String)
                _Codigo_Estado = value
            End Set
        End Property
        Private _Codigo_Estado As String
        Public Property Usuario_Creacion() As String
            Get
                Return _Usuario_Creacion
            End Get
            Set(value As String)
                _Usuario_Creacion = value
            End Set
        End Property
        Private _Usuario_Creacion As String
        Public Property Maquina_Creacion() As String
            Get
                Return _Maquina_Creacion
            End Get
            Set(value As String)
                _Maquina_Creacion = value
            End Set
        End Property
        Private _Maquina_Creacion As String
        Public Property Fecha_Creacion() As DateTime
            Get
                Return _Fecha_Creacion
            End Get
            Set(value As DateTime)
                _Fecha_Creacion = value
            End Set
        End Property
        Private _Fecha_Creacion As DateTime
        Public Property Usuario_Actualiza() As String
            Get
                Return _Usuario_Actualiza
            End Get
            Set(value As String)
                _Usuario_Actualiza = value
            End Set
        End Property
        Private _Usuario_Actualiza As String
        ''' <summary>
        ''' This property is backed by _Maquina_Actualiza. Code that binds by member name must use
        ''' Maquina_Actualizaq exactly as spelled.
        ''' </summary>
        Public Property Maquina_Actualizaq() As String
            Get
                Return _Maquina_Actualiza
            End Get
            Set(value As String)
                _Maquina_Actualiza = value
            End Set
        End Property
        Private _Maquina_Actualiza As String
        ''' <summary>
        ''' As with the property above, binding by name must use Fecha_Actauliza as written, since
        ''' the row has no member spelled Fecha_Actualiza.
        ''' </summary>
        Public Property Fecha_Actauliza() As DateTime
            Get
                Return _Fecha_Actauliza
            End Get
            Set(value As DateTime)
                _Fecha_Actauliza = value
            End Set
        End Property
        Private _Fecha_Actauliza As DateTime
        Public Property Codigo_UniMed() As String
            Get
                Return _Codigo_UniMed
            End Get
            Set(value As String)
                _Codigo_UniMed = value
            End Set
        End Property
        Private _Codigo_UniMed As String
        Public Property Codigo_Almacen() As String
            Get
                Return _Codigo_Almacen
            End Get
            Set(value As String)
                _Codigo_Almacen = value
            End Set
        End Property
        Private _Codigo_Almacen As String
        Public Property Codigo_Generico() As String
            Get
                Return _Codigo_Generico
            End Get
            Set(value As String)
                _Codigo_Generico = value
            End Set
        End Property
        Private _Codigo_Generico As String
        Public Property Porc_Descuento() As Decimal
            Get
                Return _Porc_Descuento
            End Get
            Set(value As Decimal)
                _Porc_Descuento = value
            End Set
        End Property
        Private _Porc_Descuento As Decimal
        Public Property Porc_Impuesto() As Decimal
            Get
                Return _Porc_Impuesto
            End Get
            Set(value As Decimal)
                _Porc_Impuesto = value
            End Set
        End Property
        Private _Porc_Impuesto As Decimal
        ''' <summary>
        ''' Row amounts are not rolled up into the header. Two rows with Importe_SubTotal 50 and 30
        ''' leave the header's Importe_SubTotal unchanged.
        ''' </summary>
        Public Property Importe_SubTotal() As Decimal
            Get
                Return _Importe_SubTotal
            End Get
            Set(value As Decimal)
                _Importe_SubTotal = value
            End Set
        End Property
        Private _Importe_SubTotal As Decimal
        ''' <summary>
        ''' The row calls its tax amount Importe_Impuesto while the header uses Importe_IGV. Code
        ''' moving totals between them has to map the names itself.
        ''' </summary>
        Public Property Importe_Impuesto() As Decimal
            Get
                Return _Importe_Impuesto
            End Get
            Set(value As Decimal)
                _Importe_Impuesto = value
            End Set
        End Property
        Private _Importe_Impuesto As Decimal
        Public Property Importe_Total() As Decimal
            Get
                Return _Importe_Total
            End Get
            Set(value As Decimal)
                _Importe_Total = value
            End Set
        End Property
        Private _Importe_Total As Decimal
        Public Property Flag_Titulo() As String
            Get
                Return _Flag_Titulo
            End Get
            Set(value As String)
                _Flag_Titulo = value
            End Set
        End Property
        Private _Flag_Titulo As String
        Public Property Flag_Muestra() As String
            Get
                Return _Flag_Muestra
            End Get
            Set(value As String)
                _Flag_Muestra = value
            End Set
        End Property
        Private _Flag_Muestra As String
        Public Property Precio_Titulo() As Decimal
            Get
                Return _Precio_Titulo
            End Get
            Set(value As Decimal)
                _Precio_Titulo = value
            End Set
        End Property
        Private _Precio_Titulo As Decimal
        Public Property Precio_Publico() As Decimal
            Get
                Return _Precio_Publico
            End Get
            Set(value As Decimal)
                _Precio_Publico = value
            End Set
        End Property
        Private _Precio_Publico As Decimal
        Public Property Precio_Bruto() As Decimal
            Get
                Return _Precio_Bruto
            End Get
            Set(value As Decimal)
                _Precio_Bruto = value
            End Set
        End Property
        Private _Precio_Bruto As Decimal
        ''' <summary>
        ''' Precio_BackUp and Porc_Descuento_BackUp are plain slots. Nothing in this class copies
        ''' the current price or rate into them.
        ''' </summary>
        Public Property Precio_BackUp() As Decimal
            Get
                Return _Precio_BackUp
            End Get
            Set(value As Decimal)
                _Precio_BackUp = value
            End Set
        End Property
        Private _Precio_BackUp As Decimal
        Public Property Porc_Descuento_BackUp() As Decimal
            Get
                Return _Porc_Descuento_BackUp
            End Get
            Set(value As Decimal)
                _Porc_Descuento_BackUp = value
            End Set
        End Property
        Private _Porc_Descuento_BackUp As Decimal
        ''' <summary>
        ''' A row-level value stored independently of the header's Codigo_Vendedor.
        ''' </summary>
        Public Property Codigo_Vendedor() As Integer
            Get
                Return _Codigo_Vendedor
            End Get
            Set(value As Integer)
                _Codigo_Vendedor = value
            End Set
        End Property
        Private _Codigo_Vendedor As Integer
        Public Property Cantidad_Regalo() As Decimal
            Get
                Return _Cantidad_Regalo
            End Get
            Set(value As Decimal)
                _Cantidad_Regalo = value
            End Set
        End Property
        Private _Cantidad_Regalo As Decimal
        ''' <summary>
        ''' A single String, so several references have to be packed into it by the caller in
        ''' whatever format readers expect.
        ''' </summary>
        Public Property Documentos_Referenciales() As String
            Get
                Return _Documentos_Referenciales
            End Get
            Set(value As String)
                _Documentos_Referenciales = value
            End Set
        End Property
        Private _Documentos_Referenciales As String
        ''' <summary>
        ''' Another String flag, case-sensitive under default comparison, with no default other than
        ''' Nothing.
        ''' </summary>
        Public Property Flag_Inafecto() As String
            Get
                Return _Flag_Inafecto
            End Get
            Set(value As String)
                _Flag_Inafecto = value
            End Set
        End Property
        Private _Flag_Inafecto As String
        Public Property Serie_Equipo() As String
            Get
                Return _Serie_Equipo
            End Get
            Set(value As String)
                _Serie_Equipo = value
            End Set
        End Property
        Private _Serie_Equipo As String
        Public Property Folio_Producto() As String
            Get
                Return _Folio_Producto
            End Get
            Set(value As String)
                _Folio_Producto = value
            End Set
        End Property
        Private _Folio_Producto As String
        Public Property Abonado() As String
            Get
                Return _Abonado
            End Get
            Set(value As String)
                _Abonado = value
            End Set
        End Property
        Private _Abonado As String
        Public Property Color() As String
            Get
                Return _Color
            End Get
            Set(value As String)
                _Color = value
            End Set
        End Property
        Private _Color As String
        Public Property Talla() As String
            Get
                Return _Talla
            End Get
            Set(value As String)
                _Talla = value
            End Set
        End Property
        Private _Talla As String
        Public Property Importe_Documento() As Decimal
            Get
                Return _Importe_Documento
            End Get
            Set(value As Decimal)
                _Importe_Documento = value
            End Set
        End Property
        Private _Importe_Documento As Decimal
        ''' <summary>
        ''' Importe_Percepcion is not computed. With Importe_Documento 1000 and Porc_Percepcion 2,
        ''' it stays 0 unless a caller assigns it.
        ''' </summary>
        Public Property Codigo_Transaccion_Percepcion() As Integer
            Get
                Return _Codigo_Transaccion_Percepcion
            End Get
            Set(value As Integer)
                _Codigo_Transaccion_Percepcion = value
            End Set
        End Property
        Private _Codigo_Transaccion_Percepcion As Integer
        Public Property Porc_Percepcion() As Decimal
            Get
                Return _Porc_Percepcion
            End Get
            Set(value As Decimal)
                _Porc_Percepcion = value
            End Set
        End Property
        Private _Porc_Percepcion As Decimal
        Public Property Importe_Percepcion() As Decimal
            Get
                Return _Importe_Percepcion
            End Get
            Set(value As Decimal)
                _Importe_Percepcion = value
            End Set
        End Property
        Private _Importe_Percepcion As Decimal
        ''' <summary>
        ''' An Integer code paired with the String Codigo_Almacen_Guia below. The two are stored
        ''' separately and not checked against each other.
        ''' </summary>
        Public Property Codigo_Guia_Almacen_Guia() As Integer
            Get
                Return _Codigo_Guia_Almacen_Guia
            End Get
            Set(value As Integer)
                _Codigo_Guia_Almacen_Guia = value
            End Set
        End Property
        Private _Codigo_Guia_Almacen_Guia As Integer
        Public Property Codigo_Almacen_Guia() As String
            Get
                Return _Codigo_Almacen_Guia
            End Get
            Set(value As String)
                _Codigo_Almacen_Guia = value
            End Set
        End Property
        Private _Codigo_Almacen_Guia As String
        Public Property Cantidad_Reporte() As Decimal
            Get
                Return _Cantidad_Reporte
            End Get
            Set(value As Decimal)
                _Cantidad_Reporte = value
            End Set
        End Property
        Private _Cantidad_Reporte As Decimal
    End Class

    ''' <summary>
    ''' A public nested class with no link to the header or to DetalleBE. A header's Movimientos
    ''' list is the only place the shown code connects them.
    ''' </summary>
    Public Class MovimientoBE
        ''' <summary>
        ''' An Integer with no uniqueness rule, so two movements in one list may share a number.
        ''' </summary>
        Public Property Movimiento() As Integer
            Get
                Return _Movimiento
            End Get
            Set(value As Integer)
                _Movimiento = value
            End Set
        End Property
        Private _Movimiento As Integer
        Public Property Fecha() As DateTime
            Get
                Return _Fecha
            End Get
            Set(value As DateTime)
                _Fecha = value
            End Set
        End Property
        Private _Fecha As DateTime
        ''' <summary>
        ''' Importe, Importe_MN, Importe_ME and Tipo_Cambio are four independent slots. With Importe
        ''' 100 and Tipo_Cambio 3.5, Importe_MN still reads 0 unless assigned 350 explicitly.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Return _Importe
            End Get
            Set(value As Decimal)
                _Importe = value
            End Set
        End Property
        Private _Importe As Decimal
        Public Property Importe_MN() As Decimal
            Get
                Return _Importe_MN
            End Get
            Set(value As Decimal)
                _Importe_MN = value
            End Set
        End Property
        Private _Importe_MN As Decimal
        Public Property Importe_ME() As Decimal
            Get
                Return _Importe_ME
            End Get
            Set(value As Decimal)
                _Importe_ME = value
            End Set
        End Property
        Private _Importe_ME As Decimal
        Public Property Tipo_Cambio() As Decimal
            Get
                Return _Tipo_Cambio
            End Get
            Set(value As Decimal)
                _Tipo_Cambio = value
            End Set
        End Property
        Private _Tipo_Cambio As Decimal
        Public Property Tipo_Movimiento() As String
            Get
                Return _Tipo_Movimiento
            End Get
            Set(value As String)
                _Tipo_Movimiento = value
            End Set
        End Property
        Private _Tipo_Movimiento As String
        Public Property Tipo_Pago() As String
            Get
                Return _Tipo_Pago
            End Get
            Set(value As String)
                _Tipo_Pago = value
            End Set
        End Property
        Private _Tipo_Pago As String
        Public Property Codigo_Banco() As String
            Get
                Return _Codigo_Banco
            End Get
            Set(value As String)
                _Codigo_Banco = value
            End Set
        End Property
        Private _Codigo_Banco As String
        Public Property Cuenta_Banco() As String
            Get
                Return _Cuenta_Banco
            End Get
            Set(value As String)
                _Cuenta_Banco = value
            End Set
        End Property
        Private _Cuenta_Banco As String
        ''' <summary>
        ''' Stored as an Integer, so leading zeros are dropped and values above 2,147,483,647 do not
        ''' fit.
        ''' </summary>
        Public Property Cheque() As Integer
            Get
                Return _Cheque
            End Get
            Set(value As Integer)
                _Cheque = value
            End Set
        End Property
        Private _Cheque As Integer
        ''' <summary>
        ''' Not checked against the header's Secuencia_Documento.
        ''' </summary>
        Public Property Secuencia_Caja() As Integer
            Get
                Return _Secuencia_Caja
            End Get
            Set(value As Integer)
                _Secuencia_Caja = value
            End Set
        End Property
        Private _Secuencia_Caja As Integer
        ''' <summary>
        ''' Independent of the header's Importe_Retencion. Nothing totals the movements into it.
        ''' </summary>
        Public Property Importe_Retenido() As Decimal
            Get
                Return _Importe_Retenido
            End Get
            Set(value As Decimal)
                _Importe_Retenido = value
            End Set
        End Property
        Private _Importe_Retenido As Decimal
        Public Property Codigo_Transaccion_Ref() As Integer
            Get
                Return _Codigo_Transaccion_Ref
            End Get
            Set(value As Integer)
                _Codigo_Transaccion_Ref = value
            End Set
        End Property
        Private _Codigo_Transaccion_Ref As Integer
        ''' <summary>
        ''' No sign rule applies, so negative differences are stored as given.
        ''' </summary>
        Public Property Dif_TC() As Decimal
            Get
                Return _Dif_TC
            End Get
            Set(value As Decimal)
                _Dif_TC = value
            End Set
        End Property
        Private _Dif_TC As Decimal
        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(value As String)
                _Codigo_Estado = value
            End Set
        End Property
        Private _Codigo_Estado As String
        Public Property Usuario_Creacion() As String
            Get
                Return _Usuario_Creacion
            End Get
            Set(value As String)
                _Usuario_Creacion = value
            End Set
        End Property
        Private _Usuario_Creacion As String
        Public Property Maquina_Creacion() As String
            Get
                Return _Maquina_Creacion
            End Get
            Set(value As String)
                _Maquina_Creacion = value
            End Set
        End Property
        Private _Maquina_Creacion As String
        ''' <summary>
        ''' Unlike the DateTime audit dates on the header and rows, the movement dates are Strings.
        ''' Copying between them needs a conversion that depends on the text format and the current
        ''' culture.
        ''' </summary>
        Public Property Fecha_Creacion() As String
            Get
                Return _Fecha_Creacion
            End Get
            Set(value As String)
                _Fecha_Creacion = value
            End Set
        End Property
        Private _Fecha_Creacion As String
        Public Property Usuario_Actualiza() As String
            Get
                Return _Usuario_Actualiza
            End Get
            Set(value As String)
                _Usuario_Actualiza = value
            End Set
        End Property
        Private _Usuario_Actualiza As String
        Public Property Maquina_Actualiza() As String
            Get
                Return _Maquina_Actualiza
            End Get
            Set(value As String)
                _Maquina_Actualiza = value
            End Set
        End Property
        Private _Maquina_Actualiza As String
        ''' <summary>
        ''' Also a String, so it can hold text that is not a valid date.
        ''' </summary>
        Public Property Fecha_Actualiza() As String
            Get
                Return _Fecha_Actualiza
            End Get
            Set(value As String)
                _Fecha_Actualiza = value
            End Set
        End Property
        Private _Fecha_Actualiza As String
        Public Property Codigo_Moneda() As String
            Get
                Return _Codigo_Moneda
            End Get
            Set(value As String)
                _Codigo_Moneda = value
            End Set
        End Property
        Private _Codigo_Moneda As String
        Public Property Glosa() As String
            Get
                Return _Glosa
            End Get
            Set(value As String)
                _Glosa = value
            End Set
        End Property
        Private _Glosa As String
        Public Property Codigo_Credito() As Integer
            Get
                Return _Codigo_Credito
            End Get
            Set(value As Integer)
                _Codigo_Credito = value
            End Set
        End Property
        Private _Codigo_Credito As Integer
        Public Property Flag_Contabilizado() As String
            Get
                Return _Flag_Contabilizado
            End Get
            Set(value As String)
                _Flag_Contabilizado = value
            End Set
        End Property
        Private _Flag_Contabilizado As String
        ''' <summary>
        ''' Holds the payment code under a different name than the header's Codigo_ForPag, so
        ''' mapping code must pair them by hand.
        ''' </summary>
        Public Property Codigo_Forma_PagoVenta() As String
            Get
                Return _Codigo_Forma_PagoVenta
            End Get
            Set(value As String)
                _Codigo_Forma_PagoVenta = value
            End Set
        End Property
        Private _Codigo_Forma_PagoVenta As String
        ''' <summary>
        ''' An Integer defaulting to 0, with no link to any other field here.
        ''' </summary>
        Public Property Codigo_Cierre_Caja() As Integer
            Get
                Return _Codigo_Cierre_Caja
            End Get
            Set(value As Integer)
                _Codigo_Cierre_Caja = value
            End Set
        End Property
        Private _Codigo_Cierre_Caja As Integer
        Public Property Codigo_Liquidacion_LXP() As Integer
            Get
                Return _Codigo_Liquidacion_LXP
            End Get
            Set(value As Integer)
                _Codigo_Liquidacion_LXP = value
            End Set
        End Property
        Private _Codigo_Liquidacion_LXP As Integer
        ''' <summary>
        ''' A String flag like the rest, with any text accepted.
        ''' </summary>
        Public Property Flag_Cancelacion_Auto() As String
            Get
                Return _Flag_Cancelacion_Auto
            End Get
            Set(value As String)
                _Flag_Cancelacion_Auto = value
            End Set
        End Property
        Private _Flag_Cancelacion_Auto As String
        Public Property Flag_Pos() As String
            Get
                Return _Flag_Pos
            End Get
            Set(value As String)
                _Flag_Pos = value
            End Set
        End Property
        Private _Flag_Pos As String
        Public Property Codigo_Punto_Emision() As Integer
            Get
                Return _Codigo_Punto_Emision
            End Get
            Set(value As Integer)
                _Codigo_Punto_Emision = value
            End Set
        End Property
        Private _Codigo_Punto_Emision As Integer
        Public Property Codigo_Movimiento_Caja() As Integer
            Get
                Return _Codigo_Movimiento_Caja
            End Get
            Set(value As Integer)
                _Codigo_Movimiento_Caja = value
            End Set
        End Property
        Private _Codigo_Movimiento_Caja As Integer
        ''' <summary>
        ''' Named Documento_Pos here but Codigo_Documento_Pos on the header. The two values are not
        ''' kept in step.
        ''' </summary>
        Public Property Documento_Pos() As String
            Get
                Return _Documento_Pos
            End Get
            Set(value As String)
                _Documento_Pos = value
            End Set
        End Property
        Private _Documento_Pos As String
        Public Property Flag_Migrado() As String
            Get
                Return _Flag_Migrado
            End Get
            Set(value As String)
                _Flag_Migrado = value
            End Set
        End Property
        Private _Flag_Migrado As String
        ''' <summary>
        ''' Like Codigo_Transaccion_Ref, this is a bare integer reference, 0 when unassigned, with
        ''' no object link.
        ''' </summary>
        Public Property Codigo_Movimiento_Caja_Ref() As Integer
            Get
                Return _Codigo_Movimiento_Caja_Ref
            End Get
            Set(value As Integer)
                _Codigo_Movimiento_Caja_Ref = value
            End Set
        End Property
        Private _Codigo_Movimiento_Caja_Ref As Integer
    End Class
End Class
