/*
 * Property holders for an item's PIS, parallel to the COFINS groups. Each class maps to the layout
 * group named in its summary and is written by XmlSerializer in declaration order, with no
 * calculation here.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>Q02: PIS tributado pela alíquota</summary>
    public class PISAliq
    {
        /// <summary>
        /// A string, so a leading zero of the code is kept.
        /// </summary>
        public string CST { get; set; }
        public decimal vBC { get; set; }
        public decimal pPIS { get; set; }
        public decimal vPIS { get; set; }
    }

    /// <summary>Q03: PIS tributado por quantidade</summary>
    public class PISQtde
    {
        /// <summary>
        /// By quantity: qBCProd is the base and vAliqProd replaces the percentage pPIS.
        /// </summary>
        public string CST { get; set; }
        public decimal qBCProd { get; set; }
        public decimal vAliqProd { get; set; }
        public decimal vPIS { get; set; }
    }

    /// <summary>Q05: PIS outras operações</summary>
    public class PISOutr
    {
        public string CST { get; set; }
        public decimal vBC { get; set; }
        public decimal pPIS { get; set; }
        public decimal vPIS { get; set; }
    }

    /// <summary>R01: PIS substituição tributária</summary>
    public class PISST
    {
        /// <summary>
        /// The only PIS group without a CST.
        /// </summary>
        public decimal vBC { get; set; }
        public decimal pPIS { get; set; }
        public decimal vPIS { get; set; }
    }
}
