/*
 * Defines the retConsCad root with a versao attribute and one infCons child of type infConsRet. No
 * constructor creates that child, so it is null on a new instance until set or deserialized.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;
[XmlType(Namespace = "http://www.portalfiscal.inf.br/nfe"), XmlRoot("retConsCad", Namespace = "http://www.portalfiscal.inf.br/nfe", IsNullable = false)]
public class retConsCad
{

    private string m_versao;

    private infConsRet m_infCons;

    [XmlAttribute]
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

    public infConsRet infCons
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
}
