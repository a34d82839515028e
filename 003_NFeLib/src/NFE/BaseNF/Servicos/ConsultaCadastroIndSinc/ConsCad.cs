/*
 * Defines the ConsCad root in the same namespace as its type, with versao written as an attribute
 * of XML type token and one infCons child. The constructor creates that child so callers can fill
 * its fields at once.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;
[XmlType(Namespace = "http://www.portalfiscal.inf.br/nfe"), XmlRoot("ConsCad", Namespace = "http://www.portalfiscal.inf.br/nfe", IsNullable = false)]
public class ConsCad
{

    private infConsEnv m_infCons;

    private string m_versao;

    public infConsEnv infCons
    {
        get
        {
            return m_infCons;
        }

        set
        {
            m_infCons = value;
        }
    }

    [XmlAttribute(DataType = "token")]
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

    public ConsCad() => infCons = new infConsEnv();
}
