/*
 * Defines the consSitNFe root element, carrying versao as an attribute and tpAmb, xServ and chNFe
 * as elements.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "consSitNFe", DataType = "string")]

public class consSitNFe
{

    private string m_versao;

    private string m_tpAmb;

    private string m_xServ;

    private string m_chNFe;

    /// <summary>
    /// xServ is preset to "CONSULTAR", so callers only need to set tpAmb, chNFe and versao;
    /// assigning xServ afterwards replaces it.
    /// </summary>
    public consSitNFe() => xServ = "CONSULTAR";


    [XmlAttribute]
    public string versao
    {
        get => m_versao;
        set => m_versao = value;
    }


    public string tpAmb
    {
        get => m_tpAmb;
        set => m_tpAmb = value;
    }


    public string xServ
    {
        get => m_xServ;
        set => m_xServ = value;
    }


    public string chNFe
    {
        get => m_chNFe;
        set => m_chNFe = value;
    }
}
