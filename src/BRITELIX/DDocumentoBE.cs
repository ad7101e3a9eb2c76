/*
 * Entity for one line item of a document, linked to its document through IDDocumento, with order,
 * description, unit, quantity, prices, discount data and up to three sets of tax fields. Every
 * amount and quantity is held as a string, so callers parse and format values themselves and no
 * arithmetic happens here. The constructor sets both ids to -1 and all 26 string fields to empty,
 * so an unfilled field reads as empty rather than null.
 */
namespace BRITELIX
{
    public class DDocumentoBE : BaseBE
    {
        /// <summary>
        /// IDDetalle and IDDocumento start at -1, and a line built in memory keeps -1 until a
        /// caller assigns the real id.
        /// </summary>
        private int _IDDetalle;
        [System.ComponentModel.Description("IDDetalle")]
        public int IDDetalle { get { return _IDDetalle; } set { _IDDetalle = value; } }

        private int _IDDocumento;
        [System.ComponentModel.Description("IDDocumento")]
        public int IDDocumento { get { return _IDDocumento; } set { _IDDocumento = value; } }

        /// <summary>
        /// cOrdenItem is a string, so sorting lines by it compares text: "10" sorts before "2"
        /// unless callers pad it or parse it to a number first.
        /// </summary>
        private string _cOrdenItem;
        [System.ComponentModel.Description("cOrdenItem")]
        public string cOrdenItem { get { return _cOrdenItem; } set { _cOrdenItem = value; } }

        private string _vcDescripcionItem;
        [System.ComponentModel.Description("vcDescripcionItem")]
        public string vcDescripcionItem { get { return _vcDescripcionItem; } set { _vcDescripcionItem = value; } }

        private string _cUnidadMedida;
        [System.ComponentModel.Description("cUnidadMedida")]
        public string cUnidadMedida { get { return _cUnidadMedida; } set { _cUnidadMedida = value; } }

        /// <summary>
        /// Unit value, quantity and sale values are strings; for example a quantity "3" and a unit
        /// value "10.50" must both be parsed before multiplying, and the parse must match the
        /// decimal separator the text uses.
        /// </summary>
        private string _vcValorUnitario;
        [System.ComponentModel.Description("vcValorUnitario")]
        public string vcValorUnitario { get { return _vcValorUnitario; } set { _vcValorUnitario = value; } }

        private string _vcCantidadItem;
        [System.ComponentModel.Description("vcCantidadItem")]
        public string vcCantidadItem { get { return _vcCantidadItem; } set { _vcCantidadItem = value; } }

        private string _vcValorVentaUnitarioSigv;
        [System.ComponentModel.Description("vcValorVentaUnitarioSigv")]
        public string vcValorVentaUnitarioSigv { get { return _vcValorVentaUnitarioSigv; } set { _vcValorVentaUnitarioSigv = value; } }

        private string _cTipoPrecio;
        [System.ComponentModel.Description("cTipoPrecio")]
        public string cTipoPrecio { get { return _cTipoPrecio; } set { _cTipoPrecio = value; } }

        private string _vcValorVentaItemCigv;
        [System.ComponentModel.Description("vcValorVentaItemCigv")]
        public string vcValorVentaItemCigv { get { return _vcValorVentaItemCigv; } set { _vcValorVentaItemCigv = value; } }

        /// <summary>
        /// Together with the unsuffixed cCodigoTributo, cNombreTributo and
        /// cCodigoTributoInternacional below, this forms the first set of tax fields; the second
        /// and third sets follow with names ending in 2 and 3.
        /// </summary>
        private string _vcMontoTributoLinea;
        [System.ComponentModel.Description("vcMontoTributoLinea")]
        public string vcMontoTributoLinea { get { return _vcMontoTributoLinea; } set { _vcMontoTributoLinea = value; } }

        //PAra agregar varios tributos por ITEM
        private string _vcMontoTributoLinea2;
        /// <summary>
        /// vcMontoTributoLinea2 and vcMontoTributo2 further down are separate fields with no link
        /// between them; assigning one leaves the other unchanged.
        /// </summary>
        [System.ComponentModel.Description("vcMontoTributoLinea2")]
        public string vcMontoTributoLinea2 { get { return _vcMontoTributoLinea2; } set { _vcMontoTributoLinea2 = value; } }

        private string _cCodigoRazonTributo;
        [System.ComponentModel.Description("cCodigoRazonTributo")]
        public string cCodigoRazonTributo { get { return _cCodigoRazonTributo; } set { _cCodigoRazonTributo = value; } }

        private string _cCodigoTributo;
        [System.ComponentModel.Description("cCodigoTributo")]
        public string cCodigoTributo { get { return _cCodigoTributo; } set { _cCodigoTributo = value; } }

        private string _cNombreTributo;
        [System.ComponentModel.Description("cNombreTributo")]
        public string cNombreTributo { get { return _cNombreTributo; } set { _cNombreTributo = value; } }

        private string _cCodigoTributoInternacional;
        [System.ComponentModel.Description("cCodigoTributoInternacional")]
        public string cCodigoTributoInternacional { get { return _cCodigoTributoInternacional; } set { _cCodigoTributoInternacional = value; } }

        /// <summary>
        /// From here on the properties carry CategoryAttribute instead of DescriptionAttribute, so
        /// code that reads a property's Description finds none on them; the category text repeats
        /// the property name.
        /// </summary>
        private string _bIndicaDescuentoItem;
        [System.ComponentModel.Category("bIndicaDescuentoItem")]
        public string bIndicaDescuentoItem { get { return _bIndicaDescuentoItem; } set { _bIndicaDescuentoItem = value; } }

        /// <summary>
        /// Nothing ties this amount to bIndicaDescuentoItem, so a discount amount can be set while
        /// the flag stays empty, or the reverse.
        /// </summary>
        private string _vcMontoDescuentoItem;
        [System.ComponentModel.Category("vcMontoDescuentoItem")]
        public string vcMontoDescuentoItem { get { return _vcMontoDescuentoItem; } set { _vcMontoDescuentoItem = value; } }

        /// <summary>
        /// cTipoDocumentoEmisor and cNumeroDocumento are stored on each line item as independent
        /// strings.
        /// </summary>
        private string _cTipoDocumentoEmisor;
        [System.ComponentModel.Category("cTipoDocumentoEmisor")]
        public string cTipoDocumentoEmisor { get { return _cTipoDocumentoEmisor; } set { _cTipoDocumentoEmisor = value; } }

        private string _cNumeroDocumento;
        [System.ComponentModel.Category("cNumeroDocumento")]
        public string cNumeroDocumento { get { return _cNumeroDocumento; } set { _cNumeroDocumento = value; } }

        //PAra agregar varios tributos por ITEM
        private string _cCodigoTributo2;
        /// <summary>
        /// Second and third tax sets; each set's code, name, international code and amount are
        /// independent strings, and after construction an unused set holds empty strings.
        /// </summary>
        [System.ComponentModel.Category("cCodigoTributo2")]
        public string cCodigoTributo2 { get { return _cCodigoTributo2; } set { _cCodigoTributo2 = value; } }

        private string _cNombreTributo2;
        [System.ComponentModel.Category("cNombreTributo2")]
        public string cNombreTributo2 { get { return _cNombreTributo2; } set { _cNombreTributo2 = value; } }

        private string _cCodigoTributo3;
        [System.ComponentModel.Category("cCodigoTributo3")]
        public string cCodigoTributo3 { get { return _cCodigoTributo3; } set { _cCodigoTributo3 = value; } }

        private string _cNombreTributo3;
        [System.ComponentModel.Category("cNombreTributo3")]
        public string cNombreTributo3 { get { return _cNombreTributo3; } set { _cNombreTributo3 = value; } }

        //PAra agregar varios tributos por ITEM
        private string _cCodigoTributoInternacional2;
        [System.ComponentModel.Category("cCodigoTributoInternacional2")]
        public string cCodigoTributoInternacional2 { get { return _cCodigoTributoInternacional2; } set { _cCodigoTributoInternacional2 = value; } }

        private string _vcMontoTributo2;
        [System.ComponentModel.Category("vcMontoTributo2")]
        public string vcMontoTributo2 { get { return _vcMontoTributo2; } set { _vcMontoTributo2 = value; } }

        private string _cCodigoTributoInternacional3;
        [System.ComponentModel.Category("cCodigoTributoInternacional3")]
        public string cCodigoTributoInternacional3 { get { return _cCodigoTributoInternacional3; } set { _cCodigoTributoInternacional3 = value; } }

        private string _vcMontoTributo3;
        [System.ComponentModel.Category("vcMontoTributo3")]
        public string vcMontoTributo3 { get { return _vcMontoTributo3; } set { _vcMontoTributo3 = value; } }

        /// <summary>
        /// The order of assignments has no effect, as none of them reads another field.
        /// </summary>
        public DDocumentoBE()
        {
            _cCodigoTributo2 = string.Empty;
            _cNombreTributo2 = string.Empty;
            _cCodigoTributo3 = string.Empty;
            _cNombreTributo3 = string.Empty;
            _cCodigoTributoInternacional2 = string.Empty;
            _vcMontoTributo2 = string.Empty;
            _cCodigoTributoInternacional3 = string.Empty;
            _vcMontoTributo3 = string.Empty;
            _cTipoDocumentoEmisor = string.Empty;
            _cNumeroDocumento = string.Empty;

            _IDDetalle = -1;
            _IDDocumento = -1;
            _cOrdenItem = string.Empty;
            _vcDescripcionItem = string.Empty;
            _cUnidadMedida = string.Empty;
            _vcValorUnitario = string.Empty;
            _vcCantidadItem = string.Empty;
            _vcValorVentaUnitarioSigv = string.Empty;
            _cTipoPrecio = string.Empty;
            _vcValorVentaItemCigv = string.Empty;
            _vcMontoTributoLinea = string.Empty;
            _vcMontoTributoLinea2 = string.Empty;
            _cCodigoRazonTributo = string.Empty;
            _cCodigoTributo = string.Empty;
            _cNombreTributo = string.Empty;
            _cCodigoTributoInternacional = string.Empty;
            _bIndicaDescuentoItem = string.Empty;
            _vcMontoDescuentoItem = string.Empty;
        }
    }
}
