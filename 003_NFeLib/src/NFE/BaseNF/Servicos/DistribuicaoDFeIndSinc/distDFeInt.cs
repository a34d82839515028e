/*
 * Defines the distDFeInt root: a versao attribute, tpAmb, cUFAutor, CNPJ and CPF strings, and
 * three optional children, distNSU, consNSU and consChNFe. The empty constructor leaves everything
 * null, and XmlSerializer omits null members, so only the children a caller assigns end up in the
 * output. Nothing here stops more than one child from being set.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;

[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "distDFeInt", DataType = "string")]
public class distDFeInt
{
    private string m_versao;

    private string m_tpAmb;

    private string m_cUFAutor;

    private string m_CNPJ;

    private string m_CPF;

    private distNSU m_distNSU;

    private consNSU m_consNSU;

    private consChNFe m_consChNFe;

    public distDFeInt()
    {

    }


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


    public string cUFAutor
    {
        get
        {
            return m_cUFAutor;
        }
        set
        {
            m_cUFAutor = value;
        }
    }


    /// <summary>
    /// CNPJ and CPF are independent, so setting both writes both.
    /// </summary>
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

    /// <summary>
    /// CPF alone is also dropped when empty; an empty CNPJ is still written as an empty element,
    /// since CNPJ has no such check.
    /// </summary>
    public bool ShouldSerializeCPF()
    {
        return CPF != null && CPF != string.Empty;
    }
    public distNSU distNSU
    {
        get
        {
            return m_distNSU;
        }
        set
        {
            m_distNSU = value;
        }
    }

    public consNSU consNSU
    {
        get
        {
            return m_consNSU;
        }
        set
        {
            m_consNSU = value;
        }
    }

    public consChNFe consChNFe
    {
        get
        {
            return m_consChNFe;
        }
        set
        {
            m_consChNFe = value;
        }
    }

}
