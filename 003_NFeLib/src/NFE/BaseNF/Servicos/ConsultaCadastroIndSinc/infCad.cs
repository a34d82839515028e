/*
 * Holds the data carried in infConsRet.infCad: sixteen strings and a nested ender. There is no
 * constructor, validation or ShouldSerialize method, so every field starts null and a serializer
 * writes each non-null value as it is. The nested ender stays null until assigned, even though
 * ender's own constructor fills its fields with empty strings.
 */
namespace NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;

public class infCad
{
    /// <summary>
    /// IE, CNPJ and CPF are independent; nothing here requires one of them or stops all three from
    /// being set together.
    /// </summary>
    private string m_IE;

    private string m_CNPJ;

    private string m_CPF;

    private string m_UF;

    private string m_cSit;

    private string m_indCredNFe;

    private string m_indCredCTe;

    private string m_xNome;

    private string m_xFant;

    private string m_xRegApur;

    private string m_CNAE;

    /// <summary>
    /// dIniAtiv, dUltSit and dBaixa are strings, so no date format is enforced and the text is
    /// returned exactly as read or assigned.
    /// </summary>
    private string m_dIniAtiv;

    private string m_dUltSit;

    private string m_dBaixa;

    /// <summary>
    /// IEUnica and IEAtual are separate from IE and are neither compared with it nor filled from
    /// it.
    /// </summary>
    private string m_IEUnica;

    private string m_IEAtual;

    private ender m_ender;

    public string IE
    {
        get
        {
            return m_IE;
        }

        set
        {
            m_IE = value;
        }
    }

    public string CNPJ
    {
        get
        {
            return m_CNPJ;
        }

        set
        {
            m_CNPJ = value;
        }
    }

    public string CPF
    {
        get
        {
            return m_CPF;
        }

        set
        {
            m_CPF = value;
        }
    }

    public string UF
    {
        get
        {
            return m_UF;
        }

        set
        {
            m_UF = value;
        }
    }
    /// <summary>
    /// cSit and the two indCred fields are stored as text, so any code comparing them must match
    /// the exact string.
    /// </summary>
    public string cSit
    {
        get
        {
            return m_cSit;
        }

        set
        {
            m_cSit = value;
        }
    }

    public string indCredNFe
    {
        get
        {
            return m_indCredNFe;
        }

        set
        {
            m_indCredNFe = value;
        }
    }

    public string indCredCTe
    {
        get
        {
            return m_indCredCTe;
        }

        set
        {
            m_indCredCTe = value;
        }
    }
    public string xNome
    {
        get
        {
            return m_xNome;
        }

        set
        {
            m_xNome = value;
        }
    }

    public string xFant
    {
        get
        {
            return m_xFant;
        }

        set
        {
            m_xFant = value;
        }
    }

    public string xRegApur
    {
        get
        {
            return m_xRegApur;
        }

        set
        {
            m_xRegApur = value;
        }
    }

    public string CNAE
    {
        get
        {
            return m_CNAE;
        }

        set
        {
            m_CNAE = value;
        }
    }

    public string dIniAtiv
    {
        get
        {
            return m_dIniAtiv;
        }

        set
        {
            m_dIniAtiv = value;
        }
    }

    public string dUltSit
    {
        get
        {
            return m_dUltSit;
        }

        set
        {
            m_dUltSit = value;
        }
    }
    public string dBaixa
    {
        get
        {
            return m_dBaixa;
        }

        set
        {
            m_dBaixa = value;
        }
    }

    public string IEUnica
    {

        get
        {
            return m_IEUnica;
        }

        set
        {
            m_IEUnica = value;
        }
    }

    public string IEAtual
    {
        get
        {
            return m_IEAtual;
        }

        set
        {
            m_IEAtual = value;
        }
    }

    /// <summary>
    /// ender is a reference to a separate object, so assigning one shares it, and changing its
    /// fields afterwards also changes what this record returns.
    /// </summary>
    public ender ender
    {
        get
        {
            return m_ender;
        }

        set
        {
            m_ender = value;
        }
    }

}
