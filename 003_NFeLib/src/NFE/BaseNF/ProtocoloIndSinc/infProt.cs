/*
 * Holds the content that protNFe wraps: an Id written as an XML attribute, several strings, an
 * integer cStat and a nested Signature. No constructor is declared, so every string and the
 * Signature start null and cStat starts at 0. The class only stores what a caller or deserializer
 * puts in.
 */
using NFeLib.NFE.BaseNF.AssinaturaDigIndSinc;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.ProtocoloIndSinc;

public class infProt
{

    private string m_Id;

    private string m_tpAmb;

    private string m_verAplic;

    private string m_chNFe;

    private string m_dhRecbto;

    private string m_nProt;

    private string m_digVal;

    /// <summary>
    /// cStat is an int, so XmlSerializer throws when reading element text that is not an integer,
    /// and an unset instance reads as 0 rather than as missing.
    /// </summary>
    private int m_cStat;

    private string m_xMotivo;

    private Signature m_Signature;

    [XmlAttribute]
    public string Id
    {
        get
        {
            return m_Id;
        }

        set
        {
            m_Id = value;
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

    public string verAplic
    {
        get
        {
            return m_verAplic;
        }

        set
        {
            m_verAplic = value;
        }
    }

    public string chNFe
    {
        get
        {
            return m_chNFe;
        }

        set
        {
            m_chNFe = value;
        }
    }

    /// <summary>
    /// dhRecbto is kept as the raw string, unlike retEnviNFe.dhRecbto, which is a DateTime, so no
    /// date parsing or time-zone conversion happens here.
    /// </summary>
    public string dhRecbto
    {
        get => m_dhRecbto;
        set => m_dhRecbto = value;
    }

    public string nProt
    {
        get
        {
            return m_nProt;
        }

        set
        {
            m_nProt = value;
        }
    }

    public string digVal
    {
        get
        {
            return m_digVal;
        }

        set
        {
            m_digVal = value;
        }
    }

    public int cStat
    {
        get
        {
            return m_cStat;
        }

        set
        {
            m_cStat = value;
        }
    }

    public string xMotivo
    {
        get
        {
            return m_xMotivo;
        }

        set
        {
            m_xMotivo = value;
        }
    }

    public Signature Signature
    {
        get
        {
            return m_Signature;
        }

        set
        {
            m_Signature = value;
        }
    }
}
