/*
 * Defines the processed-invoice wrapper nfeProc, which pairs the signed NFe with its protNFe
 * authorization protocol under a versao attribute.
 */
using NFeLib.NFE.BaseNF.ProtocoloIndSinc;

namespace NFeLib.NFE.BaseNFIndSinc
{

    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "nfeProc", DataType = "string")]
    public class nfeProc
    {
        private string m_versao;
        private NFe m_NFe;
        private NFeLib.NFE.BaseNF.ProtocoloIndSinc.protNFe m_protNFe;

        [System.Xml.Serialization.XmlAttributeAttribute()]
        public string versao
        {
            get { return m_versao; }
            set { m_versao = value; }
        }

        [System.Xml.Serialization.XmlElementAttribute(Namespace = "http://www.portalfiscal.inf.br/nfe")]
        public NFe NFe
        {
            get { return m_NFe; }
            set { m_NFe = value; }
        }

        public NFeLib.NFE.BaseNF.ProtocoloIndSinc.protNFe protNFe
        {
            get { return m_protNFe; }
            set { m_protNFe = value; }
        }

        /// <summary>
        /// Unlike NFe, this constructor creates no children: NFe and protNFe stay null until
        /// assigned and are omitted from the XML while null.
        /// </summary>
        public nfeProc() : base()
        {

        }
	}
}
