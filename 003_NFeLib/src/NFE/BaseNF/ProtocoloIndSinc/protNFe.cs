/*
 * Wraps one infProt under a root element with a versao attribute. The constructor creates the
 * infProt up front so callers can set its fields without a null check, though the setter still
 * accepts null.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.ProtocoloIndSinc;
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "protNFe", DataType = "string")]
public class protNFe
{

    private string m_versao;

    private infProt m_infProt;

    public protNFe()
    {
        infProt = new infProt();
    }


    [XmlAttribute]
    public string versao
    {
        get
        {
            return m_versao;
        }

        set
        {
            m_versao = value;
        }
    }

    public infProt infProt
    {
        get
        {
            return m_infProt;
        }

        set
        {
            m_infProt = value;
        }
    }
}
