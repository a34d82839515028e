/*
 * Defines the root NFe element, which holds the invoice data infNFe, the optional supplement
 * infNFeSupl and the XML signature. The first two are bound to the portalfiscal nfe namespace,
 * while Signature uses the W3C xmldsig namespace.
 */
using NFeLib.NFE.BaseNF.AssinaturaDigIndSinc;
using NFeLib.NFE.BaseNF.InformacoesIndSinc;
 
namespace NFeLib.NFE.BaseNFIndSinc 
{
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe")]
    public class NFe
	{
		private infNFe m_infNFe;
		private infNFeSupl m_infNFeSupl;
		private Signature m_Signature;

        [System.Xml.Serialization.XmlElementAttribute(Namespace = "http://www.portalfiscal.inf.br/nfe")]
        public infNFe infNFe
        {
            get { return m_infNFe; }
            set { m_infNFe = value; }
        }

        [System.Xml.Serialization.XmlElementAttribute(Namespace = "http://www.portalfiscal.inf.br/nfe")]
        public infNFeSupl infNFeSupl
        {
            get { return m_infNFeSupl; }
            set { m_infNFeSupl = value; }
        }

        /// <summary>
        /// The signature elements belong to the xmldsig namespace, not the nfe one, so this element
        /// is written with that namespace.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute(Namespace = "http://www.w3.org/2000/09/xmldsig#")]
        public Signature Signature
        {
            get { return m_Signature; }
            set { m_Signature = value; }
        }

        
        /// <summary>
        /// Only infNFe is created up front; infNFeSupl and Signature stay null until set, and null
        /// members are left out when serialized.
        /// </summary>
        public NFe() : base()
		{
			NFeLib.NFE.BaseNF.InformacoesIndSinc.infNFe l_infNFe;
			l_infNFe = new NFeLib.NFE.BaseNF.InformacoesIndSinc.infNFe();
			infNFe = l_infNFe;
		}
	}
}
