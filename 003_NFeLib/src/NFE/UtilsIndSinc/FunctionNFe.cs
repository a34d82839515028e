using System;
using System.Globalization;
using System.Xml;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;

namespace NFeLib.NFE.UtilsIndSinc
{
    /// <summary>
    /// The helpers of the NF-e classes that Funcoes1 does not hold.
    /// </summary>
    public static class FunctionNFe
    {
        /// <summary>
        /// Rounds to the given decimal places and keeps exactly that many, so 10.5 with 2 is
        /// written 10.50 as the layout asks.
        /// </summary>
        public static decimal RoundDecimal(decimal valor, int casas)
        {
            return decimal.Parse(Math.Round(valor, casas).ToString("F" + casas, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture);
        }

        public static decimal? RoundDecimal(decimal? valor, int casas)
        {
            return valor.HasValue ? RoundDecimal(valor.Value, casas) : (decimal?)null;
        }

        /// <summary>
        /// procEventoNFe: the signed evento (alone or the first of a batch) followed by the
        /// authority's retEvento.
        /// </summary>
        public static XmlDocument XmlEventoProcessado(string versao, XmlDocument xmlEventoAssinado, retEvento retEvento)
        {
            XmlDocument doc = Funcoes1.Serialize1(new procEventoNFe { versao = versao });
            XmlNode evento = xmlEventoAssinado.GetElementsByTagName("evento", "http://www.portalfiscal.inf.br/nfe")[0];
            doc.DocumentElement.AppendChild(doc.ImportNode(evento, true));
            doc.DocumentElement.AppendChild(doc.ImportNode(Funcoes1.Serialize1(retEvento).DocumentElement, true));
            return doc;
        }
    }
}
