/*
 * Pairs a code with its description text; the constructor sets both to String.Empty so neither
 * reads as null until a setter assigns one, and the class adds no behavior beyond BaseBE.
 */
using System;
using System.ComponentModel;
namespace BRITELIX
{
public class LMensajeErrorBE: BRITELIX.BaseBE
{
	private System.String _cCodigo;
	[Description("cCodigo")]
	public System.String cCodigo {
		get{ return _cCodigo;}
		set{ _cCodigo= value;}
	}
	private System.String _vcDescripcion;
	[Description("vcDescripcion")]
	public System.String vcDescripcion {
		get{ return _vcDescripcion;}
		set{ _vcDescripcion= value;}
	}

    public LMensajeErrorBE()
    {
        this._cCodigo=String.Empty;
        this._vcDescripcion=String.Empty;
    }
}
}
