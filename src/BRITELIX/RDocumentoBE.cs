/*
 * Holds one result record: an integer ID, the issuer's document type and number, a timestamp, a
 * file name, and a code with its description. All properties are plain field-backed get/set with
 * no validation, and the constructor sets strings to String.Empty and the ID to -1.
 */
using System;
using System.ComponentModel;
namespace BRITELIX
{
public class RDocumentoBE : BRITELIX.BaseBE
{
    /// <summary>
    /// Defaults to -1 so an unassigned instance is distinguishable from any non-negative ID.
    /// </summary>
    private int _IDResultado;
    [Description("IDResultado")]
    public int IDResultado
    {
        get { return _IDResultado; }
        set { _IDResultado = value; }
    }

    private string _cTipoDocumentoEmisor;

    [Description("cTipoDocumentoEmisor")]
    public string cTipoDocumentoEmisor
    {
        get { return _cTipoDocumentoEmisor; }
        set { _cTipoDocumentoEmisor = value; }
    }

    private string _cNumeroDocumentoEmisor;

    [Description("cNumeroDocumentoEmisor")]
    public string cNumeroDocumentoEmisor
    {
        get { return _cNumeroDocumentoEmisor; }
        set { _cNumeroDocumentoEmisor = value; }
    }

    /// <summary>
    /// Typed as object and initialized to null, unlike the DateTime timestamps in HDocumentoBE, so
    /// it can hold a DateTime, null or any other value; readers must check for null and cast before
    /// using it as a date.
    /// </summary>
    private object _dtFechaHora;

    [Description("dtFechaHora")]
    [Category("FECHA")]
    public object dtFechaHora
    {
        get { return _dtFechaHora; }
        set { _dtFechaHora = value; }
    }

    private string _vcNombreArchivo;

    [Description("vcNombreArchivo")]
    public string vcNombreArchivo
    {
        get { return _vcNombreArchivo; }
        set { _vcNombreArchivo = value; }
    }

    private string _cCodigo;

    [Description("cCodigo")]
    public string cCodigo
    {
        get { return _cCodigo; }
        set { _cCodigo = value; }
    }

    private string _vcDescripcion;

    [Description("vcDescripcion")]
    public string vcDescripcion
    {
        get { return _vcDescripcion; }
        set { _vcDescripcion = value; }
    }

    public RDocumentoBE()
    {
        this._IDResultado = -1;
        this._cTipoDocumentoEmisor = String.Empty;
        this._cNumeroDocumentoEmisor = String.Empty;
        this._dtFechaHora = null;
        this._vcNombreArchivo = String.Empty;
        this._cCodigo = String.Empty;
        this._vcDescripcion = String.Empty;
    }
}
}
