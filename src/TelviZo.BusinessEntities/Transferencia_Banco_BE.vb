''' <summary>
''' Describes a transfer between an origin and a destination bank account, with an amount and a
''' currency on each side, plus fields that tie it to an accounting period, book and voucher. Each
''' property is a plain get/set over a private field with no check or side effect, so the object
''' holds exactly what callers assign. No field is derived from another, and Importe_Destino is not
''' computed from Importe and Tipo_Cambio. The regions only group the code and change nothing at run
''' time.
''' </summary>
Public Class Transferencia_Banco_BE
#Region " Variables Privadas"

    ''' <summary>
    ''' _Codigo_Transferencia defaults to 0, so an unset transfer code and a stored 0 look the same.
    ''' </summary>
    Private _Codigo_Transferencia As Integer
    Private _Fecha As DateTime
    Private _Tipo_Cambio As Decimal
    ''' <summary>
    ''' The origin and the destination each have a bank code and an account string, and nothing
    ''' stops both pairs from holding the same values.
    ''' </summary>
    Private _Codigo_Banco_Origen As String
    Private _Cuenta_Banco_Origen As String
    Private _Codigo_Banco_Destino As String
    Private _Cuenta_Banco_Destino As String
    Private _Codigo_Moneda As String
    Private _Glosa As String
    Private _Codigo_Documento As String
    Private _Documento As String
    ''' <summary>
    ''' Importe and Importe_Destino are independent Decimals. With Importe 1000 and Tipo_Cambio 3.5,
    ''' Importe_Destino stays 0 until a caller assigns it, so any conversion is done outside this
    ''' class.
    ''' </summary>
    Private _Importe As Decimal
    ''' <summary>
    ''' Flag_Contabilizado is a free string, and no fixed set of values is enforced here.
    ''' </summary>
    Private _Flag_Contabilizado As String
    ''' <summary>
    ''' Anio_Contable and Mes_Contable accept any Integer, and no check keeps Mes_Contable within a
    ''' calendar month range.
    ''' </summary>
    Private _Anio_Contable As Integer
    Private _Mes_Contable As Integer
    Private _Libro_Contable As String
    ''' <summary>
    ''' Voucher_Contable and IdVoucher are two separate Integer fields, and setting one leaves the
    ''' other untouched.
    ''' </summary>
    Private _Voucher_Contable As Integer
    Private _Importe_Destino As Decimal
    Private _Codigo_Moneda_Destino As String
    Private _IdAuditoria As Integer
    Private _IdVoucher As Integer

#End Region


#Region " Propiedades Publicas "

    Public Property Codigo_Transferencia() As Integer
        Get
            Return _Codigo_Transferencia
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Transferencia = Value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the full DateTime, and nothing ties it to Anio_Contable or Mes_Contable.
    ''' </summary>
    Public Property Fecha() As DateTime
        Get
            Return _Fecha
        End Get
        Set(ByVal Value As DateTime)
            _Fecha = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, including 0, so any caller that divides by the rate has to guard against
    ''' it.
    ''' </summary>
    Public Property Tipo_Cambio() As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal Value As Decimal)
            _Tipo_Cambio = Value
        End Set
    End Property

    Public Property Codigo_Banco_Origen() As String
        Get
            Return _Codigo_Banco_Origen
        End Get
        Set(ByVal Value As String)
            _Codigo_Banco_Origen = Value
        End Set
    End Property

    Public Property Cuenta_Banco_Origen() As String
        Get
            Return _Cuenta_Banco_Origen
        End Get
        Set(ByVal Value As String)
            _Cuenta_Banco_Origen = Value
        End Set
    End Property

    Public Property Codigo_Banco_Destino() As String
        Get
            Return _Codigo_Banco_Destino
        End Get
        Set(ByVal Value As String)
            _Codigo_Banco_Destino = Value
        End Set
    End Property

    Public Property Cuenta_Banco_Destino() As String
        Get
            Return _Cuenta_Banco_Destino
        End Get
        Set(ByVal Value As String)
            _Cuenta_Banco_Destino = Value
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

    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal Value As String)
            _Glosa = Value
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

    Public Property Importe() As Decimal
        Get
            Return _Importe
        End Get
        Set(ByVal Value As Decimal)
            _Importe = Value
        End Set
    End Property

    Public Property Flag_Contabilizado() As String
        Get
            Return _Flag_Contabilizado
        End Get
        Set(ByVal Value As String)
            _Flag_Contabilizado = Value
        End Set
    End Property

    Public Property Anio_Contable() As Integer
        Get
            Return _Anio_Contable
        End Get
        Set(ByVal Value As Integer)
            _Anio_Contable = Value
        End Set
    End Property

    Public Property Mes_Contable() As Integer
        Get
            Return _Mes_Contable
        End Get
        Set(ByVal Value As Integer)
            _Mes_Contable = Value
        End Set
    End Property

    Public Property Libro_Contable() As String
        Get
            Return _Libro_Contable
        End Get
        Set(ByVal Value As String)
            _Libro_Contable = Value
        End Set
    End Property

    Public Property Voucher_Contable() As Integer
        Get
            Return _Voucher_Contable
        End Get
        Set(ByVal Value As Integer)
            _Voucher_Contable = Value
        End Set
    End Property

    ''' <summary>
    ''' Returned exactly as stored; it is never recalculated from Importe.
    ''' </summary>
    Public Property Importe_Destino() As Decimal
        Get
            Return _Importe_Destino
        End Get
        Set(ByVal Value As Decimal)
            _Importe_Destino = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of Codigo_Moneda, and both may hold the same code.
    ''' </summary>
    Public Property Codigo_Moneda_Destino() As String
        Get
            Return _Codigo_Moneda_Destino
        End Get
        Set(ByVal Value As String)
            _Codigo_Moneda_Destino = Value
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

    ''' <summary>
    ''' Reads 0 until assigned, so it cannot by itself show whether a voucher has been linked.
    ''' </summary>
    Public Property IdVoucher() As Integer
        Get
            Return _IdVoucher
        End Get
        Set(ByVal Value As Integer)
            _IdVoucher = Value
        End Set
    End Property

#End Region

End Class
