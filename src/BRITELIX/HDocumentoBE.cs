/*
 * Holds one document record as a property bag: identifiers, issuer and acquirer fields, amount
 * codes and amounts, status and response fields, three timestamps and four binary payloads. Every
 * property is a plain field-backed get/set with no validation, so values pass through unchanged
 * and callers own all parsing and consistency checks. The constructor seeds every string with
 * String.Empty, the integer ID with -1, the timestamps with DateTime.MinValue and the decimal with
 * zero. That leaves the byte array properties as the only ones that start out null. Each property
 * carries a Description attribute, readable through System.ComponentModel type descriptors.
 */
using System;
using System.ComponentModel;
namespace BRITELIX
{
/// <summary>
/// Adds only data to BaseBE: no property here raises change notifications, trims or checks its
/// value, so an assignment of null is stored as is and later reads return null instead of the
/// constructor's String.Empty.
/// </summary>
public class HDocumentoBE: BRITELIX.BaseBE
{
	/// <summary>
	/// Starts at -1 from the constructor, so a freshly built instance never carries 0 or any other
	/// real-looking ID until one is assigned.
	/// </summary>
	private System.Int32 _IDDocumento;
	/// <summary>
	/// Each Description string repeats its property's own name, so code that reads descriptors
	/// through TypeDescriptor gets the same text back as the property name, except for the four
	/// byte array properties whose descriptions differ.
	/// </summary>
	[Description("IDDocumento")]
	public System.Int32 IDDocumento {
		get{ return _IDDocumento;}
		set{ _IDDocumento= value;}
	}
	/// <summary>
	/// Kept as text rather than DateTime, unlike the dtFecha properties below, so no date format is
	/// enforced here and an empty string is the unset value.
	/// </summary>
	private System.String _cFechaEmision;
	[Description("cFechaEmision")]
	public System.String cFechaEmision {
		get{ return _cFechaEmision;}
		set{ _cFechaEmision= value;}
	}
	private System.String _vcFirmaDigital;
	[Description("vcFirmaDigital")]
	public System.String vcFirmaDigital {
		get{ return _vcFirmaDigital;}
		set{ _vcFirmaDigital= value;}
	}
	private System.String _vcFR_SIG;
	[Description("vcFR_SIG")]
	public System.String vcFR_SIG {
		get{ return _vcFR_SIG;}
		set{ _vcFR_SIG= value;}
	}
	private System.String _vcRazonSocialEmisor;
	[Description("vcRazonSocialEmisor")]
	public System.String vcRazonSocialEmisor {
		get{ return _vcRazonSocialEmisor;}
		set{ _vcRazonSocialEmisor= value;}
	}
	private System.String _vcNombreComercialEmisor;
	[Description("vcNombreComercialEmisor")]
	public System.String vcNombreComercialEmisor {
		get{ return _vcNombreComercialEmisor;}
		set{ _vcNombreComercialEmisor= value;}
	}
	private System.String _cRucEmisor;
	[Description("cRucEmisor")]
	public System.String cRucEmisor {
		get{ return _cRucEmisor;}
		set{ _cRucEmisor= value;}
	}
	private System.String _cTipoDocumentoEmisor;
	[Description("cTipoDocumentoEmisor")]
	public System.String cTipoDocumentoEmisor {
		get{ return _cTipoDocumentoEmisor;}
		set{ _cTipoDocumentoEmisor= value;}
	}
	private System.String _cNumeroDocumento;
	[Description("cNumeroDocumento")]
	public System.String cNumeroDocumento {
		get{ return _cNumeroDocumento;}
		set{ _cNumeroDocumento= value;}
	}
	private System.String _cCodigoTipoNota;
	[Description("cCodigoTipoNota")]
	public System.String cCodigoTipoNota {
		get{ return _cCodigoTipoNota;}
		set{ _cCodigoTipoNota= value;}
	}
	private System.String _vcRucAdquiriente;
	[Description("vcRucAdquiriente")]
	public System.String vcRucAdquiriente {
		get{ return _vcRucAdquiriente;}
		set{ _vcRucAdquiriente= value;}
	}
	private System.String _cTipoDocumentoAdquiriente;
	[Description("cTipoDocumentoAdquiriente")]
	public System.String cTipoDocumentoAdquiriente {
		get{ return _cTipoDocumentoAdquiriente;}
		set{ _cTipoDocumentoAdquiriente= value;}
	}
	private System.String _vcRazonSocialAdquiriente;
	[Description("vcRazonSocialAdquiriente")]
	public System.String vcRazonSocialAdquiriente {
		get{ return _vcRazonSocialAdquiriente;}
		set{ _vcRazonSocialAdquiriente= value;}
	}
	private System.String _vcMotivoSustento;
	[Description("vcMotivoSustento")]
	public System.String vcMotivoSustento {
		get{ return _vcMotivoSustento;}
		set{ _vcMotivoSustento= value;}
	}
	/// <summary>
	/// Each amount appears as a pair of strings, a type code here and the amount itself in the
	/// following property; both are plain text, so no numeric parsing, rounding or sign check
	/// happens in this class.
	/// </summary>
	private System.String _cCodigoTipoMontoGravado;
	[Description("cCodigoTipoMontoGravado")]
	public System.String cCodigoTipoMontoGravado {
		get{ return _cCodigoTipoMontoGravado;}
		set{ _cCodigoTipoMontoGravado= value;}
	}
	private System.String _vcMontoGravado;
	[Description("vcMontoGravado")]
	public System.String vcMontoGravado {
		get{ return _vcMontoGravado;}
		set{ _vcMontoGravado= value;}
	}
	private System.String _cCodigoTipoMontoInafecto;
	[Description("cCodigoTipoMontoInafecto")]
	public System.String cCodigoTipoMontoInafecto {
		get{ return _cCodigoTipoMontoInafecto;}
		set{ _cCodigoTipoMontoInafecto= value;}
	}
	private System.String _vcMontoInafecto;
	[Description("vcMontoInafecto")]
	public System.String vcMontoInafecto {
		get{ return _vcMontoInafecto;}
		set{ _vcMontoInafecto= value;}
	}
	private System.String _cCodigoTipoMontoExonerado;
	[Description("cCodigoTipoMontoExonerado")]
	public System.String cCodigoTipoMontoExonerado {
		get{ return _cCodigoTipoMontoExonerado;}
		set{ _cCodigoTipoMontoExonerado= value;}
	}
	private System.String _vcMontoExonerado;
	[Description("vcMontoExonerado")]
	public System.String vcMontoExonerado {
		get{ return _vcMontoExonerado;}
		set{ _vcMontoExonerado= value;}
	}
	private System.String _cCodigoTipoMontoGratuito;
	[Description("cCodigoTipoMontoGratuito")]
	public System.String cCodigoTipoMontoGratuito {
		get{ return _cCodigoTipoMontoGratuito;}
		set{ _cCodigoTipoMontoGratuito= value;}
	}
	private System.String _vcMontoGratuito;
	[Description("vcMontoGratuito")]
	public System.String vcMontoGratuito {
		get{ return _vcMontoGratuito;}
		set{ _vcMontoGratuito= value;}
	}
	/// <summary>
	/// Stored independently of the individual amounts; nothing here computes it from them or checks
	/// that they add up.
	/// </summary>
	private System.String _vcImporteTotal;
	[Description("vcImporteTotal")]
	public System.String vcImporteTotal {
		get{ return _vcImporteTotal;}
		set{ _vcImporteTotal= value;}
	}
	private System.String _vcSerieNumeroDocumentoModifica;
	[Description("vcSerieNumeroDocumentoModifica")]
	public System.String vcSerieNumeroDocumentoModifica {
		get{ return _vcSerieNumeroDocumentoModifica;}
		set{ _vcSerieNumeroDocumentoModifica= value;}
	}
	private System.String _vcTipoDocumentoModifica;
	[Description("vcTipoDocumentoModifica")]
	public System.String vcTipoDocumentoModifica {
		get{ return _vcTipoDocumentoModifica;}
		set{ _vcTipoDocumentoModifica= value;}
	}
	private System.String _cTipoMoneda;
	[Description("cTipoMoneda")]
	public System.String cTipoMoneda {
		get{ return _cTipoMoneda;}
		set{ _cTipoMoneda= value;}
	}
	private System.String _cVersionUBL;
	[Description("cVersionUBL")]
	public System.String cVersionUBL {
		get{ return _cVersionUBL;}
		set{ _cVersionUBL= value;}
	}
	private System.String _cVersionEstructuraDocumento;
	[Description("cVersionEstructuraDocumento")]
	public System.String cVersionEstructuraDocumento {
		get{ return _cVersionEstructuraDocumento;}
		set{ _cVersionEstructuraDocumento= value;}
	}
	private System.String _cEstado;
	[Description("cEstado")]
	public System.String cEstado {
		get{ return _cEstado;}
		set{ _cEstado= value;}
	}
	private System.String _cCodigoRespuesta;
	[Description("cCodigoRespuesta")]
	public System.String cCodigoRespuesta {
		get{ return _cCodigoRespuesta;}
		set{ _cCodigoRespuesta= value;}
	}
	private System.String _vcMensajeRespuesta;
	[Description("vcMensajeRespuesta")]
	public System.String vcMensajeRespuesta {
		get{ return _vcMensajeRespuesta;}
		set{ _vcMensajeRespuesta= value;}
	}
	/// <summary>
	/// DateTime is a value type and cannot be null, so the constructor uses DateTime.MinValue as
	/// the unset marker; callers test against MinValue to tell whether a date was ever assigned.
	/// </summary>
	private System.DateTime _dtFechaCreacion;
    [Description("dtFechaCreacion")]
    [Category("FECHA")]
	public System.DateTime dtFechaCreacion {
		get{ return _dtFechaCreacion;}
		set{ _dtFechaCreacion= value;}
	}
	private System.DateTime _dtFechaProceso;
    [Description("dtFechaProceso")]
    [Category("FECHA")]
	public System.DateTime dtFechaProceso {
		get{ return _dtFechaProceso;}
		set{ _dtFechaProceso= value;}
	}
	private System.DateTime _dtFechaEnvioEMail;
    [Description("dtFechaEnvioEMail")]
    [Category("FECHA")]
	public System.DateTime dtFechaEnvioEMail {
		get{ return _dtFechaEnvioEMail;}
		set{ _dtFechaEnvioEMail= value;}
	}
    /// <summary>
    /// Two free text bounds with no relation enforced between them; an empty string is the default
    /// for both, and nothing checks that the first sorts before the second.
    /// </summary>
    private System.String _vcDesde;
    [Description("vcDesde")]
    public System.String vcDesde
    {
        get { return _vcDesde; }
        set { _vcDesde = value; }
    }
    private System.String _vcHasta;
    [Description("vcHasta")]
    public System.String vcHasta
    {
        get { return _vcHasta; }
        set { _vcHasta = value; }
    }
    private System.String _vcNomArchivo;
    [Description("vcNomArchivo")]
    public System.String vcNomArchivo
    {
        get { return _vcNomArchivo; }
        set { _vcNomArchivo = value; }
    }
    private System.String _cEstadoArchivo;
    [Description("cEstadoArchivo")]
    public System.String cEstadoArchivo
    {
        get { return _cEstadoArchivo; }
        set { _cEstadoArchivo = value; }
    }
    /// <summary>
    /// Declared with the string keyword instead of System.String; both name the same type, so this
    /// property behaves exactly like the others.
    /// </summary>
    private string _cCodigoResultado;
    [Description("cCodigoResultado")]
    public string cCodigoResultado
    {
        get { return _cCodigoResultado; }
        set { _cCodigoResultado = value; }
    }
    private System.String _vcDetalleResultado;
    [Description("vcDetalleResultado")]
    public System.String vcDetalleResultado
    {
        get { return _vcDetalleResultado; }
        set { _vcDetalleResultado = value; }
    }
    private System.String _vcDireccionAdquiriente;
    [Description("vcDireccionAdquiriente")]
    public System.String vcDireccionAdquiriente
    {
        get { return _vcDireccionAdquiriente; }
        set { _vcDireccionAdquiriente = value; }
    }
    private System.String _vcOtrosCargos;
    [Description("vcOtrosCargos")]
    public System.String vcOtrosCargos
    {
        get { return _vcOtrosCargos; }
        set { _vcOtrosCargos = value; }

    }
    private System.String _cCodigoTipoMontoDescuento;
    [Description("cCodigoTipoMontoDescuento")]
    public System.String cCodigoTipoMontoDescuento
    {
        get { return _cCodigoTipoMontoDescuento; }
        set { _cCodigoTipoMontoDescuento = value; }
    }
    private System.String _vcMontoDescuento;
    [Description("vcMontoDescuento")]
    public System.String vcMontoDescuento
    {
        get { return _vcMontoDescuento; }
        set { _vcMontoDescuento = value; }
    }
    private System.String _cUbigeo;
    [Description("cUbigeo")]
    public System.String cUbigeo
    {
        get { return _cUbigeo; }
        set { _cUbigeo = value; }
    }
    private System.String _cCorreo;
    [Description("cCorreo")]
    public System.String cCorreo
    {
        get { return _cCorreo; }
        set { _cCorreo = value; }
    }
    /// <summary>
    /// Not set by the constructor, so this and the other three byte array properties default to
    /// null until assigned; callers must check for null before reading their length.
    /// </summary>
    private byte[] _ArchivoZIP;
    [Description("archivo zip")]
    public byte[] ArchivoZIP
    {
        // Returns the stored array reference itself, so a caller that changes elements of the
        // returned array changes the contents held by this instance as well.
        get { return _ArchivoZIP; }
        set { _ArchivoZIP = value; }
    }
    private byte[] _ArchivoCDR;
    [Description("archivo cdr")]
    public byte[] ArchivoCDR
    {
        get { return _ArchivoCDR; }
        set { _ArchivoCDR = value; }
    }
    private byte[] _ArchivoXML;
    [Description("archivo xml")]
    public byte[] ArchivoXML
    {
        get { return _ArchivoXML; }
        set { _ArchivoXML = value; }
    }
    private byte[] _ArchivoPDF;
    [Description("archivo pdf")]
    public byte[] ArchivoPDF
    {
        get { return _ArchivoPDF; }
        set { _ArchivoPDF = value; }
    }

    /// <summary>
    /// Initializes every string field to String.Empty so readers can call string members without
    /// null checks until something assigns null through a setter.
    /// </summary>
    public HDocumentoBE()
    {
        // These two fields are declared after the constructor; C# fields exist for the whole
        // instance regardless of their position in the class, so assigning them here is valid.
        this._Cadena = String.Empty;
        this._nTipCam = (decimal)0;
        this._cCorreo = String.Empty;
        this._cUbigeo = String.Empty;
        this._vcMontoDescuento = String.Empty;
        this._cCodigoTipoMontoDescuento = String.Empty;
        this._vcOtrosCargos = String.Empty;
        this._vcDireccionAdquiriente = String.Empty;
        this._vcNomArchivo = String.Empty;
        this._cEstadoArchivo = String.Empty;
        this._cCodigoResultado = String.Empty;
        this._vcDetalleResultado = String.Empty;
        this._vcDesde = String.Empty;
        this._vcHasta = String.Empty;
        // Matches the -1 convention also used by RDocumentoBE for its integer ID.
        this._IDDocumento =-1;
        this._cFechaEmision=String.Empty;
        this._vcFirmaDigital=String.Empty;
        this._vcFR_SIG=String.Empty;
        this._vcRazonSocialEmisor=String.Empty;
        this._vcNombreComercialEmisor=String.Empty;
        this._cRucEmisor=String.Empty;
        this._cTipoDocumentoEmisor=String.Empty;
        this._cNumeroDocumento=String.Empty;
        this._cCodigoTipoNota=String.Empty;
        this._vcRucAdquiriente=String.Empty;
        this._cTipoDocumentoAdquiriente=String.Empty;
        this._vcRazonSocialAdquiriente=String.Empty;
        this._vcMotivoSustento=String.Empty;
        this._cCodigoTipoMontoGravado=String.Empty;
        this._vcMontoGravado=String.Empty;
        this._cCodigoTipoMontoInafecto=String.Empty;
        this._vcMontoInafecto=String.Empty;
        this._cCodigoTipoMontoExonerado=String.Empty;
        this._vcMontoExonerado=String.Empty;
        this._cCodigoTipoMontoGratuito=String.Empty;
        this._vcMontoGratuito=String.Empty;
        this._vcImporteTotal=String.Empty;
        this._vcSerieNumeroDocumentoModifica=String.Empty;
        this._vcTipoDocumentoModifica=String.Empty;
        this._cTipoMoneda=String.Empty;
        this._cVersionUBL=String.Empty;
        this._cVersionEstructuraDocumento=String.Empty;
        this._cEstado=String.Empty;
        this._cCodigoRespuesta=String.Empty;
        this._vcMensajeRespuesta=String.Empty;
        // Same MinValue sentinel for all three timestamps; no date comparison or conversion
        // happens in this class.
        this._dtFechaCreacion=System.DateTime.MinValue;
        this._dtFechaProceso=System.DateTime.MinValue;
        this._dtFechaEnvioEMail=System.DateTime.MinValue;
    }
    private string _Cadena;

    [Description("Cadena")]
    public string Cadena
    {
        get { return _Cadena; }
        set { _Cadena = value; }
    }
    /// <summary>
    /// Starts at zero through the constructor's explicit cast; this is the only decimal in the
    /// class, while every other amount above is stored as a string.
    /// </summary>
    private decimal _nTipCam;

    [Description("nTipCam")]
    public decimal nTipCam
    {
        get { return _nTipCam; }
        set { _nTipCam = value; }
    }
}
}
