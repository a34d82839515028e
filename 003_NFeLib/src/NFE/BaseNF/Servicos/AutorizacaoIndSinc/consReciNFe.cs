/*
 * Defines the consReciNFe root element with versao as an attribute and tpAmb and nRec as child
 * elements. There is no constructor or validation, so all three start null, and a serializer omits
 * whichever ones the caller never sets.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "consReciNFe", DataType = "string")]
public class consReciNFe
{

    private string m_versao;

    private string m_tpAmb;

    private string m_nRec;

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

    public string tpAmb
    {
        get
        {
            return m_tpAmb;
        }

        set
        {
            m_tpAmb = value;
        }
    }
    public string nRec
    {
        get
        {
            return m_nRec;
        }

        set
        {
            m_nRec = value;
        }
    }

}
