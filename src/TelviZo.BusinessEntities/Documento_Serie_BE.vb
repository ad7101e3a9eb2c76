''' <summary>
''' Holds one numbering-series record: integer ids and counters beside string codes, each exposed as
''' a pass-through property over a private field. The class does not advance, compare or bound the
''' counters. NumeroActual, NumeroItems and NumeroSerie change only when a caller assigns them, so
''' incrementing, and any locking around it, happens outside this object.
''' </summary>
Public Class Documento_Serie_BE
    Private _codigo_documento As String
    Private _idplantilla As Integer
    ''' <summary>
    ''' NumeroSerie and NumeroActual are Integers, so leading zeros are not kept. A series written
    ''' as "001" is stored as 1 and becomes "001" again only through formatting, for example
    ''' 1.ToString("000").
    ''' </summary>
    Private _numeroSerie As Integer
    ''' <summary>
    ''' Every Integer field starts at 0, so a series created with New reports NumeroActual 0 until
    ''' it is loaded. No relation to NumeroItems is checked; NumeroActual 120 with NumeroItems 20 is
    ''' stored as is.
    ''' </summary>
    Private _numeroActual As Integer
    Private _numeroItems As Integer
    Private _codigoEstado As String
    Private _idAuditoria As Integer
    Private _idempresa As Integer
    Private _flag_predeterminado As String
    ''' <summary>
    ''' _cuenta_banco and _codigo_banco are stored independently, and setting one does not fill the
    ''' other. Both stay Nothing until assigned.
    ''' </summary>
    Private _cuenta_banco As String
    Private _codigo_banco As String
    ''' <summary>
    ''' Only the numeric ids for the branch and the company are held here, with no reference to any
    ''' other entity object.
    ''' </summary>
    Private _idsucursal As Integer
    Private _tipo_impresion As String
    Private _abreviado As String


    Public Property Abreviado() As String
        Get
            Return _abreviado
        End Get
        Set(ByVal value As String)
            _abreviado = value
        End Set
    End Property

    Public Property Idsucursal() As Integer
        Get
            Return _idsucursal
        End Get
        Set(ByVal value As Integer)
            _idsucursal = value
        End Set
    End Property

    Public Property Flag_predeterminado() As String
        Get
            Return _flag_predeterminado
        End Get
        Set(ByVal value As String)
            _flag_predeterminado = value
        End Set
    End Property

    Public Property cuenta_banco() As String
        Get
            Return _cuenta_banco
        End Get
        Set(ByVal value As String)
            _cuenta_banco = value
        End Set
    End Property

    Public Property Codigo_banco() As String
        Get
            Return _codigo_banco
        End Get
        Set(ByVal value As String)
            _codigo_banco = value
        End Set
    End Property

    Public Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(ByVal value As String)
            _codigo_documento = value
        End Set
    End Property

    Public Property CodigoEstado() As String
        Get
            Return _codigoEstado
        End Get
        Set(ByVal value As String)
            _codigoEstado = value
        End Set
    End Property


    Public Property IdAuditoria() As Integer
        Get
            Return _idAuditoria
        End Get
        Set(ByVal value As Integer)
            _idAuditoria = value
        End Set
    End Property

    Public Property Idempresa() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Integer)
            _idempresa = value
        End Set
    End Property

    Public Property Idplantilla() As Integer
        Get
            Return _idplantilla
        End Get
        Set(ByVal value As Integer)
            _idplantilla = value
        End Set
    End Property

    Public Property NumeroActual() As Integer
        Get
            Return _numeroActual
        End Get
        Set(ByVal value As Integer)
            _numeroActual = value
        End Set
    End Property

    Public Property NumeroItems() As Integer
        Get
            Return _numeroItems
        End Get
        Set(ByVal value As Integer)
            _numeroItems = value
        End Set
    End Property

    Public Property NumeroSerie() As Integer
        Get
            Return _numeroSerie
        End Get
        Set(ByVal value As Integer)
            _numeroSerie = value
        End Set
    End Property

    Public Property Tipo_impresion() As String
        Get
            Return _tipo_impresion
        End Get
        Set(ByVal value As String)
            _tipo_impresion = value
        End Set
    End Property

End Class
