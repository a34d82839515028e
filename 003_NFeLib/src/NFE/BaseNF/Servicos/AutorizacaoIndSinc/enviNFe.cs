/*
 * Builds the enviNFe root: a versao attribute, idLote and indSinc strings, and a list of NFe
 * documents from BaseNFIndSinc. The constructor creates an empty list so callers can add documents
 * directly.
 */
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "enviNFe", DataType = "string")]
public class enviNFe
{

    private string m_versao;

    private string m_idLote;

    private string m_indSinc;

    private List<BaseNFIndSinc.NFe> m_NFe;

    [XmlAttribute("versao")]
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

    public string idLote
    {
        get
        {
            return m_idLote;
        }

        set
        {
            m_idLote = value;
        }
    }

    public string indSinc
    {
        get
        {
            return m_indSinc;
        }

        set
        {
            m_indSinc = value;
        }
    }

    /// <summary>
    /// XmlElement on the list writes each NFe as its own element inside enviNFe, with no wrapper;
    /// an empty list writes none.
    /// </summary>
    [XmlElement("NFe")]
    public List<BaseNFIndSinc.NFe> NFe
    {
        get
        {
            return m_NFe;
        }

        set
        {
            m_NFe = value;
        }
    }

    public enviNFe()
    {
        List<BaseNFIndSinc.NFe> NFE = new();
        NFe = NFE;
    }
}
