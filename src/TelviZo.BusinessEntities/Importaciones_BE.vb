''' <summary>
''' Import file with three child lists. Outside this class the nested types are named
''' Importaciones_BE.AsignacionGastosBE, Importaciones_BE.DetalleBE and Importaciones_BE.ComprasBE.
''' </summary>
Public Class Importaciones_BE
    ''' <summary>
    ''' Internal key of the import, kept apart from the number and year below, and 0 until a caller
    ''' sets it.
    ''' </summary>
    Private _idimportacion As Integer
    ''' <summary>
    ''' Import number and year are stored as two separate integers; nothing here combines them or
    ''' checks that a number is unique within its year.
    ''' </summary>
    Private _numero_importacion As Integer
    Private _anio As Integer
    ''' <summary>
    ''' Unset Date fields hold Date.MinValue rather than Nothing, so an absent date must be checked
    ''' against that value.
    ''' </summary>
    Private _fecha_embarque As Date
    Private _glosa As String
    ''' <summary>
    ''' Stored as text, so any leading zeros or separators in the DUA number stay exactly as given.
    ''' </summary>
    Private _numero_dua As String
    ''' <summary>
    ''' Like fecha_embarque, these dates are independent: nothing here checks that numbering comes
    ''' before cancellation or after shipment.
    ''' </summary>
    Private _fecha_numeracion As Date
    Private _fecha_cancelacion As Date
    ''' <summary>
    ''' The customs agent is referenced by an integer id, and an unset agent reads as 0.
    ''' </summary>
    Private _agente_aduana As Integer
    ''' <summary>
    ''' Currency of the import header; each AsignacionGastosBE carries its own Codigo_moneda, and
    ''' the two are never compared or copied here.
    ''' </summary>
    Private _codigo_moneda As String
    Private _codigo_estado As String
    ''' <summary>
    ''' Held as an Integer, although the idauditoria property further down exposes it as String.
    ''' </summary>
    Private _idauditoria As Integer

    ''' <summary>
    ''' These lists start as Nothing. Callers must assign a list before adding items, or Add throws
    ''' NullReferenceException.
    ''' </summary>
    Private _Gastos As List(Of AsignacionGastosBE)
    Private _Detalles As List(Of DetalleBE)
    ''' <summary>
    ''' Compras and Detalles each carry an Idorden, but with different types: ComprasBE stores an
    ''' Integer behind a String property and DetalleBE stores a Decimal.
    ''' </summary>
    Private _Compras As List(Of ComprasBE)

    ''' <summary>
    ''' Auto-properties beside the explicit ones. Their unset dates also read as Date.MinValue and
    ''' their unset strings as Nothing.
    ''' </summary>
    Public Property fecha_puerto As Date
    ''' <summary>
    ''' The storage deadline is independent of fecha_puerto; nothing here derives one from the
    ''' other.
    ''' </summary>
    Public Property fecha_vencimiento_almacenaje As Date
    Public Property numero_hbl As String
    Public Property numero_contenedor As String
    ''' <summary>
    ''' Kept as text. Nothing in this class parses or validates it as a number.
    ''' </summary>
    Public Property importe_fob_dua As String
    ''' <summary>
    ''' Exchange rate from the DUA, held as text like importe_fob_dua, while the rates on
    ''' AsignacionGastosBE, DetalleBE and ComprasBE are Decimal.
    ''' </summary>
    Public Property tc_dua As String

    ''' <summary>
    ''' Plain pass-through; setting the number does not touch Idimportacion or anio.
    ''' </summary>
    Public Property Numero_importacion() As Integer
        Get
            Return _numero_importacion
        End Get
        Set(ByVal Value As Integer)
            _numero_importacion = Value
        End Set
    End Property

    Public Property Idimportacion() As Integer
        Get
            Return _idimportacion
        End Get
        Set(ByVal Value As Integer)
            _idimportacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Getter and setter pass the list reference itself. Items added through the returned list show
    ''' up in this object.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property

    ''' <summary>
    ''' Same reference handling as Detalles: assigning Nothing empties the slot, and a list shared
    ''' between two imports is changed through both.
    ''' </summary>
    Public Property Compras() As List(Of ComprasBE)
        Get
            Return _Compras
        End Get
        Set(ByVal value As List(Of ComprasBE))
            _Compras = value
        End Set
    End Property

    ''' <summary>
    ''' Gastos starts as Nothing like the other lists, so a caller that reads it before assigning
    ''' gets Nothing back, not an empty list.
    ''' </summary>
    Public Property Gastos() As List(Of AsignacionGastosBE)
        Get
            Return _Gastos
        End Get
        Set(ByVal value As List(Of AsignacionGastosBE))
            _Gastos = value
        End Set
    End Property

    ''' <summary>
    ''' Any integer is accepted with no range check, and an unset year reads as 0.
    ''' </summary>
    Public Property anio() As Integer
        Get
            Return _anio
        End Get
        Set(ByVal Value As Integer)
            _anio = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the Date by value, so changing the returned Date does not alter the import; assign
    ''' the property again to change it.
    ''' </summary>
    Public Property fecha_Embarque() As Date
        Get
            Return _fecha_embarque
        End Get
        Set(ByVal Value As Date)
            _fecha_embarque = Value
        End Set
    End Property

    ''' <summary>
    ''' The status code is free text, and no list of allowed codes is enforced here.
    ''' </summary>
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal Value As String)
            _codigo_estado = Value
        End Set
    End Property

    Public Property glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal Value As String)
            _glosa = Value
        End Set
    End Property

    Public Property numero_dua() As String
        Get
            Return _numero_dua
        End Get
        Set(ByVal Value As String)
            _numero_dua = Value
        End Set
    End Property

    Public Property fecha_numeracion() As Date
        Get
            Return _fecha_numeracion
        End Get
        Set(ByVal Value As Date)
            _fecha_numeracion = Value
        End Set
    End Property

    Public Property fecha_cancelacion() As Date
        Get
            Return _fecha_cancelacion
        End Get
        Set(ByVal Value As Date)
            _fecha_cancelacion = Value
        End Set
    End Property

    Public Property agente_aduana() As Integer
        Get
            Return _agente_aduana
        End Get
        Set(ByVal Value As Integer)
            _agente_aduana = Value
        End Set
    End Property

    Public Property codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal Value As String)
            _codigo_moneda = Value
        End Set
    End Property

    ''' <summary>
    ''' The String property wraps the Integer field, which VB allows only with Option Strict Off:
    ''' reading 15 returns "15", setting "15" stores 15, setting Nothing stores 0, and any
    ''' non-numeric text throws InvalidCastException.
    ''' </summary>
    Public Property idauditoria() As String
        Get
            Return _idauditoria
        End Get
        Set(ByVal Value As String)
            _idauditoria = Value
        End Set
    End Property

#Region "GASTOS"
    ''' <summary>
    ''' One cost line assigned to the import. It stores a total, separate MN and ME totals and the
    ''' rate TC. None of these is derived from another here, so callers keep them consistent.
    ''' </summary>
    Public Class AsignacionGastosBE
        ''' <summary>
        ''' Date of the cost entry; it is Date.MinValue when unset and independent of the header
        ''' dates.
        ''' </summary>
        Private _fecha As Date
        ''' <summary>
        ''' Concept and person are integer ids that read as 0 until set.
        ''' </summary>
        Private _idimportacion_concepto As Integer
        Private _idpersona As Integer
        ''' <summary>
        ''' Currency of this cost line, separate from the import's codigo_moneda.
        ''' </summary>
        Private _codigo_moneda As String
        ''' <summary>
        ''' Defaults to 0 until set.
        ''' </summary>
        Private _TC As Decimal
        ''' <summary>
        ''' All three totals default to 0 and accept negative values, since the setters only assign.
        ''' </summary>
        Private _importe_total As Decimal
        Private _importe_total_mn As Decimal
        Private _importe_total_me As Decimal
        ''' <summary>
        ''' Kept as String, though the Flag_automatico property below reads and writes Integer.
        ''' </summary>
        Private _flag_automatico As String

        ''' <summary>
        ''' Setting 1 stores "1" through implicit conversion, and reading converts back, so an unset
        ''' flag, still Nothing in the field, reads as 0. Only this setter writes the field, so
        ''' reading never meets non-numeric text.
        ''' </summary>
        Public Property Flag_automatico() As Integer
            Get
                Return _flag_automatico
            End Get
            Set(ByVal Value As Integer)
                _flag_automatico = Value
            End Set
        End Property

        Public Property Importe_total_me() As Decimal
            Get
                Return _importe_total_me
            End Get
            Set(ByVal Value As Decimal)
                _importe_total_me = Value
            End Set
        End Property

        Public Property Importe_total_mn() As Decimal
            Get
                Return _importe_total_mn
            End Get
            Set(ByVal Value As Decimal)
                _importe_total_mn = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the rate exact to its stored digits; an unset TC reads as 0, so dividing
        ''' by it throws DivideByZeroException.
        ''' </summary>
        Public Property TC() As Decimal
            Get
                Return _TC
            End Get
            Set(ByVal Value As Decimal)
                _TC = Value
            End Set
        End Property

        Public Property Importe_total() As Decimal
            Get
                Return _importe_total
            End Get
            Set(ByVal Value As Decimal)
                _importe_total = Value
            End Set
        End Property

        Public Property Codigo_moneda() As String
            Get
                Return _codigo_moneda
            End Get
            Set(ByVal Value As String)
                _codigo_moneda = Value
            End Set
        End Property

        Public Property Idpersona() As Integer
            Get
                Return _idpersona
            End Get
            Set(ByVal Value As Integer)
                _idpersona = Value
            End Set
        End Property

        Public Property Idimportacion_concepto() As Integer
            Get
                Return _idimportacion_concepto
            End Get
            Set(ByVal Value As Integer)
                _idimportacion_concepto = Value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return _fecha
            End Get
            Set(ByVal Value As Date)
                _fecha = Value
            End Set
        End Property

    End Class

#End Region
#Region "DETALLE"
    ''' <summary>
    ''' One imported line. Quantity, FOB values, exchange rates, factors and the resulting unit cost
    ''' are stored as given. Nothing here computes one from another.
    ''' </summary>
    Public Class DetalleBE
        Private _idimportacion_detalle As Integer
        ''' <summary>
        ''' Quantity is Decimal, so fractional amounts such as 2.5 are kept as given; nothing here
        ''' rejects zero or negative values.
        ''' </summary>
        Private _cantidad As Decimal
        Private _tipo_cambio As Decimal
        Private _valor_fob As Decimal
        Private _valor_fob_unitario As Decimal
        Private _valor_fob_total_mn As Decimal
        Private _valor_fob_total_me As Decimal
        Private _costo_unitario_resultado As Decimal
        ''' <summary>
        ''' Order reference held as Decimal, unlike ComprasBE, whose Idorden property is String over
        ''' an Integer field.
        ''' </summary>
        Private _idorden As Decimal
        ''' <summary>
        ''' Three factors, for quantity, FOB MN value and FOB unit value, sit apart, and each reads
        ''' 0 until set.
        ''' </summary>
        Private _factor_cantidad As Decimal
        Private _factor_varlor_fob_mn As Decimal
        ''' <summary>
        ''' Three separate exchange-rate fields plus Tipo_cambio above. Each defaults to 0
        ''' independently, and setting one does not update the others.
        ''' </summary>
        Private _tipo_cambio_dolares As Decimal
        ''' <summary>
        ''' The system rate and Tipo_cambio_dolares mirror the two same-named rates on ComprasBE;
        ''' values are not copied between the classes here.
        ''' </summary>
        Private _tipo_cambio_sistema As Decimal
        Private _factor_fob_unitario As Decimal

        Public Property Factor_fob_unitario() As Decimal
            Get
                Return _factor_fob_unitario
            End Get
            Set(ByVal Value As Decimal)
                _factor_fob_unitario = Value
            End Set
        End Property

        Public Property Tipo_cambio_sistema() As Decimal
            Get
                Return _tipo_cambio_sistema
            End Get
            Set(ByVal Value As Decimal)
                _tipo_cambio_sistema = Value
            End Set
        End Property

        Public Property Tipo_cambio_dolares() As Decimal
            Get
                Return _tipo_cambio_dolares
            End Get
            Set(ByVal Value As Decimal)
                _tipo_cambio_dolares = Value
            End Set
        End Property

        ''' <summary>
        ''' The property name keeps the field's spelling, so code reading this factor must use
        ''' Factor_varlor_fob_mn exactly.
        ''' </summary>
        Public Property Factor_varlor_fob_mn() As Decimal
            Get
                Return _factor_varlor_fob_mn
            End Get
            Set(ByVal Value As Decimal)
                _factor_varlor_fob_mn = Value
            End Set
        End Property

        Public Property Factor_cantidad() As Decimal
            Get
                Return _factor_cantidad
            End Get
            Set(ByVal Value As Decimal)
                _factor_cantidad = Value
            End Set
        End Property

        ''' <summary>
        ''' Idorden accepts fractional values like 3.5 because it is Decimal; nothing here restricts
        ''' it to whole numbers.
        ''' </summary>
        Public Property Idorden() As Decimal
            Get
                Return _idorden
            End Get
            Set(ByVal Value As Decimal)
                _idorden = Value
            End Set
        End Property

        Public Property Costo_unitario_resultado() As Decimal
            Get
                Return _costo_unitario_resultado
            End Get
            Set(ByVal Value As Decimal)
                _costo_unitario_resultado = Value
            End Set
        End Property

        Public Property Valor_fob_total_me() As Decimal
            Get
                Return _valor_fob_total_me
            End Get
            Set(ByVal Value As Decimal)
                _valor_fob_total_me = Value
            End Set
        End Property

        Public Property Valor_fob_total_mn() As Decimal
            Get
                Return _valor_fob_total_mn
            End Get
            Set(ByVal Value As Decimal)
                _valor_fob_total_mn = Value
            End Set
        End Property

        Public Property Valor_fob_unitario() As Decimal
            Get
                Return _valor_fob_unitario
            End Get
            Set(ByVal Value As Decimal)
                _valor_fob_unitario = Value
            End Set
        End Property

        Public Property Valor_fob() As Decimal
            Get
                Return _valor_fob
            End Get
            Set(ByVal Value As Decimal)
                _valor_fob = Value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_cambio is one of four independent rates on this class; reading it does not fall
        ''' back to Tipo_cambio_sistema or Tipo_cambio_dolares when it is 0.
        ''' </summary>
        Public Property Tipo_cambio() As Decimal
            Get
                Return _tipo_cambio
            End Get
            Set(ByVal Value As Decimal)
                _tipo_cambio = Value
            End Set
        End Property

        Public Property Cantidad() As Decimal
            Get
                Return _cantidad
            End Get
            Set(ByVal Value As Decimal)
                _cantidad = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer key for the detail line, unlike the Decimal Idorden above.
        ''' </summary>
        Public Property Idimportacion_detalle() As Integer
            Get
                Return _idimportacion_detalle
            End Get
            Set(ByVal Value As Integer)
                _idimportacion_detalle = Value
            End Set
        End Property


    End Class
#End Region
#Region "COMPRAS"
    ''' <summary>
    ''' Commercial invoice linked to the import. Its three exchange rates are stored independently
    ''' and default to 0.
    ''' </summary>
    Public Class ComprasBE
        ''' <summary>
        ''' Order id held as Integer; the String Idorden property converts on every read and write.
        ''' </summary>
        Private _idorden As Integer
        ''' <summary>
        ''' The invoice number is free text, so formats and leading zeros are kept as given.
        ''' </summary>
        Private _factura_comercial As String
        ''' <summary>
        ''' The invoice date reads as Date.MinValue until set.
        ''' </summary>
        Private _fecha_factura_comercial As Date
        Private _tipo_cambio As Decimal
        Private _tipo_cambio_dolares As Decimal
        Private _tipo_cambio_sistema As Decimal

        ''' <summary>
        ''' Reading 15 returns "15"; setting "15" stores 15, setting Nothing stores 0, and text that
        ''' is not a number, such as "OC-15", throws InvalidCastException. This relies on Option
        ''' Strict Off.
        ''' </summary>
        Public Property Idorden() As String
            Get
                Return _idorden
            End Get
            Set(ByVal Value As String)
                _idorden = Value
            End Set
        End Property

        Public Property Factura_comercial() As String
            Get
                Return _factura_comercial
            End Get
            Set(ByVal Value As String)
                _factura_comercial = Value
            End Set
        End Property

        Public Property Fecha_factura_comercial() As Date
            Get
                Return _fecha_factura_comercial
            End Get
            Set(ByVal Value As Date)
                _fecha_factura_comercial = Value
            End Set
        End Property

        ''' <summary>
        ''' Commercial invoice rate; a value of 0 may mean it was never set or was set to 0, since
        ''' both look alike.
        ''' </summary>
        Public Property Tipo_cambio() As Decimal
            Get
                Return _tipo_cambio
            End Get
            Set(ByVal Value As Decimal)
                _tipo_cambio = Value
            End Set
        End Property

        Public Property Tipo_cambio_dolares() As Decimal
            Get
                Return _tipo_cambio_dolares
            End Get
            Set(ByVal Value As Decimal)
                _tipo_cambio_dolares = Value
            End Set
        End Property

        ''' <summary>
        ''' System rate for the invoice, kept apart from Tipo_cambio and Tipo_cambio_dolares.
        ''' </summary>
        Public Property Tipo_cambio_sistema() As Decimal
            Get
                Return _tipo_cambio_sistema
            End Get
            Set(ByVal Value As Decimal)
                _tipo_cambio_sistema = Value
            End Set
        End Property

    End Class
#End Region

End Class
