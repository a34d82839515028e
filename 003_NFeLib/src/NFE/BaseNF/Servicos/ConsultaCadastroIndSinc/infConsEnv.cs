/*
 * Carries the query fields placed in ConsCad.infCons. xServ and UF are written whenever they are
 * non-null. CNPJ, CPF and IE each have a ShouldSerialize method that leaves the element out when
 * it is null or empty.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;

/// <summary>
/// The XmlType name InfCons and its namespace set the XML type name, while the element name inside
/// ConsCad comes from the infCons property.
/// </summary>
[XmlType("InfCons", Namespace = "http://www.portalfiscal.inf.br/nfe")]
public class infConsEnv
{

    private string m_xServ;

    private string m_UF;

    private string m_CNPJ;

    private string m_CPF;

    private string m_IE;

    public string xServ
    {
        get
        {
            return m_xServ;
        }

        set
        {
            m_xServ = value;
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

    public bool ShouldSerializeCNPJ()
    {
        return CNPJ != null && CNPJ != string.Empty;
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
        return CPF != null && CPF != string.Empty;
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

    public bool ShouldSerializeIE()
    {
        return IE != null && IE != string.Empty;
    }
}
