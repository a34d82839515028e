/*
 * An item's taxed IPI. Each ShouldSerialize method is the XmlSerializer hook that omits its
 * element while the nullable value is null, so only the pair that was set gets written.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>O07: IPI tributado, pela alíquota (vBC, pIPI) ou por unidade (qUnid, vUnid)</summary>
    public class IPITrib
    {
        public string CST { get; set; }
        public decimal? vBC { get; set; }
        public bool ShouldSerializevBC() { return vBC.HasValue; }
        public decimal? pIPI { get; set; }
        public bool ShouldSerializepIPI() { return pIPI.HasValue; }
        public decimal? qUnid { get; set; }
        public bool ShouldSerializeqUnid() { return qUnid.HasValue; }
        public decimal? vUnid { get; set; }
        public bool ShouldSerializevUnid() { return vUnid.HasValue; }
        /// <summary>
        /// Not nullable, so it is always written, as 0 when never set.
        /// </summary>
        public decimal vIPI { get; set; }
    }
}
