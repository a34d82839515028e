/*
 * Pairs one evento with its retEvento under a versao attribute. It has no XmlRoot, so it appears
 * as a nested element, as in the procEventoNFe list of retConsSitNFe, and both parts start null
 * until set or read.
 */
using NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsSitNFeIndSinc;

public class procEventoNFe
{
    private string m_versao;
    private evento m_evento;
    private retEvento m_retEvento;

    [XmlAttribute()]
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
    public evento evento
    {
        get
        {
            return m_evento;
        }
        set
        {
            m_evento = value;
        }
    }

    public retEvento retEvento
    {
        get
        {
            return m_retEvento;
        }
        set
        {
            m_retEvento = value;
        }
    }
}
