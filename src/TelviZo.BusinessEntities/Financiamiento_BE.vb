''' <summary>
''' Holds one financing record in memory as a header plus two child collections, and does nothing
''' beyond storing and returning values. The header carries currency, date, person, project,
''' company, status, exchange rate, total and retention fields. Cuotas holds installment-style rows
''' of type CuotaBE, and Detalles holds line rows of type DetalleBE. Every property here is a plain
''' field-backed accessor, so nothing is validated, computed or kept consistent between the header
''' and its rows; whatever code fills the object decides those relationships. Both lists start as
''' Nothing, so a caller must assign a list before adding rows or looping over them.
''' </summary>
Public Class Financiamiento_BE

    ''' <summary>
    ''' Integer backing fields default to 0 until set. An identifier that was never assigned
    ''' therefore reads as 0, and this class gives no way to tell that apart from an explicit 0.
    ''' </summary>
    Private _IdFinanciamiento As Integer
    Public Property IdFinanciamiento() As Integer
        Get
            Return _IdFinanciamiento
        End Get
        Set(value As Integer)
            _IdFinanciamiento = value
        End Set
    End Property

    ''' <summary>
    ''' String backing fields start as Nothing. Code that reads Codigo_Moneda or any other text
    ''' property before it is assigned gets Nothing and has to guard before calling string methods
    ''' on it.
    ''' </summary>
    Private _Codigo_Moneda As String
    Public Property Codigo_Moneda() As String
        Get
            Return _Codigo_Moneda
        End Get
        Set(value As String)
            _Codigo_Moneda = value
        End Set
    End Property

    ''' <summary>
    ''' Date fields default to Date.MinValue when never set. The setter keeps any time-of-day part
    ''' as given, so callers comparing by day alone must strip the time themselves.
    ''' </summary>
    Private _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(value As Date)
            _Fecha = value
        End Set
    End Property

    ''' <summary>
    ''' IdPersona and Tipo_Persona are stored separately, and nothing here checks that the two
    ''' agree.
    ''' </summary>
    Private _IdPersona As Integer
    Public Property IdPersona() As Integer
        Get
            Return _IdPersona
        End Get
        Set(value As Integer)
            _IdPersona = value
        End Set
    End Property

    Private _Glosa As String
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(value As String)
            _Glosa = value
        End Set
    End Property

    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Private _IdAuditoria As Integer
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps exact base-10 digits, so a rate such as 3.745 is stored without binary
    ''' rounding. The class never applies this rate to Total or to any detail amount. Each DetalleBE
    ''' row also has its own Tipo_Cambio, and nothing keeps the two in step.
    ''' </summary>
    Private _Tipo_Cambio As Decimal
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(value As Decimal)
            _Tipo_Cambio = value
        End Set
    End Property

    Private _IdVoucher As Integer
    Public Property IdVoucher() As Integer
        Get
            Return _IdVoucher
        End Get
        Set(value As Integer)
            _IdVoucher = value
        End Set
    End Property

    Private _IdEmpresa As Integer
    Public Property IdEmpresa() As Integer
        Get
            Return _IdEmpresa
        End Get
        Set(value As Integer)
            _IdEmpresa = value
        End Set
    End Property

    Private _Tipo_Persona As Integer
    Public Property Tipo_Persona() As Integer
        Get
            Return _Tipo_Persona
        End Get
        Set(value As Integer)
            _Tipo_Persona = value
        End Set
    End Property

    Private _IdProyecto As Integer
    Public Property IdProyecto() As Integer
        Get
            Return _IdProyecto
        End Get
        Set(value As Integer)
            _IdProyecto = value
        End Set
    End Property

    ''' <summary>
    ''' Total is not derived from Cuotas or Detalles. For example, two CuotaBE rows with Importe 500
    ''' each and a Total of 900 are all accepted as they are.
    ''' </summary>
    Private _Total As Decimal
    Public Property Total() As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            _Total = value
        End Set
    End Property

    ''' <summary>
    ''' Retencion and Flag_Retencion are independent. Setting the flag text leaves the amount
    ''' unchanged, and a non-zero amount does not set the flag.
    ''' </summary>
    Private _Retencion As Decimal
    Public Property Retencion() As Decimal
        Get
            Return _Retencion
        End Get
        Set(value As Decimal)
            _Retencion = value
        End Set
    End Property

    Private _Flag_Retencion As String
    Public Property Flag_Retencion() As String
        Get
            Return _Flag_Retencion
        End Get
        Set(value As String)
            _Flag_Retencion = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing because no constructor creates the list. The setter keeps the reference it
    ''' receives, and the getter returns that same list, so rows added through either reference
    ''' appear in both.
    ''' </summary>
    Private _Cuotas As List(Of CuotaBE)
    Public Property Cuotas() As List(Of CuotaBE)
        Get
            Return _Cuotas
        End Get
        Set(value As List(Of CuotaBE))
            _Cuotas = value
        End Set
    End Property

    ''' <summary>
    ''' Works the same way as Cuotas. It stays Nothing until assigned, and it shares the list
    ''' instance the caller passed in rather than holding its own.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property
    ''' <summary>
    ''' A nested class with no access modifier, which VB makes Public, so outside code names it
    ''' Financiamiento_BE.CuotaBE. It holds no reference back to a parent, so an instance can be
    ''' built and passed around on its own.
    ''' </summary>
    Class CuotaBE
        ''' <summary>
        ''' Cuota is not checked for uniqueness or order. A list may hold duplicate or unsorted
        ''' numbers unless the code filling it prevents that.
        ''' </summary>
        Private _Cuota As Integer
        Public Property Cuota() As Integer
            Get
                Return _Cuota
            End Get
            Set(value As Integer)
                _Cuota = value
            End Set
        End Property

        Private _Fecha_Emision As Date
        Public Property Fecha_Emision() As Date
            Get
                Return _Fecha_Emision
            End Get
            Set(value As Date)
                _Fecha_Emision = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing enforces that Fecha_Vence falls on or after Fecha_Emision; either date can be
        ''' set to any value.
        ''' </summary>
        Private _Fecha_Vence As Date
        Public Property Fecha_Vence() As Date
            Get
                Return _Fecha_Vence
            End Get
            Set(value As Date)
                _Fecha_Vence = value
            End Set
        End Property

        Private _Documento As String
        Public Property Documento() As String
            Get
                Return _Documento
            End Get
            Set(value As String)
                _Documento = value
            End Set
        End Property

        Private _Importe As Decimal
        Public Property Importe() As Decimal
            Get
                Return _Importe
            End Get
            Set(value As Decimal)
                _Importe = value
            End Set
        End Property

        ''' <summary>
        ''' Both CuotaBE and DetalleBE carry an IdProvision, but no code here links a cuota row to a
        ''' detail row by that value.
        ''' </summary>
        Private _IdProvision As Integer
        Public Property IdProvision() As Integer
            Get
                Return _IdProvision
            End Get
            Set(value As Integer)
                _IdProvision = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Another Public nested class, with no back-reference to the header. Its header-like fields,
    ''' such as Codigo_Moneda, Tipo_Cambio, IdPersona and Glosa, are separate copies that can differ
    ''' from the parent's values.
    ''' </summary>
    Class DetalleBE
        ''' <summary>
        ''' Secuencia is a plain Integer with no uniqueness or ordering rule. Two rows can share a
        ''' value, and the list order need not follow it.
        ''' </summary>
        Private _Secuencia As Integer

        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(value As Integer)
                _Secuencia = value
            End Set
        End Property

        Private _IdProvision As Integer
        Public Property IdProvision() As Integer
            Get
                Return _IdProvision
            End Get
            Set(value As Integer)
                _IdProvision = value
            End Set
        End Property

        Private _IdTransaccion As Integer
        Public Property IdTransaccion() As Integer
            Get
                Return _IdTransaccion
            End Get
            Set(value As Integer)
                _IdTransaccion = value
            End Set
        End Property

        Private _Importe As Decimal
        Public Property Importe() As Decimal
            Get
                Return _Importe
            End Get
            Set(value As Decimal)
                _Importe = value
            End Set
        End Property

        Private _Tipo_Cambio As Decimal
        Public Property Tipo_Cambio() As Decimal
            Get
                Return _Tipo_Cambio
            End Get
            Set(value As Decimal)
                _Tipo_Cambio = value
            End Set
        End Property

        Private _Codigo_Documento As String
        Public Property Codigo_Documento() As String
            Get
                Return _Codigo_Documento
            End Get
            Set(value As String)
                _Codigo_Documento = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Soles and Total_Dolares are stored, not derived. With Importe 100 and Tipo_Cambio
        ''' 3.5, this class does not produce 350 anywhere, so whatever fills the row must set both
        ''' totals itself.
        ''' </summary>
        Private _Total_Soles As Decimal
        Public Property Total_Soles() As Decimal
            Get
                Return _Total_Soles
            End Get
            Set(value As Decimal)
                _Total_Soles = value
            End Set
        End Property

        Private _Total_Dolares As Decimal
        Public Property Total_Dolares() As Decimal
            Get
                Return _Total_Dolares
            End Get
            Set(value As Decimal)
                _Total_Dolares = value
            End Set
        End Property

        ''' <summary>
        ''' Like the totals, these retention amounts are independent of Importe, Tipo_Cambio and the
        ''' header's Retencion.
        ''' </summary>
        Private _Retencion_Soles As Decimal
        Public Property Retencion_Soles() As Decimal
            Get
                Return _Retencion_Soles
            End Get
            Set(value As Decimal)
                _Retencion_Soles = value
            End Set
        End Property

        Private _Retencion_Dolares As Decimal
        Public Property Retencion_Dolares() As Decimal
            Get
                Return _Retencion_Dolares
            End Get
            Set(value As Decimal)
                _Retencion_Dolares = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as free text. The setter accepts any string, including Nothing, without checking
        ''' it against a fixed set of values.
        ''' </summary>
        Private _DH As String
        Public Property DH() As String
            Get
                Return _DH
            End Get
            Set(value As String)
                _DH = value
            End Set
        End Property

        Private _Fecha_Emision As Date
        Public Property Fecha_Emision() As Date
            Get
                Return _Fecha_Emision
            End Get
            Set(value As Date)
                _Fecha_Emision = value
            End Set
        End Property

        Private _Cuenta As String
        Public Property Cuenta() As String
            Get
                Return _Cuenta
            End Get
            Set(value As String)
                _Cuenta = value
            End Set
        End Property

        Private _Centro_Costo As String
        Public Property Centro_Costo() As String
            Get
                Return _Centro_Costo
            End Get
            Set(value As String)
                _Centro_Costo = value
            End Set
        End Property

        Private _Glosa As String
        Public Property Glosa() As String
            Get
                Return _Glosa
            End Get
            Set(value As String)
                _Glosa = value
            End Set
        End Property

        Private _Documento As String
        Public Property Documento() As String
            Get
                Return _Documento
            End Get
            Set(value As String)
                _Documento = value
            End Set
        End Property

        ''' <summary>
        ''' The row currency is separate from the header's Codigo_Moneda, and no code compares the
        ''' two.
        ''' </summary>
        Private _Codigo_Moneda As String
        Public Property Codigo_Moneda() As String
            Get
                Return _Codigo_Moneda
            End Get
            Set(value As String)
                _Codigo_Moneda = value
            End Set
        End Property

        Private _IdPersona As Integer
        Public Property IdPersona() As Integer
            Get
                Return _IdPersona
            End Get
            Set(value As Integer)
                _IdPersona = value
            End Set
        End Property

        Private _Analitico As String
        Public Property Analitico() As String
            Get
                Return _Analitico
            End Get
            Set(value As String)
                _Analitico = value
            End Set
        End Property

        Private _Tipo_Persona As Integer
        Public Property Tipo_Persona() As Integer
            Get
                Return _Tipo_Persona
            End Get
            Set(value As Integer)
                _Tipo_Persona = value
            End Set
        End Property

        Private _Partida As String
        Public Property Partida() As String
            Get
                Return _Partida
            End Get
            Set(value As String)
                _Partida = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Concepto is an Integer, while its companion Concepto_Nombre is text. No lookup
        ''' joins them, so changing the code leaves the name as it was.
        ''' </summary>
        Private _Codigo_Concepto As Integer
        Public Property Codigo_Concepto() As Integer
            Get
                Return _Codigo_Concepto
            End Get
            Set(value As Integer)
                _Codigo_Concepto = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String rather than a Boolean, so any text is accepted, and callers must agree
        ''' on the values they use.
        ''' </summary>
        Private _No_Registrado As String
        Public Property No_Registrado() As String
            Get
                Return _No_Registrado
            End Get
            Set(value As String)
                _No_Registrado = value
            End Set
        End Property

        Private _DTC As Decimal
        Public Property DTC() As Decimal
            Get
                Return _DTC
            End Get
            Set(value As Decimal)
                _DTC = value
            End Set
        End Property

        ''' <summary>
        ''' IdAnexo and Anexo are filled independently. Setting one never updates the other.
        ''' </summary>
        Private _IdAnexo As Integer
        Public Property IdAnexo() As Integer
            Get
                Return _IdAnexo
            End Get
            Set(value As Integer)
                _IdAnexo = value
            End Set
        End Property

        Private _Anexo As String
        Public Property Anexo() As String
            Get
                Return _Anexo
            End Get
            Set(value As String)
                _Anexo = value
            End Set
        End Property

        ''' <summary>
        ''' The name fields Cuenta_Nombre, Partida_Nombre and Concepto_Nombre sit beside their codes
        ''' but are not refreshed when Cuenta, Partida or Codigo_Concepto change. After a code
        ''' changes, the name must be reassigned to stay in step.
        ''' </summary>
        Private _Cuenta_Nombre As String
        Public Property Cuenta_Nombre() As String
            Get
                Return _Cuenta_Nombre
            End Get
            Set(value As String)
                _Cuenta_Nombre = value
            End Set
        End Property

        Private _Partida_Nombre As String
        Public Property Partida_Nombre() As String
            Get
                Return _Partida_Nombre
            End Get
            Set(value As String)
                _Partida_Nombre = value
            End Set
        End Property

        Private _Concepto_Nombre As String
        Public Property Concepto_Nombre() As String
            Get
                Return _Concepto_Nombre
            End Get
            Set(value As String)
                _Concepto_Nombre = value
            End Set
        End Property

        ''' <summary>
        ''' Doc and Documento are two separate string fields. Writing to one does not change the
        ''' other.
        ''' </summary>
        Private _Doc As String
        Public Property Doc() As String
            Get
                Return _Doc
            End Get
            Set(value As String)
                _Doc = value
            End Set
        End Property

        ''' <summary>
        ''' Persona is free text stored beside IdPersona. Nothing checks that the text matches the
        ''' identifier.
        ''' </summary>
        Private _Persona As String
        Public Property Persona() As String
            Get
                Return _Persona
            End Get
            Set(value As String)
                _Persona = value
            End Set
        End Property
    End Class

End Class
