/*
 * Holds the content of retConsCad.infCons: status fields with an integer cStat, the queried
 * identifiers, a dhCons string and a nested infCad. No constructor or ShouldSerialize method is
 * declared, so all references start null and cStat starts at 0. The object is only as complete as
 * the deserialized text.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;

/// <summary>
/// Its XmlType has the same name, InfCons, as infConsEnv but no namespace, so the two types differ
/// only by namespace.
/// </summary>
[XmlType("InfCons")]
public class infConsRet
{

    private string m_verAplic;

    private int m_cStat;

    private string m_xMotivo;

    private string m_UF;

    private string m_IE;

    private string m_CNPJ;

    private string m_CPF;

    private string m_dhCons;

    private string m_cUF;

    private infCad m_infCad;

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

    /// <summary>
    /// cStat is an int, so non-numeric text in that element makes XmlSerializer throw instead of
    /// yielding a string.
    /// </summary>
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

    public string dhCons
    {
        get
        {
            return m_dhCons;
        }
        set
        {
            m_dhCons = value;
        }
    }

    public string cUF
    {
        get
        {
            return m_cUF;
        }
        set
        {
            m_cUF = value;
        }
    }

    /// <summary>
    /// infCad stays null when the element is absent, so callers must check it before reading its
    /// fields.
    /// </summary>
    public infCad infCad
    {
        get
        {
            return m_infCad;
        }
        set
        {
            m_infCad = value;
        }
    }
}
