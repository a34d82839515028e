/*
 * Models the retEnviNFe root element: a versao attribute, status fields, a DateTime dhRecbto and
 * the nested infRec and protNFe parts. The constructor creates both nested parts, so reading them
 * on a new instance never meets null unless a setter has assigned null.
 */
using NFeLib.NFE.BaseNF.ProtocoloIndSinc;
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using System;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retEnviNFe", DataType = "string")]
public class retEnviNFe
{

    private string m_versao;

    private string m_tpAmb;

    private string m_verAplic;

    private int m_cStat;

    private string m_xMotivo;

    private string m_cUF;

    /// <summary>
    /// dhRecbto is a DateTime, so XmlSerializer requires text it can parse as an xs:dateTime and
    /// throws on anything else; an unset value is DateTime.MinValue.
    /// </summary>
    private DateTime m_dhRecbto;

    private infRec m_infRec;

    private protNFe m_protNFe;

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

    public DateTime dhRecbto
    {
        get => m_dhRecbto;

        set => m_dhRecbto = value;
    }


    public infRec infRec
    {
        get => m_infRec;

        set => m_infRec = value;
    }

    public protNFe protNFe
    {
        get => m_protNFe;

        set => m_protNFe = value;
    }

    public retEnviNFe()
    {
        infRec _infRec = new();
        infRec = _infRec;
        protNFe = new();
    }
}
