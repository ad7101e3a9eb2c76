''' <summary>
''' Holds one company record: identity and address text, report header text, names for voucher
''' handling, flags, integer ids and two byte arrays. These are exposed through explicit properties
''' over private fields and through auto-properties. Nothing is computed or checked. The byte arrays
''' are stored and returned by reference, so a caller that changes an array it passed in or read out
''' also changes what this object holds.
''' </summary>
Public Class Empresa_BE

    Private _IdEmpresa As Integer
    Private _Empresa As String
    Private _Abreviado As String
    Private _RUC As String
    Private _Direccion As String
    Private _Telefono As String
    Private _Cabecera_Reporte As String
    Private _Codigo_Postal As String
    Private _Codigo_Estado As String
    Private _IdAuditoria As Integer
    Private _Flag_Default As String
    Private _Flag_Agente_Retencion As String
    Private _Responsable_Voucher_Egresos As String
    Private _Revisa_Voucher_Egresos As String
    Private _Aprueba_Voucher_Egresos As String
    ''' <summary>
    ''' The Logo setter stores the array reference without copying it, so two Empresa_BE objects
    ''' given the same array share it. The field stays Nothing until assigned.
    ''' </summary>
    Private _logo As Byte()
    Private _idcolor As Integer
    ''' <summary>
    ''' These auto-properties are declared after the fields. VB generates a hidden backing field for
    ''' each with a leading underscore, for example _RiSunat, so explicit fields with those names
    ''' would collide.
    ''' </summary>
    Public Property flag_agente_percepcion As String
    Public Property flag_gran_comprador As String
    ''' <summary>
    ''' idsucursal_fiscal and idsucursal_cd are non-nullable Integers that read 0 until set.
    ''' </summary>
    Public Property idsucursal_fiscal As Integer
    Public Property idsucursal_cd As Integer
    ''' <summary>
    ''' Certificado_pfx is shared by reference just as Logo is. Certificado_Nombre and
    ''' Certificado_Clave are plain strings kept beside it, and this class never opens, parses or
    ''' checks the bytes against them.
    ''' </summary>
    Public Property Certificado_pfx As Byte()
    Public Property RiSunat As String
    Public Property Certificado_Nombre As String
    Public Property Certificado_Clave As String
    ''' <summary>
    ''' DIRECCION_FISCAL1 and DIRECCION_FISCAL2 are separate from Direccion, and assigning any one
    ''' of them never updates the others.
    ''' </summary>
    Public Property DIRECCION_FISCAL1 As String
    Public Property DIRECCION_FISCAL2 As String
    Public Property Idcolor() As Integer
        Get
            Return _idcolor
        End Get
        Set(ByVal value As Integer)
            _idcolor = value
        End Set
    End Property
    Public Property IdEmpresa() As Integer
        Get
            Return _IdEmpresa
        End Get
        Set(ByVal value As Integer)
            _IdEmpresa = value
        End Set
    End Property

    Public Property Empresa() As String
        Get
            Return _Empresa
        End Get
        Set(ByVal value As String)
            _Empresa = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal value As String)
            _Abreviado = value
        End Set
    End Property

    Public Property Logo() As Byte()
        Get
            Return _logo
        End Get
        Set(ByVal value As Byte())
            _logo = value
        End Set
    End Property

    Public Property RUC() As String
        Get
            Return _RUC
        End Get
        Set(ByVal value As String)
            _RUC = value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(ByVal value As String)
            _Direccion = value
        End Set
    End Property

    Public Property Telefono() As String
        Get
            Return _Telefono
        End Get
        Set(ByVal value As String)
            _Telefono = value
        End Set
    End Property

    Public Property Cabecera_Reporte() As String
        Get
            Return _Cabecera_Reporte
        End Get
        Set(ByVal value As String)
            _Cabecera_Reporte = value
        End Set
    End Property

    Public Property Codigo_Postal() As String
        Get
            Return _Codigo_Postal
        End Get
        Set(ByVal value As String)
            _Codigo_Postal = value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    ''' <summary>
    ''' The value is a plain String, and nothing here keeps it unique across several Empresa_BE
    ''' instances.
    ''' </summary>
    Public Property Flag_Default() As String
        Get
            Return _Flag_Default
        End Get
        Set(ByVal value As String)
            _Flag_Default = value
        End Set
    End Property

    Public Property Flag_Agente_Retencion() As String
        Get
            Return _Flag_Agente_Retencion
        End Get
        Set(ByVal value As String)
            _Flag_Agente_Retencion = value
        End Set
    End Property

    Public Property Responsable_Voucher_Egresos() As String
        Get
            Return _Responsable_Voucher_Egresos
        End Get
        Set(ByVal value As String)
            _Responsable_Voucher_Egresos = value
        End Set
    End Property

    Public Property Revisa_Voucher_Egresos() As String
        Get
            Return _Revisa_Voucher_Egresos
        End Get
        Set(ByVal value As String)
            _Revisa_Voucher_Egresos = value
        End Set
    End Property

    Public Property Aprueba_Voucher_Egresos() As String
        Get
            Return _Aprueba_Voucher_Egresos
        End Get
        Set(ByVal value As String)
            _Aprueba_Voucher_Egresos = value
        End Set
    End Property

End Class
