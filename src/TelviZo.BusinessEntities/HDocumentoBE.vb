' Defines a plain data record for one document: issuer and acquirer identity, amounts per tax
' category, the referenced document, version and status fields, plus a nested line-item type.
' Every value lives in an auto-implemented property, and the constructor writes directly to the
' generated underscore backing fields to give most strings an empty value and a few numbers
' distinct starting values. All but three properties carry a Description attribute whose text
' equals the property name, so reading those attributes by reflection yields the same names as the
' properties. The class holds no logic; callers fill it, read it and decide its lifetime.
Imports System.ComponentModel

''' <summary>
''' Inherits BaseBe, so members declared there also belong to every document instance; nothing in
''' this class overrides them.
''' </summary>
Public Class HDocumentoBE
    Inherits BaseBe

    ''' <summary>
    ''' cNroReferencia and formaPagoDias have no Description attribute and are not set in the
    ''' constructor, so they stay Nothing until assigned, and code that enumerates Description
    ''' attributes will not find them.
    ''' </summary>
    Property cNroReferencia As String

    Property formaPagoDias As String
    ''' <summary>
    ''' Transferencia gratuita de bienes
    ''' </summary>
    <Description("flag_transferencia_gratuita")>
    Public Property flag_transferencia_gratuita() As String
    ''' <summary>
    ''' Unlike the text amounts, this tax is a Decimal, and the constructor leaves it alone, so it
    ''' starts at 0.
    ''' </summary>
    <Description("Impuesto_ICBPER")>
    Public Property Impuesto_ICBPER As Decimal
    ''' <summary>
    ''' The constructor sets this to -1 instead of the Integer default 0, so a fresh instance can be
    ''' told apart from one assigned 0.
    ''' </summary>
    <Description("IDDocumento")>
    Public Property IDDocumento() As Integer

    ''' <summary>
    ''' The constructor sets this to 1 rather than the Decimal default 0, so a caller that never
    ''' assigns it reads 1.
    ''' </summary>
    <Description("Porc_Impuesto")>
    Public Property Porc_Impuesto() As Decimal

    <Description("cFechaEmision")>
    Public Property cFechaEmision() As String
    <Description("vcFirmaDigital")>
    Public Property vcFirmaDigital() As String

    <Description("vcFR_SIG")>
    Public Property vcFR_SIG() As String

    <Description("vcRazonSocialEmisor")>
    Public Property vcRazonSocialEmisor() As String

    <Description("vcNombreComercialEmisor")>
    Public Property vcNombreComercialEmisor() As String

    <Description("cRucEmisor")>
    Public Property cRucEmisor() As String

    <Description("cTipoDocumentoEmisor")>
    Public Property cTipoDocumentoEmisor() As String

    <Description("cNumeroDocumento")>
    Public Property cNumeroDocumento() As String

    <Description("cCodigoTipoNota")>
    Public Property cCodigoTipoNota() As String

    <Description("vcRucAdquiriente")>
    Public Property vcRucAdquiriente() As String

    <Description("vcOrdenCompra")>
    Public Property vcOrdenCompra() As String

    <Description("cTipoDocumentoAdquiriente")>
    Public Property cTipoDocumentoAdquiriente() As String

    <Description("vcRazonSocialAdquiriente")>
    Public Property vcRazonSocialAdquiriente() As String

    <Description("vcMotivoSustento")>
    Public Property vcMotivoSustento() As String

    <Description("cCodigoTipoMontoGravado")>
    Public Property cCodigoTipoMontoGravado() As String

    ''' <summary>
    ''' Amounts like this are stored as String, not Decimal, so the class does no numeric checking;
    ''' parsing and formatting stay with the code that fills or reads it, and an unset amount is an
    ''' empty string, not 0.
    ''' </summary>
    <Description("vcMontoGravado")>
    Public Property vcMontoGravado() As String
    <Description("vcIGV")>
    Public Property vcIGV() As String

    <Description("cCodigoTipoMontoInafecto")>
    Public Property cCodigoTipoMontoInafecto() As String

    <Description("vcMontoInafecto")>
    Public Property vcMontoInafecto() As String

    <Description("cCodigoTipoMontoExonerado")>
    Public Property cCodigoTipoMontoExonerado() As String

    <Description("vcMontoExonerado")>
    Public Property vcMontoExonerado() As String

    <Description("cCodigoTipoMontoGratuito")>
    Public Property cCodigoTipoMontoGratuito() As String

    <Description("vcMontoGratuito")>
    Public Property vcMontoGratuito() As String

    <Description("vcImporteTotal")>
    Public Property vcImporteTotal() As String

    <Description("vcSerieNumeroDocumentoModifica")>
    Public Property vcSerieNumeroDocumentoModifica() As String

    <Description("vcTipoDocumentoModifica")>
    Public Property vcTipoDocumentoModifica() As String

    <Description("cTipoMoneda")>
    Public Property cTipoMoneda() As String

    <Description("cVersionUBL")>
    Public Property cVersionUBL() As String

    <Description("cVersionEstructuraDocumento")>
    Public Property cVersionEstructuraDocumento() As String

    <Description("cEstado")>
    Public Property cEstado() As String

    <Description("cCodigoRespuesta")>
    Public Property cCodigoRespuesta() As String

    <Description("vcMensajeRespuesta")>
    Public Property vcMensajeRespuesta() As String

    ''' <summary>
    ''' The three DateTime properties cannot hold Nothing, so a date never assigned reads back as
    ''' DateTime.MinValue.
    ''' </summary>
    <Description("dtFechaCreacion")>
    Public Property dtFechaCreacion() As DateTime

    <Description("dtFechaProceso")>
    Public Property dtFechaProceso() As DateTime

    <Description("dtFechaEnvioEMail")>
    Public Property dtFechaEnvioEMail() As DateTime

    <Description("vcNomArchivo")>
    Public Property vcNomArchivo() As String

    <Description("cEstadoArchivo")>
    Public Property cEstadoArchivo() As String

    <Description("cCodigoResultado")>
    Public Property cCodigoResultado() As String

    <Description("vcDetalleResultado")>
    Public Property vcDetalleResultado() As String

    <Description("vcDireccionAdquiriente")>
    Public Property vcDireccionAdquiriente() As String
    <Description("vcOtrosCargos")>
    Public Property vcOtrosCargos() As String
    <Description("cCodigoTipoMontoDescuento")>
    Public Property cCodigoTipoMontoDescuento() As String
    <Description("vcMontoDescuento")>
    Public Property vcMontoDescuento() As String
    <Description("cUbigeo")>
    Public Property cUbigeo() As String
    <Description("cCorreo")>
    Public Property cCorreo() As String
    <Description("cResumen")>
    Public Property cResumen() As String
    ''' <summary>
    ''' cTicketSunat has no line in the constructor, so unlike its neighbours it stays Nothing
    ''' instead of an empty string until assigned; string operations on it must allow for Nothing.
    ''' </summary>
    <Description("cTicketSunat")>
    Public Property cTicketSunat() As String
    <Description("cAnulado")>
    Public Property cAnulado() As String
    ''' <summary>
    ''' A Decimal the constructor sets to -1, the same starting marker used for IDDocumento.
    ''' </summary>
    <Description("nTipCam")>
    Public Property nTipCam() As Decimal

    ''' <summary>
    ''' Like the two properties at the top, observaciones has no Description attribute and no
    ''' constructor default, so it starts as Nothing.
    ''' </summary>
    Property observaciones As String

    ''' <summary>
    ''' Assigning the backing fields gives the same result as assigning the properties, since none
    ''' has a custom setter; a new String property added without a line here stays Nothing, as
    ''' cTicketSunat does.
    ''' </summary>
    Public Sub New()
        _IDDocumento = -1
        _vcIGV = String.Empty
        _cFechaEmision = String.Empty
        _vcFirmaDigital = String.Empty
        _vcFR_SIG = String.Empty
        _vcOrdenCompra = String.Empty
        _vcRazonSocialEmisor = String.Empty
        _vcNombreComercialEmisor = String.Empty
        _cRucEmisor = String.Empty
        _cTipoDocumentoEmisor = String.Empty
        _cNumeroDocumento = String.Empty
        _cCodigoTipoNota = String.Empty
        _vcRucAdquiriente = String.Empty
        _cTipoDocumentoAdquiriente = String.Empty
        _vcRazonSocialAdquiriente = String.Empty
        _vcMotivoSustento = String.Empty
        _cCodigoTipoMontoGravado = String.Empty
        _vcMontoGravado = String.Empty
        _cCodigoTipoMontoInafecto = String.Empty
        _vcMontoInafecto = String.Empty
        _cCodigoTipoMontoExonerado = String.Empty
        _vcMontoExonerado = String.Empty
        _cCodigoTipoMontoGratuito = String.Empty
        _vcMontoGratuito = String.Empty
        _vcImporteTotal = String.Empty
        _vcSerieNumeroDocumentoModifica = String.Empty
        _vcTipoDocumentoModifica = String.Empty
        _cTipoMoneda = String.Empty
        _cVersionUBL = String.Empty
        _cVersionEstructuraDocumento = String.Empty
        _cEstado = String.Empty
        _cCodigoRespuesta = String.Empty
        _vcMensajeRespuesta = String.Empty
        ' New DateTime() equals the default value these fields already have, so these three lines
        ' only make the starting state explicit.
        _dtFechaCreacion = New DateTime()
        _dtFechaProceso = New DateTime()
        _dtFechaEnvioEMail = New DateTime()
        _vcNomArchivo = String.Empty
        _cEstadoArchivo = String.Empty
        _cCodigoResultado = String.Empty
        _vcDetalleResultado = String.Empty
        _vcDireccionAdquiriente = String.Empty
        _vcOtrosCargos = String.Empty
        _cCodigoTipoMontoDescuento = String.Empty
        _vcMontoDescuento = String.Empty
        _cUbigeo = String.Empty
        _cCorreo = String.Empty
        _cResumen = String.Empty
        _cAnulado = String.Empty
        _nTipCam = -1
        _Porc_Impuesto = 1
        _flag_transferencia_gratuita = String.Empty
    End Sub

    ''' <summary>
    ''' Line-item record nested in the document class; it does not inherit BaseBe and has no
    ''' constructor, so every String property starts as Nothing and IDDetalle as 0, unlike the
    ''' empty-string defaults of the outer class.
    ''' </summary>
    Public Class DetDocumento

        <Description("IDDetalle")>
        Public Property IDDetalle() As Integer

        <Description("cOrdenItem")>
        Public Property cOrdenItem() As String

        <Description("vcDescripcionItem")>
        Public Property vcDescripcionItem() As String

        <Description("cUnidadMedida")>
        Public Property cUnidadMedida() As String

        ''' <summary>
        ''' Quantities, unit values and totals are strings, like the outer amounts, so any
        ''' arithmetic on them needs parsing first.
        ''' </summary>
        <Description("vcValorUnitario")>
        Public Property vcValorUnitario() As String

        <Description("vcCantidadItem")>
        Public Property vcCantidadItem() As String

        <Description("vcValorVentaUnitarioSigv")>
        Public Property vcValorVentaUnitarioSigv() As String

        <Description("cTipoPrecio")>
        Public Property cTipoPrecio() As String

        <Description("vcValorVentaItemCigv")>
        Public Property vcValorVentaItemCigv() As String

        <Description("vcMontoTributoLinea")>
        Public Property vcMontoTributoLinea() As String

        <Description("vcMontoTributoLinea2")>
        Public Property vcMontoTributoLinea2() As String

        <Description("cCodigoRazonTributo")>
        Public Property cCodigoRazonTributo() As String

        <Description("cCodigoTributo")>
        Public Property cCodigoTributo() As String

        <Description("cNombreTributo")>
        Public Property cNombreTributo() As String

        <Description("cCodigoTributoInternacional")>
        Public Property cCodigoTributoInternacional() As String

        ''' <summary>
        ''' Despite the b prefix this is a String, not a Boolean, so it holds whatever text the
        ''' caller stores.
        ''' </summary>
        <Description("bIndicaDescuentoItem")>
        Public Property bIndicaDescuentoItem() As String

        <Description("vcMontoDescuentoItem")>
        Public Property vcMontoDescuentoItem() As String
        ''' <summary>
        ''' The second and third tax slots repeat the first slot's code, name, international code
        ''' and amount fields with a numeric suffix; vcMontoTributoLinea2 above is a separate
        ''' property from vcMontoTributo2 here.
        ''' </summary>
        <Description("cCodigoTributo2")>
        Public Property cCodigoTributo2() As String

        <Description("cNombreTributo2")>
        Public Property cNombreTributo2() As String

        <Description("cCodigoTributo3")>
        Public Property cCodigoTributo3() As String

        <Description("cNombreTributo3")>
        Public Property cNombreTributo3() As String

        <Description("cCodigoTributoInternacional2")>
        Public Property cCodigoTributoInternacional2() As String

        <Description("vcMontoTributo2")>
        Public Property vcMontoTributo2() As String

        <Description("cCodigoTributoInternacional3")>
        Public Property cCodigoTributoInternacional3() As String

        <Description("vcMontoTributo3")>
        Public Property vcMontoTributo3() As String

    End Class
End Class
