/*
 * Invoice totals written as one group. Every property is a non-nullable decimal, so each element
 * is always written and an unset total goes out as 0. Nothing here adds up the items; the caller
 * sets each value.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TotaisIndSinc
{
    /// <summary>W02: totais referentes ao ICMS. The property order is the element order of the layout.</summary>
    public class ICMSTot
    {
        public decimal vBC { get; set; }
        public decimal vICMS { get; set; }
        public decimal vICMSDeson { get; set; }
        public decimal vFCP { get; set; }
        public decimal vBCST { get; set; }
        public decimal vST { get; set; }
        public decimal vFCPST { get; set; }
        public decimal vFCPSTRet { get; set; }
        /// <summary>
        /// Sum of the products' values, kept apart from freight, insurance, discount and other
        /// charges below.
        /// </summary>
        public decimal vProd { get; set; }
        public decimal vFrete { get; set; }
        public decimal vSeg { get; set; }
        public decimal vDesc { get; set; }
        public decimal vII { get; set; }
        public decimal vIPI { get; set; }
        public decimal vIPIDevol { get; set; }
        public decimal vPIS { get; set; }
        public decimal vCOFINS { get; set; }
        public decimal vOutro { get; set; }
        /// <summary>
        /// The document's final value; the caller must keep it consistent with the other totals,
        /// since this class does not check them.
        /// </summary>
        public decimal vNF { get; set; }
        public decimal vTotTrib { get; set; }
    }
}
