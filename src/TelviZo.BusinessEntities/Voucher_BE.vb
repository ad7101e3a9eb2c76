''' <summary>
''' Holds an accounting voucher header, its status flags and link keys, and a list of DetalleBE
''' lines that carry per-line accounts, amounts and descriptive text. Every property, in the header
''' and in the nested type, is a plain get/set over its own private field, with no validation,
''' defaulting or derived value. Flags are stored as free strings, and link keys are Integers that
''' read 0 until assigned. Detalles is Nothing until a caller sets it, and lines reach the header
''' only through that list.
''' </summary>
Public Class Voucher_BE

#Region " Variables Privadas "

    ''' <summary>
    ''' _IdVoucher and _Voucher are two different Integer fields, and neither is filled from the
    ''' other.
    ''' </summary>
    Private _IdVoucher As Integer
    ''' <summary>
    ''' Asiento_Descuadrado is only stored, and the class never sums the detail lines to decide its
    ''' value.
    ''' </summary>
    Private _Asiento_Descuadrado As String
    ''' <summary>
    ''' _Anio and _Mes accept any Integer, and nothing checks them against Fecha.
    ''' </summary>
    Private _Anio As Integer
    Private _Mes As Integer
    ''' <summary>
    ''' _Codigo_Libro is text and is not checked against any list of books.
    ''' </summary>
    Private _Codigo_Libro As String
    Private _Fecha As DateTime
    Private _Glosa As String
    ''' <summary>
    ''' The header rate is separate from each line's own Tipo_Cambio, and changing one does not
    ''' update the other.
    ''' </summary>
    Private _Tipo_Cambio As Decimal
    ''' <summary>
    ''' Anulado and Flag_Automatico, like every String flag here, accept any text or Nothing.
    ''' </summary>
    Private _Anulado As String
    Private _Flag_Automatico As String

    ''' <summary>
    ''' Stored as text like the other flags, and no member of this class reads it to change
    ''' behaviour.
    ''' </summary>
    Private _Por_Moyorizar As String

    ''' <summary>
    ''' _Asiento_Automatico and _Flag_Automatico are separate fields, so the two can hold different
    ''' values.
    ''' </summary>
    Private _Asiento_Automatico As String

    ''' <summary>
    ''' _Moneda and the later _Codigo_Moneda are independent strings, and setting one leaves the
    ''' other as it was.
    ''' </summary>
    Private _Moneda As String

    ''' <summary>
    ''' _Eliminar is plain text, and setting it removes nothing by itself.
    ''' </summary>
    Private _Eliminar As String

    Private _Codigo_Estado As String

    ''' <summary>
    ''' Each of these asiento flags is its own field, and nothing keeps only one of them set at a
    ''' time.
    ''' </summary>
    Private _Flag_Asiento_Venta As String
    Private _Flag_Asiento_Cobranza As String
    Private _Flag_Asiento_LetraXCobrar As String
    ''' <summary>
    ''' _Comprobante_Externo is text and is not checked for format.
    ''' </summary>
    Private _Comprobante_Externo As String
    Private _Flag_Asiento_Cierre_Pos As String
    Private _Flag_Asiento_Adelanto As String

    ''' <summary>
    ''' _IdAuditoria defaults to 0 when not assigned.
    ''' </summary>
    Private _IdAuditoria As Integer

    Private _Codigo_Moneda As String

    Private _Voucher As Integer
    ''' <summary>
    ''' The link keys from _IdProvision to _Codigo_Transferencia, and _IdLiquidacion, all default to
    ''' 0, so this object alone cannot tell a 0 apart from an unset link.
    ''' </summary>
    Private _IdProvision As Integer
    Private _IdCompensacion As Integer
    ''' <summary>
    ''' _Codigo_Banco and _Cuenta_Banco are stored as separate strings, and nothing checks that they
    ''' form a matching pair.
    ''' </summary>
    Private _Codigo_Banco As String
    Private _Cuenta_Banco As String
    ''' <summary>
    ''' The header _Secuencia is separate from each DetalleBE.Secuencia.
    ''' </summary>
    Private _Secuencia As Integer
    ''' <summary>
    ''' _Cheque is a String here but an Integer in Detalle_Caja_Banco_BE. Moving a value between the
    ''' two needs a conversion, which fails on non-numeric text.
    ''' </summary>
    Private _Cheque As String
    Private _IdTransaccion As Integer
    ''' <summary>
    ''' _Movimiento is an Integer like Detalle_Caja_Banco_BE.Movimiento_Cuenta, but nothing in
    ''' either class connects the two.
    ''' </summary>
    Private _Movimiento As Integer
    Private _Codigo_Transferencia As Integer

    Private _IdLiquidacion As Integer

#End Region

#Region " Propiedades Públicas "

    Public Property IdVoucher() As Integer
        Get
            Return _IdVoucher
        End Get
        Set(ByVal Value As Integer)
            _IdVoucher = Value
        End Set
    End Property

    ''' <summary>
    ''' No getter in this class computes a value; this one returns whatever flag text was last set.
    ''' </summary>
    Public Property Asiento_Descuadrado() As String
        Get
            Return _Asiento_Descuadrado
        End Get
        Set(ByVal Value As String)
            _Asiento_Descuadrado = Value
        End Set
    End Property

    Public Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(ByVal Value As Integer)
            _Anio = Value
        End Set
    End Property

    Public Property Mes() As Integer
        Get
            Return _Mes
        End Get
        Set(ByVal Value As Integer)
            _Mes = Value
        End Set
    End Property

    Public Property Codigo_Libro() As String
        Get
            Return _Codigo_Libro
        End Get
        Set(ByVal Value As String)
            _Codigo_Libro = Value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the full DateTime, including the time of day.
    ''' </summary>
    Public Property Fecha() As DateTime
        Get
            Return _Fecha
        End Get
        Set(ByVal Value As DateTime)
            _Fecha = Value
        End Set
    End Property

    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
        End Set
    End Property

    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal Value As Decimal)
            _Tipo_Cambio = Value
        End Set
    End Property

    Public Property Anulado() As String
        Get
            Return _Anulado
        End Get
        Set(ByVal Value As String)
            _Anulado = Value
        End Set
    End Property

    Public Property Flag_Automatico() As String
        Get
            Return _Flag_Automatico
        End Get
        Set(ByVal Value As String)
            _Flag_Automatico = Value
        End Set
    End Property

    Public Property Por_Moyorizar() As String
        Get
            Return _Por_Moyorizar
        End Get
        Set(ByVal Value As String)
            _Por_Moyorizar = Value
        End Set
    End Property

    Public Property Asiento_Automatico() As String
        Get
            Return _Asiento_Automatico
        End Get
        Set(ByVal Value As String)
            _Asiento_Automatico = Value
        End Set
    End Property

    Public Property Moneda() As String
        Get
            Return _Moneda
        End Get
        Set(ByVal Value As String)
            _Moneda = Value
        End Set
    End Property

    Public Property Eliminar() As String
        Get
            Return _Eliminar
        End Get
        Set(ByVal Value As String)
            _Eliminar = Value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property

    Public Property Flag_Asiento_Venta() As String
        Get
            Return _Flag_Asiento_Venta
        End Get
        Set(ByVal Value As String)
            _Flag_Asiento_Venta = Value
        End Set
    End Property

    Public Property Flag_Asiento_Cobranza() As String
        Get
            Return _Flag_Asiento_Cobranza
        End Get
        Set(ByVal Value As String)
            _Flag_Asiento_Cobranza = Value
        End Set
    End Property

    Public Property Flag_Asiento_LetraXCobrar() As String
        Get
            Return _Flag_Asiento_LetraXCobrar
        End Get
        Set(ByVal Value As String)
            _Flag_Asiento_LetraXCobrar = Value
        End Set
    End Property

    Public Property Comprobante_Externo() As String
        Get
            Return _Comprobante_Externo
        End Get
        Set(ByVal Value As String)
            _Comprobante_Externo = Value
        End Set
    End Property

    Public Property Flag_Asiento_Cierre_Pos() As String
        Get
            Return _Flag_Asiento_Cierre_Pos
        End Get
        Set(ByVal Value As String)
            _Flag_Asiento_Cierre_Pos = Value
        End Set
    End Property

    Public Property Flag_Asiento_Adelanto() As String
        Get
            Return _Flag_Asiento_Adelanto
        End Get
        Set(ByVal Value As String)
            _Flag_Asiento_Adelanto = Value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Integer)
            _IdAuditoria = Value
        End Set
    End Property

    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal Value As String)
            _Codigo_Moneda = Value
        End Set
    End Property

    Public Property Voucher() As Integer
        Get
            Return _Voucher
        End Get
        Set(ByVal Value As Integer)
            _Voucher = Value
        End Set
    End Property

    Public Property IdProvision() As Integer
        Get
            Return _IdProvision
        End Get
        Set(ByVal Value As Integer)
            _IdProvision = Value
        End Set
    End Property


    Public Property IdCompensacion() As Integer
        Get
            Return _IdCompensacion
        End Get
        Set(ByVal Value As Integer)
            _IdCompensacion = Value
        End Set
    End Property

    Public Property Codigo_Banco() As String
        Get
            Return _Codigo_Banco
        End Get
        Set(ByVal Value As String)
            _Codigo_Banco = Value
        End Set
    End Property

    Public Property Cuenta_Banco() As String
        Get
            Return _Cuenta_Banco
        End Get
        Set(ByVal Value As String)
            _Cuenta_Banco = Value
        End Set
    End Property

    Public Property Secuencia() As Integer
        Get
            Return _Secuencia
        End Get
        Set(ByVal Value As Integer)
            _Secuencia = Value
        End Set
    End Property

    Public Property Cheque() As String
        Get
            Return _Cheque
        End Get
        Set(ByVal Value As String)
            _Cheque = Value
        End Set
    End Property

    Public Property IdTransaccion() As Integer
        Get
            Return _IdTransaccion
        End Get
        Set(ByVal Value As Integer)
            _IdTransaccion = Value
        End Set
    End Property

    Public Property Movimiento() As Integer
        Get
            Return _Movimiento
        End Get
        Set(ByVal Value As Integer)
            _Movimiento = Value
        End Set
    End Property

    ''' <summary>
    ''' Has the same Integer type as Transferencia_Banco_BE.Codigo_Transferencia, so the key copies
    ''' across without conversion.
    ''' </summary>
    Public Property Codigo_Transferencia() As Integer
        Get
            Return _Codigo_Transferencia
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Transferencia = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored key, which is 0 when it has never been set.
    ''' </summary>
    Public Property IdLiquidacion() As Integer
        Get
            Return _IdLiquidacion
        End Get
        Set(ByVal Value As Integer)
            _IdLiquidacion = Value
        End Set
    End Property


    ''' <summary>
    ''' Starts as Nothing, so callers must assign a list before adding lines. The object keeps
    ''' whatever list reference it is given, not a copy.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    ''' <summary>
    ''' Because the getter returns the held reference, adding, removing or reordering items in the
    ''' returned list changes this voucher's lines directly.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal Value As List(Of DetalleBE))
            _Detalles = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' This is a different type from Detalle_Caja_Banco_BE.DetalleBE despite the shared name. The
    ''' two share only some property names and cannot be used in place of each other.
    ''' </summary>
    Public Class DetalleBE

#Region " Variables Privadas "

        ''' <summary>
        ''' _Secuencia is only stored, and nothing assigns it or keeps it unique within Detalles.
        ''' </summary>
        Private _Secuencia As Integer
        ''' <summary>
        ''' _area_trabajo and _Area_Trabajo_Gasto_Aprobacion are separate Integers, and the _Nombre
        ''' text for the latter is not looked up from it.
        ''' </summary>
        Private _area_trabajo As Integer
        Private _Codigo_Usuario_Gasto_Aprobacion As String
        ''' <summary>
        ''' The field name differs from its property Codigo_producto in case and by the leading
        ''' underscore, so the two are distinct members even though Visual Basic ignores case.
        ''' </summary>
        Private _codigo_producto As String
        Private _Area_Trabajo_Gasto_Aprobacion As Integer
        Private _Area_Trabajo_Gasto_Aprobacion_Nombre As String
        Private _Cuenta As String
        Private _Glosa As String
        Private _Fecha As Date
        Private _Codigo_Documento As String
        Private _Documento As String
        Private _Centro_Costo As String
        ''' <summary>
        ''' _DH accepts any string, and nothing here restricts it.
        ''' </summary>
        Private _DH As String
        ''' <summary>
        ''' _Importe_Soles, _Importe_Dolares and _Tipo_Cambio are not derived from each other. With
        ''' Importe_Soles 350 and Tipo_Cambio 3.5, Importe_Dolares stays 0 unless a caller sets it
        ''' to 100.
        ''' </summary>
        Private _Importe_Soles As Decimal
        Private _Importe_Dolares As Decimal
        ''' <summary>
        ''' _Moneda and _Codigo_Moneda are independent, so either can be Nothing while the other is
        ''' set.
        ''' </summary>
        Private _Moneda As String
        Private _Revisado As String
        ''' <summary>
        ''' _Cantidad is Decimal, so fractional quantities are kept exactly, and any sign is
        ''' accepted.
        ''' </summary>
        Private _Cantidad As Decimal
        Private _Tipo_Cambio As Decimal
        ''' <summary>
        ''' The _Pago_Ret amounts are separate from the main amounts and are never computed from
        ''' them here.
        ''' </summary>
        Private _Importe_Soles_Pago_Ret As Decimal
        Private _Importe_Dolares_Pago_Ret As Decimal
        Private _Marca_Nuevo As String
        Private _Analitico As String
        ''' <summary>
        ''' _Fecha_Vencimiento defaults to Date.MinValue and is not checked against _Fecha.
        ''' </summary>
        Private _Fecha_Vencimiento As Date
        ''' <summary>
        ''' _Flag_Inafecto and _Flag_Afecto are two fields, so nothing prevents both from being set
        ''' at once.
        ''' </summary>
        Private _Flag_Inafecto As String
        Private _Flag_Afecto As String
        Private _Flag_Documento_Anulado As String
        Private _Codigo_Moneda As String
        ''' <summary>
        ''' _Codigo_Documento_Bak is a separate field, and changing Codigo_Documento does not copy
        ''' the old value into it.
        ''' </summary>
        Private _Codigo_Documento_Bak As String
        ''' <summary>
        ''' _Es_Detraccion is text, with no enforced set of values.
        ''' </summary>
        Private _Es_Detraccion As String
        ''' <summary>
        ''' The key fields from _IdPersona to _IdAnexo default to 0 when unset.
        ''' </summary>
        Private _IdPersona As Integer
        Private _Tipo_Persona As Integer
        Private _Codigo_Concepto As Integer
        Private _Partida As String
        Private _IdProyecto As Integer
        Private _IdAnexo As Integer
        'Texto para reportes
        Private _Persona As String
        ''' <summary>
        ''' _Proyecto is text next to the Integer _IdProyecto, and the two are not kept in step.
        ''' </summary>
        Private _Proyecto As String

        ''' <summary>
        ''' _Tipo_Doc and _Tipo_Per are strings, separate from the Integer Tipo_Persona and the
        ''' Codigo_Documento string.
        ''' </summary>
        Private _Tipo_Doc As String
        Private _Tipo_Per As String

        ''' <summary>
        ''' _Cuenta_Nombre is not looked up from _Cuenta, so each is set on its own.
        ''' </summary>
        Private _Cuenta_Nombre As String

        Private _Anexo As String

#End Region

#Region " Propiedades Publicas "

        ''' <summary>
        ''' Returns the field exactly as stored, which is Nothing until assigned.
        ''' </summary>
        Public Property Codigo_producto() As String
            Get
                Return _codigo_producto
            End Get
            Set(ByVal Value As String)
                _codigo_producto = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds the text as given, with no format check.
        ''' </summary>
        Public Property Codigo_Usuario_Gasto_Aprobacion() As String
            Get
                Return _Codigo_Usuario_Gasto_Aprobacion
            End Get
            Set(ByVal Value As String)
                _Codigo_Usuario_Gasto_Aprobacion = Value
            End Set
        End Property

        Public Property Area_Trabajo_Gasto_Aprobacion() As Integer
            Get
                Return _Area_Trabajo_Gasto_Aprobacion
            End Get
            Set(ByVal Value As Integer)
                _Area_Trabajo_Gasto_Aprobacion = Value
            End Set
        End Property

        Public Property Area_Trabajo_Gasto_Aprobacion_Nombre() As String
            Get
                Return _Area_Trabajo_Gasto_Aprobacion_Nombre
            End Get
            Set(ByVal Value As String)
                _Area_Trabajo_Gasto_Aprobacion_Nombre = Value
            End Set
        End Property

        ''' <summary>
        ''' The property is named Area_trabajo with a lowercase t. Because Visual Basic ignores
        ''' case, code that writes Area_Trabajo still binds to it.
        ''' </summary>
        Public Property Area_trabajo() As Integer
            Get
                Return _area_trabajo
            End Get
            Set(ByVal Value As Integer)
                _area_trabajo = Value
            End Set
        End Property

        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(ByVal Value As Integer)
                _Secuencia = Value
            End Set
        End Property

        Public Property Cuenta() As String
            Get
                Return _Cuenta
            End Get
            Set(ByVal Value As String)
                _Cuenta = Value
            End Set
        End Property

        Public Property Glosa() As String
            Get
                Return _Glosa
            End Get
            Set(ByVal Value As String)
                _Glosa = Value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return _Fecha
            End Get
            Set(ByVal Value As Date)
                _Fecha = Value
            End Set
        End Property

        Public Property Codigo_Documento() As String
            Get
                Return _Codigo_Documento
            End Get
            Set(ByVal Value As String)
                _Codigo_Documento = Value
            End Set
        End Property

        Public Property Documento() As String
            Get
                Return _Documento
            End Get
            Set(ByVal Value As String)
                _Documento = Value
            End Set
        End Property

        Public Property Centro_Costo() As String
            Get
                Return _Centro_Costo
            End Get
            Set(ByVal Value As String)
                _Centro_Costo = Value
            End Set
        End Property

        Public Property DH() As String
            Get
                Return _DH
            End Get
            Set(ByVal Value As String)
                _DH = Value
            End Set
        End Property

        Public Property Importe_Soles() As Decimal
            Get
                Return _Importe_Soles
            End Get
            Set(ByVal Value As Decimal)
                _Importe_Soles = Value
            End Set
        End Property

        Public Property Importe_Dolares() As Decimal
            Get
                Return _Importe_Dolares
            End Get
            Set(ByVal Value As Decimal)
                _Importe_Dolares = Value
            End Set
        End Property

        Public Property Moneda() As String
            Get
                Return _Moneda
            End Get
            Set(ByVal Value As String)
                _Moneda = Value
            End Set
        End Property

        ''' <summary>
        ''' Revisado is free text like the other flags.
        ''' </summary>
        Public Property Revisado() As String
            Get
                Return _Revisado
            End Get
            Set(ByVal Value As String)
                _Revisado = Value
            End Set
        End Property

        Public Property Cantidad() As Decimal
            Get
                Return _Cantidad
            End Get
            Set(ByVal Value As Decimal)
                _Cantidad = Value
            End Set
        End Property

        Public Property Tipo_Cambio() As Decimal
            Get
                Return _Tipo_Cambio
            End Get
            Set(ByVal Value As Decimal)
                _Tipo_Cambio = Value
            End Set
        End Property

        Public Property Importe_Soles_Pago_Ret() As Decimal
            Get
                Return _Importe_Soles_Pago_Ret
            End Get
            Set(ByVal Value As Decimal)
                _Importe_Soles_Pago_Ret = Value
            End Set
        End Property

        Public Property Importe_Dolares_Pago_Ret() As Decimal
            Get
                Return _Importe_Dolares_Pago_Ret
            End Get
            Set(ByVal Value As Decimal)
                _Importe_Dolares_Pago_Ret = Value
            End Set
        End Property

        ''' <summary>
        ''' Marca_Nuevo is only stored, and no member sets it when a line is created.
        ''' </summary>
        Public Property Marca_Nuevo() As String
            Get
                Return _Marca_Nuevo
            End Get
            Set(ByVal Value As String)
                _Marca_Nuevo = Value
            End Set
        End Property

        Public Property Analitico() As String
            Get
                Return _Analitico
            End Get
            Set(ByVal Value As String)
                _Analitico = Value
            End Set
        End Property

        Public Property Fecha_Vencimiento() As Date
            Get
                Return _Fecha_Vencimiento
            End Get
            Set(ByVal Value As Date)
                _Fecha_Vencimiento = Value
            End Set
        End Property

        Public Property Flag_Inafecto() As String
            Get
                Return _Flag_Inafecto
            End Get
            Set(ByVal Value As String)
                _Flag_Inafecto = Value
            End Set
        End Property

        Public Property Flag_Afecto() As String
            Get
                Return _Flag_Afecto
            End Get
            Set(ByVal Value As String)
                _Flag_Afecto = Value
            End Set
        End Property

        ''' <summary>
        ''' Flag_Documento_Anulado is separate from the header's Anulado, and neither updates the
        ''' other.
        ''' </summary>
        Public Property Flag_Documento_Anulado() As String
            Get
                Return _Flag_Documento_Anulado
            End Get
            Set(ByVal Value As String)
                _Flag_Documento_Anulado = Value
            End Set
        End Property

        Public Property Codigo_Moneda() As String
            Get
                Return _Codigo_Moneda
            End Get
            Set(ByVal Value As String)
                _Codigo_Moneda = Value
            End Set
        End Property

        Public Property Codigo_Documento_Bak() As String
            Get
                Return _Codigo_Documento_Bak
            End Get
            Set(ByVal Value As String)
                _Codigo_Documento_Bak = Value
            End Set
        End Property

        Public Property Es_Detraccion() As String
            Get
                Return _Es_Detraccion
            End Get
            Set(ByVal Value As String)
                _Es_Detraccion = Value
            End Set
        End Property

        Public Property IdPersona() As Integer
            Get
                Return _IdPersona
            End Get
            Set(ByVal Value As Integer)
                _IdPersona = Value
            End Set
        End Property

        Public Property Tipo_Persona() As Integer
            Get
                Return _Tipo_Persona
            End Get
            Set(ByVal Value As Integer)
                _Tipo_Persona = Value
            End Set
        End Property

        Public Property Codigo_Concepto() As Integer
            Get
                Return _Codigo_Concepto
            End Get
            Set(ByVal Value As Integer)
                _Codigo_Concepto = Value
            End Set
        End Property

        Public Property Partida() As String
            Get
                Return _Partida
            End Get
            Set(ByVal Value As String)
                _Partida = Value
            End Set
        End Property

        ''' <summary>
        ''' A line's IdProyecto stands alone, because Voucher_BE itself has no IdProyecto field to
        ''' inherit from.
        ''' </summary>
        Public Property IdProyecto() As Integer
            Get
                Return _IdProyecto
            End Get
            Set(ByVal Value As Integer)
                _IdProyecto = Value
            End Set
        End Property

        Public Property IdAnexo() As Integer
            Get
                Return _IdAnexo
            End Get
            Set(ByVal Value As Integer)
                _IdAnexo = Value
            End Set
        End Property

        ''' <summary>
        ''' The Persona text is not derived from IdPersona or Tipo_Persona.
        ''' </summary>
        Public Property Persona() As String
            Get
                Return _Persona
            End Get
            Set(ByVal Value As String)
                _Persona = Value
            End Set
        End Property

        Public Property Proyecto() As String
            Get
                Return _Proyecto
            End Get
            Set(ByVal Value As String)
                _Proyecto = Value
            End Set
        End Property

        Public Property Tipo_Doc() As String
            Get
                Return _Tipo_Doc
            End Get
            Set(ByVal Value As String)
                _Tipo_Doc = Value
            End Set
        End Property

        Public Property Tipo_Per() As String
            Get
                Return _Tipo_Per
            End Get
            Set(ByVal Value As String)
                _Tipo_Per = Value
            End Set
        End Property

        Public Property Cuenta_Nombre() As String
            Get
                Return _Cuenta_Nombre
            End Get
            Set(ByVal Value As String)
                _Cuenta_Nombre = Value
            End Set
        End Property

        ''' <summary>
        ''' The last property of the nested type; like the rest, it does a direct read and write of
        ''' its field.
        ''' </summary>
        Public Property Anexo() As String
            Get
                Return _Anexo
            End Get
            Set(ByVal Value As String)
                _Anexo = Value
            End Set
        End Property

#End Region

    End Class

End Class
