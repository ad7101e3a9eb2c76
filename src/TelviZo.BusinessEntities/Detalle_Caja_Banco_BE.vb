''' <summary>
''' Holds one bank or cash movement header and its list of detail lines as plain mutable properties,
''' with no validation or computation. Each public property reads and writes its own private field,
''' so a value set by a caller comes back unchanged and no property affects another. Numeric fields
''' start at 0, strings at Nothing, Fecha at DateTime.MinValue, and Detalles at Nothing until a
''' caller assigns them. The nested DetalleBE type carries the per-line data and is reached only
''' through the Detalles list.
''' </summary>
Public Class Detalle_Caja_Banco_BE

    ''' <summary>
    ''' Auto-implemented, unlike the rest of the class, so it has no explicit backing field; like
    ''' the other numeric members it starts at 0.
    ''' </summary>
    Public Property idvendedor As Int32
    Private _Codigo_Banco As String
    Private _Cuenta_Banco As String
    ''' <summary>
    ''' _Cheque is an Integer here but a String in Voucher_BE, so copying a cheque between the two
    ''' types needs an explicit conversion.
    ''' </summary>
    Private _Cheque As Integer
    Private _Fecha As DateTime
    Private _Glosa As String
    ''' <summary>
    ''' Importe and Tipo_Cambio are Decimal, so assigned amounts keep their exact decimal digits,
    ''' and the class never multiplies one by the other.
    ''' </summary>
    Private _Importe As Decimal
    Private _Tipo_Cambio As Decimal
    ''' <summary>
    ''' Codigo_Estado and Codigo_Moneda are free text, and any string, empty string or Nothing is
    ''' accepted.
    ''' </summary>
    Private _Codigo_Estado As String
    Private _Codigo_Moneda As String
    ''' <summary>
    ''' IdVoucher, IdPersona, Tipo_Persona and IdAuditoria default to 0, so the object alone cannot
    ''' tell an unset key from one stored as 0.
    ''' </summary>
    Private _IdVoucher As Integer
    Private _IdPersona As Integer
    Private _Tipo_Persona As Integer
    Private _IdAuditoria As Integer

    Private _Movimiento_Cuenta As Integer
    Private _IdProyecto As Integer

    ''' <summary>
    ''' The three retention fields are independent. Setting Porc_Retencion to 10 with Importe 500
    ''' does not fill Importe_Retencion with 50, and Importe_Retencion is held as a String rather
    ''' than a Decimal.
    ''' </summary>
    Private _Porc_Retencion As Decimal
    Private _Flag_Retencion As String
    Private _Importe_Retencion As String

    ''' <summary>
    ''' Like every property below, this is a plain get/set pair over its field, with no check and no
    ''' side effect.
    ''' </summary>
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

    ''' <summary>
    ''' Any Integer is stored, including 0 and negative values, and nothing here enforces a range
    ''' for the cheque number.
    ''' </summary>
    Public Property Cheque() As Integer
        Get
            Return _Cheque
        End Get
        Set(ByVal Value As Integer)
            _Cheque = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores the full DateTime, including the time of day, and nothing truncates it to the date.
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

    Public Property Importe() As Decimal
        Get
            Return _Importe
        End Get
        Set(ByVal Value As Decimal)
            _Importe = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept exactly as given, and a value of 0 is accepted, so any caller that divides by this rate
    ''' must check it first.
    ''' </summary>
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal Value As Decimal)
            _Tipo_Cambio = Value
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

    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(ByVal Value As String)
            _Codigo_Moneda = Value
        End Set
    End Property

    Public Property IdVoucher() As Integer
        Get
            Return _IdVoucher
        End Get
        Set(ByVal Value As Integer)
            _IdVoucher = Value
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

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Integer)
            _IdAuditoria = Value
        End Set
    End Property

    Public Property Movimiento_Cuenta() As Integer
        Get
            Return _Movimiento_Cuenta
        End Get
        Set(ByVal Value As Integer)
            _Movimiento_Cuenta = Value
        End Set
    End Property

    Public Property IdProyecto() As Integer
        Get
            Return _IdProyecto
        End Get
        Set(ByVal Value As Integer)
            _IdProyecto = Value
        End Set
    End Property

    Public Property Porc_Retencion() As Decimal
        Get
            Return _Porc_Retencion
        End Get
        Set(ByVal Value As Decimal)
            _Porc_Retencion = Value
        End Set
    End Property

    Public Property Flag_Retencion() As String
        Get
            Return _Flag_Retencion
        End Get
        Set(ByVal Value As String)
            _Flag_Retencion = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns and accepts text, so arithmetic with Importe or Porc_Retencion needs a parse by the
    ''' caller, and Nothing is a possible value.
    ''' </summary>
    Public Property Importe_Retencion() As String
        Get
            Return _Importe_Retencion
        End Get
        Set(ByVal Value As String)
            _Importe_Retencion = Value
        End Set
    End Property


    ''' <summary>
    ''' Starts as Nothing because there is no initializer, so a caller must assign a list before
    ''' calling Add on Detalles.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    ''' <summary>
    ''' The getter hands out the same list reference it holds, so items added through the returned
    ''' list become part of this object. The setter replaces the list wholesale without copying it.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal Value As List(Of DetalleBE))
            _Detalles = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a separate type from Voucher_BE.DetalleBE despite the shared name, and outside this
    ''' class it is referred to as Detalle_Caja_Banco_BE.DetalleBE. Its fields, like the parent's,
    ''' are independent and unchecked.
    ''' </summary>
    Public Class DetalleBE

        ''' <summary>
        ''' Auto-implemented, so it is the only DetalleBE member without an explicit backing field.
        ''' </summary>
        Public Property codigo_forma_pagoventa As String
        ''' <summary>
        ''' _Item is only stored, and nothing here numbers the lines or keeps Item values unique
        ''' within the parent's Detalles list.
        ''' </summary>
        Private _Item As Integer
        Private _Codigo_Moneda As String
        Private _Cuenta As String
        Private _Importe As Decimal
        Private _Glosa As String
        ''' <summary>
        ''' _DH is free text, and nothing restricts it to a fixed set of values.
        ''' </summary>
        Private _DH As String
        Private _Codigo_Documento As String
        Private _Documento As String
        ''' <summary>
        ''' Both dates default to Date.MinValue when unset, and nothing requires Fecha_Vence to fall
        ''' on or after Fecha_Emision.
        ''' </summary>
        Private _Fecha_Emision As Date
        Private _Fecha_Vence As Date
        Private _Analitico_Contable As String
        Private _Centro_Costo As String
        ''' <summary>
        ''' Importe, Importe_Soles and Importe_Dolares are separate fields. Setting Importe to 100
        ''' leaves the other two at 0 until they are assigned, and this line type has no
        ''' exchange-rate field of its own.
        ''' </summary>
        Private _Importe_Soles As Decimal
        Private _Importe_Dolares As Decimal
        ''' <summary>
        ''' IdPersona and Tipo_Persona are stored independently of the parent's fields with the same
        ''' names, and neither copies the other.
        ''' </summary>
        Private _IdPersona As Integer
        Private _Tipo_Persona As Integer
        Private _Codigo_Concepto As Integer
        Private _Partida As String
        Private _IdAnexo As Integer

        'Texto para reportes
        Private _Cuenta_Nombre As String
        ''' <summary>
        ''' No member keeps these display texts in step with the code fields, so each one is set on
        ''' its own.
        ''' </summary>
        Private _Partida_Nombre As String
        Private _Concepto_Nombre As String
        Private _Doc As String
        Private _Persona As String

        ''' <summary>
        ''' _Anexo is text while IdAnexo is an Integer, and the two are set separately.
        ''' </summary>
        Private _Anexo As String

        Public Property Item() As Integer
            Get
                Return _Item
            End Get
            Set(ByVal Value As Integer)
                _Item = Value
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

        Public Property Cuenta() As String
            Get
                Return _Cuenta
            End Get
            Set(ByVal Value As String)
                _Cuenta = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the amount exact, and the sign is not constrained, so a negative value is
        ''' stored as given.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Return _Importe
            End Get
            Set(ByVal Value As Decimal)
                _Importe = Value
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

        Public Property DH() As String
            Get
                Return _DH
            End Get
            Set(ByVal Value As String)
                _DH = Value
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

        Public Property Fecha_Emision() As Date
            Get
                Return _Fecha_Emision
            End Get
            Set(ByVal Value As Date)
                _Fecha_Emision = Value
            End Set
        End Property

        Public Property Fecha_Vence() As Date
            Get
                Return _Fecha_Vence
            End Get
            Set(ByVal Value As Date)
                _Fecha_Vence = Value
            End Set
        End Property

        Public Property Analitico_Contable() As String
            Get
                Return _Analitico_Contable
            End Get
            Set(ByVal Value As String)
                _Analitico_Contable = Value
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
        ''' Reads 0 when no value has been assigned.
        ''' </summary>
        Public Property IdAnexo() As Integer
            Get
                Return _IdAnexo
            End Get
            Set(ByVal Value As Integer)
                _IdAnexo = Value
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

        Public Property Partida_Nombre() As String
            Get
                Return _Partida_Nombre
            End Get
            Set(ByVal Value As String)
                _Partida_Nombre = Value
            End Set
        End Property

        Public Property Concepto_Nombre() As String
            Get
                Return _Concepto_Nombre
            End Get
            Set(ByVal Value As String)
                _Concepto_Nombre = Value
            End Set
        End Property

        Public Property Doc() As String
            Get
                Return _Doc
            End Get
            Set(ByVal Value As String)
                _Doc = Value
            End Set
        End Property

        Public Property Persona() As String
            Get
                Return _Persona
            End Get
            Set(ByVal Value As String)
                _Persona = Value
            End Set
        End Property

        ''' <summary>
        ''' Read and written without conversion, and it returns Nothing until a caller sets it.
        ''' </summary>
        Public Property Anexo() As String
            Get
                Return _Anexo
            End Get
            Set(ByVal Value As String)
                _Anexo = Value
            End Set
        End Property


    End Class

End Class
