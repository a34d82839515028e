/*
 * Holds party details as seven nullable strings, each paired with a ShouldSerialize method that
 * XmlSerializer calls to decide whether that element is written. Six of the checks skip only null,
 * so an empty string is still written as an empty element; IE alone also skips the empty string.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes;

public class transporta
{
    private string m_CNPJ;

    private string m_CPF;

    private string m_xNome;

    private string m_IE;

    private string m_xEnder;

    private string m_xMun;

    private string m_UF;

    /// <summary>
    /// Starting every field at null means a new instance writes no elements until properties are
    /// set.
    /// </summary>
    public transporta()
    {
        m_CNPJ = null;
        m_CPF = null;
        m_xNome = null;
        m_IE = null;
        m_xEnder = null;
        m_xMun = null;
        m_UF = null;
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
    /// <summary>
    /// Only null suppresses CNPJ; setting both CNPJ and CPF writes both elements, since nothing
    /// here makes them exclusive.
    /// </summary>
    public bool ShouldSerializeCNPJ()
    {
        return CNPJ != null;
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

    public bool ShouldSerializeCPF()
    {
        return CPF != null;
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

    public bool ShouldSerializexNome()
    {
        return xNome != null;
    }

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

    /// <summary>
    /// Unlike the other checks in this class, an IE of "" is also left out; a value made only of
    /// spaces is still written, because no trimming is done.
    /// </summary>
    public bool ShouldSerializeIE()
    {
        return (IE is not null) && (IE != string.Empty);
    }

    public string xEnder
    {
        get
        {
            return m_xEnder;
        }

        set
        {
            m_xEnder = value;
        }
    }

    public bool ShouldSerializexEnder()
    {
        return xEnder != null;
    }

    public string xMun
    {
        get
        {
            return m_xMun;
        }

        set
        {
            m_xMun = value;
        }
    }

    public bool ShouldSerializexMun()
    {
        return xMun != null;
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

    public bool ShouldSerializeUF()
    {
        return UF != null;
    }
}
