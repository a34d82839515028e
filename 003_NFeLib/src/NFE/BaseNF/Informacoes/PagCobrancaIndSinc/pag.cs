using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc
{
    /// <summary>YA01: as formas de pagamento e o troco</summary>
    public class pag
    {
        [XmlElement("detPag")]
        public List<detPag> detPag { get; set; }
        public decimal? vTroco { get; set; }
        public bool ShouldSerializevTroco() { return vTroco.HasValue; }
    }
}
