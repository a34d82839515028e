/*
 * Models the retConsSitNFe root: a versao attribute, status and key strings, an integer cStat, the
 * nested protNFe and a list of procEventoNFe entries. No constructor is declared, so protNFe and
 * the list start null on a new instance, and callers must check them before use.
 */
using NFeLib.NFE.BaseNF.ProtocoloIndSinc;
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retConsSitNFe", DataType = "string")]
public class retConsSitNFe
{

    private string m_versao;

    private string m_tpAmb;

    private string m_verAplic;

    private int m_cStat;

    private string m_xMotivo;

    private string m_cUF;

    private string m_chNFe;

    private string m_dhRecbto;

    private protNFe m_protNFe;

    private List<procEventoNFe> m_procEventoNFe;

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
    public string verAplic
    {
        get => m_verAplic;
        set => m_verAplic = value;
    }

    public int cStat
    {
        get => m_cStat;
        set => m_cStat = value;
    }


    public string xMotivo
    {
        get => m_xMotivo;
        set => m_xMotivo = value;
    }

    public string cUF
    {
        get => m_cUF;
        set => m_cUF = value;
    }

    public string chNFe
    {
        get => m_chNFe;
        set => m_chNFe = value;
    }

    /// <summary>
    /// dhRecbto stays a string here, so its text is kept as read, while retEnviNFe parses the same
    /// name into a DateTime.
    /// </summary>
    public string dhRecbto
    {
        get => m_dhRecbto;
        set => m_dhRecbto = value;
    }

    public protNFe protNFe
    {
        get => m_protNFe;
        set => m_protNFe = value;
    }

    /// <summary>
    /// Each procEventoNFe is written as its own repeated element directly under the root, with no
    /// wrapping list element.
    /// </summary>
    [XmlElement("procEventoNFe")]
    public List<procEventoNFe> procEventoNFe
    {
        get => m_procEventoNFe;
        set => m_procEventoNFe = value;
    }
}
