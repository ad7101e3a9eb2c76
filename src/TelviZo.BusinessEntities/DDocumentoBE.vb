''' <summary>
''' Line-item entity extending BaseBe, so it also carries TipoConsulta. Each property has a
''' Description attribute equal to its own name, which System.ComponentModel can read. IDDetalle and
''' IDDocumento default to -1, and the string properties default to empty. Every Decimal property is
''' backed by a String field. The initializer turns 0D into "0". A setter turns a value such as
''' 12.5D into text under the current culture, and the getter converts that text back to Decimal.
''' Values therefore round-trip through strings on each access, relying on the implicit conversions
''' that Option Strict Off allows.
''' </summary>
Public Class DDocumentoBE
    Inherits BaseBe

    Private _IDDetalle As Integer = -1
    <System.ComponentModel.Description("IDDetalle")> _
    Public Property IDDetalle() As Integer
        Get
            Return _IDDetalle
        End Get
        Set(value As Integer)
            _IDDetalle = value
        End Set
    End Property

    Private _cOrdenItem As String = String.Empty
    <System.ComponentModel.Description("cOrdenItem")> _
    Public Property cOrdenItem() As String
        Get
            Return _cOrdenItem
        End Get
        Set(value As String)
            _cOrdenItem = value
        End Set
    End Property

    Private _vcDescripcionItem As String = String.Empty
    <System.ComponentModel.Description("vcDescripcionItem")> _
    Public Property vcDescripcionItem() As String
        Get
            Return _vcDescripcionItem
        End Get
        Set(value As String)
            _vcDescripcionItem = value
        End Set
    End Property

    Private _cUnidadMedida As String = String.Empty
    <System.ComponentModel.Description("cUnidadMedida")> _
    Public Property cUnidadMedida() As String
        Get
            Return _cUnidadMedida
        End Get
        Set(value As String)
            _cUnidadMedida = value
        End Set
    End Property

    Private _vcValorUnitario As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcValorUnitario")> _
    Public Property vcValorUnitario() As Decimal
        Get
            Return _vcValorUnitario
        End Get
        Set(value As Decimal)
            _vcValorUnitario = value
        End Set
    End Property

    Private _vcCantidadItem As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcCantidadItem")> _
    Public Property vcCantidadItem() As Decimal
        Get
            Return _vcCantidadItem
        End Get
        Set(value As Decimal)
            _vcCantidadItem = value
        End Set
    End Property

    Private _vcValorVentaUnitarioSigv As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcValorVentaUnitarioSigv")> _
    Public Property vcValorVentaUnitarioSigv() As Decimal
        Get
            Return _vcValorVentaUnitarioSigv
        End Get
        Set(value As Decimal)
            _vcValorVentaUnitarioSigv = value
        End Set
    End Property

    Private _cTipoPrecio As String = String.Empty
    <System.ComponentModel.Description("cTipoPrecio")> _
    Public Property cTipoPrecio() As String
        Get
            Return _cTipoPrecio
        End Get
        Set(value As String)
            _cTipoPrecio = value
        End Set
    End Property

    Private _vcValorVentaItemCigv As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcValorVentaItemCigv")> _
    Public Property vcValorVentaItemCigv() As Decimal
        Get
            Return _vcValorVentaItemCigv
        End Get
        Set(value As Decimal)
            _vcValorVentaItemCigv = value
        End Set
    End Property

    Private _vcMontoTributoLinea As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcMontoTributoLinea")> _
    Public Property vcMontoTributoLinea() As Decimal
        Get
            Return _vcMontoTributoLinea
        End Get
        Set(value As Decimal)
            _vcMontoTributoLinea = value
        End Set
    End Property

    Private _vcMontoTributoLinea2 As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcMontoTributoLinea2")> _
    Public Property vcMontoTributoLinea2() As Decimal
        Get
            Return _vcMontoTributoLinea2
        End Get
        Set(value As Decimal)
            _vcMontoTributoLinea2 = value
        End Set
    End Property

    Private _cCodigoRazonTributo As String = String.Empty
    <System.ComponentModel.Description("cCodigoRazonTributo")> _
    Public Property cCodigoRazonTributo() As String
        Get
            Return _cCodigoRazonTributo
        End Get
        Set(value As String)
            _cCodigoRazonTributo = value
        End Set
    End Property

    Private _cCodigoTributo As String = String.Empty
    <System.ComponentModel.Description("cCodigoTributo")> _
    Public Property cCodigoTributo() As String
        Get
            Return _cCodigoTributo
        End Get
        Set(value As String)
            _cCodigoTributo = value
        End Set
    End Property

    Private _cNombreTributo As String = String.Empty
    <System.ComponentModel.Description("cNombreTributo")> _
    Public Property cNombreTributo() As String
        Get
            Return _cNombreTributo
        End Get
        Set(value As String)
            _cNombreTributo = value
        End Set
    End Property

    Private _cCodigoTributoInternacional As String = String.Empty
    <System.ComponentModel.Description("cCodigoTributoInternacional")> _
    Public Property cCodigoTributoInternacional() As String
        Get
            Return _cCodigoTributoInternacional
        End Get
        Set(value As String)
            _cCodigoTributoInternacional = value
        End Set
    End Property

    Private _bIndicaDescuentoItem As String = CType(0, Decimal)
    <System.ComponentModel.Description("bIndicaDescuentoItem")> _
    Public Property bIndicaDescuentoItem() As Decimal
        Get
            Return _bIndicaDescuentoItem
        End Get
        Set(value As Decimal)
            _bIndicaDescuentoItem = value
        End Set
    End Property

    Private _vcMontoDescuentoItem As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcMontoDescuentoItem")> _
    Public Property vcMontoDescuentoItem() As Decimal
        Get
            Return _vcMontoDescuentoItem
        End Get
        Set(value As Decimal)
            _vcMontoDescuentoItem = value
        End Set
    End Property

    Private _cTipoDocumentoEmisor As String = String.Empty
    <System.ComponentModel.Description("cTipoDocumentoEmisor")> _
    Public Property cTipoDocumentoEmisor() As String
        Get
            Return _cTipoDocumentoEmisor
        End Get
        Set(value As String)
            _cTipoDocumentoEmisor = value
        End Set
    End Property

    Private _cNumeroDocumento As String = String.Empty
    <System.ComponentModel.Description("cNumeroDocumento")> _
    Public Property cNumeroDocumento() As String
        Get
            Return _cNumeroDocumento
        End Get
        Set(value As String)
            _cNumeroDocumento = value
        End Set
    End Property

    Private _cCodigoTributo2 As String = String.Empty
    <System.ComponentModel.Description("cCodigoTributo2")> _
    Public Property cCodigoTributo2() As String
        Get
            Return _cCodigoTributo2
        End Get
        Set(value As String)
            _cCodigoTributo2 = value
        End Set
    End Property

    Private _cNombreTributo2 As String = String.Empty
    <System.ComponentModel.Description("cNombreTributo2")> _
    Public Property cNombreTributo2() As String
        Get
            Return _cNombreTributo2
        End Get
        Set(value As String)
            _cNombreTributo2 = value
        End Set
    End Property

    Private _cCodigoTributo3 As String = String.Empty
    <System.ComponentModel.Description("cCodigoTributo3")> _
    Public Property cCodigoTributo3() As String
        Get
            Return _cCodigoTributo3
        End Get
        Set(value As String)
            _cCodigoTributo3 = value
        End Set
    End Property

    Private _cNombreTributo3 As String = String.Empty
    <System.ComponentModel.Description("cNombreTributo3")> _
    Public Property cNombreTributo3() As String
        Get
            Return _cNombreTributo3
        End Get
        Set(value As String)
            _cNombreTributo3 = value
        End Set
    End Property

    Private _cCodigoTributoInternacional2 As String = String.Empty
    <System.ComponentModel.Description("cCodigoTributoInternacional2")> _
    Public Property cCodigoTributoInternacional2() As String
        Get
            Return _cCodigoTributoInternacional2
        End Get
        Set(value As String)
            _cCodigoTributoInternacional2 = value
        End Set
    End Property

    Private _vcMontoTributo2 As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcMontoTributo2")> _
    Public Property vcMontoTributo2() As Decimal
        Get
            Return _vcMontoTributo2
        End Get
        Set(value As Decimal)
            _vcMontoTributo2 = value
        End Set
    End Property

    Private _cCodigoTributoInternacional3 As String = String.Empty
    <System.ComponentModel.Description("cCodigoTributoInternacional3")> _
    Public Property cCodigoTributoInternacional3() As String
        Get
            Return _cCodigoTributoInternacional3
        End Get
        Set(value As String)
            _cCodigoTributoInternacional3 = value
        End Set
    End Property

    Private _vcMontoTributo3 As String = CType(0, Decimal)
    <System.ComponentModel.Description("vcMontoTributo3")> _
    Public Property vcMontoTributo3() As Decimal
        Get
            Return _vcMontoTributo3
        End Get
        Set(value As Decimal)
            _vcMontoTributo3 = value
        End Set
    End Property

    Private _IDDocumento As Integer = -1
    <System.ComponentModel.Description("IDDocumento")> _
    Public Property IDDocumento() As Integer
        Get
            Return _IDDocumento
        End Get
        Set(value As Integer)
            _IDDocumento = value
        End Set
    End Property

End Class
