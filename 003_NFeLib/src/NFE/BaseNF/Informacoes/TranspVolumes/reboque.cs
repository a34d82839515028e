/*
 * Holds five strings for a towed unit, which XmlSerializer writes as child elements with no
 * validation or gating.
 */
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes
{
    public class reboque
    {
        private string m_placa;

        private string m_UF;

        private string m_RTNC;

        private string m_vagao;

        private string m_balsa;


        public reboque()
        {
        }

        public string placa
        {
            get
            {
                return m_placa;
            }
            set
            {
                m_placa = value;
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
        /// XmlElement fixes the element name to RNTC while the property is named RTNC. So code
        /// reads and writes RTNC, but the XML carries RNTC. Renaming the property leaves the XML
        /// unchanged, while removing the attribute would change the element name to RTNC.
        /// </summary>
        [XmlElement("RNTC")]
        public string RTNC
        {
            get
            {
                return m_RTNC;
            }
            set
            {
                m_RTNC = value;
            }
        }

        public string vagao
        {
            get
            {
                return m_vagao;
            }
            set
            {
                m_vagao = value;
            }
        }

        public string balsa
        {
            get
            {
                return m_balsa;
            }
            set
            {
                m_balsa = value;
            }
        }
    }
}
