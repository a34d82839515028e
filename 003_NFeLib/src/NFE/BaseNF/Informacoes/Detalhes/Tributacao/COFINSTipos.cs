/*
 * Plain property holders for an item's COFINS, one class per layout group named in its summary.
 * The caller fills them and XmlSerializer writes them in declaration order. Nothing here computes
 * or checks an amount.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>S02: COFINS tributado pela alíquota</summary>
    public class COFINSAliq
    {
        /// <summary>
        /// CST is a string, so a code with a leading zero keeps it when written.
        /// </summary>
        public string CST { get; set; }
        public decimal vBC { get; set; }
        public decimal pCOFINS { get; set; }
        public decimal vCOFINS { get; set; }
    }

    /// <summary>S03: COFINS tributado por quantidade</summary>
    public class COFINSQtde
    {
        /// <summary>
        /// By quantity: the base is qBCProd instead of vBC, and vAliqProd takes the place of a
        /// percentage.
        /// </summary>
        public string CST { get; set; }
        public decimal qBCProd { get; set; }
        public decimal vAliqProd { get; set; }
        public decimal vCOFINS { get; set; }
    }

    /// <summary>S05: COFINS outras operações</summary>
    public class COFINSOutr
    {
        public string CST { get; set; }
        public decimal vBC { get; set; }
        public decimal pCOFINS { get; set; }
        public decimal vCOFINS { get; set; }
    }

    /// <summary>T01: COFINS substituição tributária</summary>
    public class COFINSST
    {
        /// <summary>
        /// Unlike the other three groups, this one has no CST.
        /// </summary>
        public decimal vBC { get; set; }
        public decimal pCOFINS { get; set; }
        public decimal vCOFINS { get; set; }
    }
}
