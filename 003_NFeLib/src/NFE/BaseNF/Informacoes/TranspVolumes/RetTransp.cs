/*
 * Holds four decimal amounts and two string codes as a plain bag of properties. The transp class
 * refers to it through its retTransp property. Each getter and setter only reads or writes its own
 * backing field, with no checks or conversion.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes;

public class retTransp
{
    /// <summary>
    /// All four amounts are decimal, so values keep whatever scale the caller assigns; nothing here
    /// rounds them, unlike the weights in vol.
    /// </summary>
    private decimal m_vServ;
    private decimal m_vBCRet;
    private decimal m_pICMSRet;
    private decimal m_vICMSRet;
    private string m_CFOP;
    private string m_cMunFG;

    /// <summary>
    /// Decimal fields start at zero and the two strings at null, so an instance that is never
    /// filled still carries four zero amounts.
    /// </summary>
    public retTransp()
    {
        m_vServ = 0M;
        m_vBCRet = 0M;
        m_pICMSRet = 0M;
        m_vICMSRet = 0M;
        m_CFOP = null;
        m_cMunFG = null;
    }

    public decimal vServ
    {
        get
        {
            return m_vServ;
        }

        set
        {
            m_vServ = value;
        }
    }

    public decimal vBCRet
    {
        get
        {
            return m_vBCRet;
        }

        set
        {
            m_vBCRet = value;
        }
    }

    public decimal pICMSRet
    {
        get
        {
            return m_pICMSRet;
        }

        set
        {
            m_pICMSRet = value;
        }
    }

    public decimal vICMSRet
    {
        get
        {
            return m_vICMSRet;
        }

        set
        {
            m_vICMSRet = value;
        }
    }

    public string CFOP
    {
        get
        {
            return m_CFOP;
        }

        set
        {
            m_CFOP = value;
        }
    }

    public string cMunFG
    {
        get
        {
            return m_cMunFG;
        }

        set
        {
            m_cMunFG = value;
        }
    }
}
