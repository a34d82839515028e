/*
 * Holds three strings that XmlSerializer writes as child elements named after their properties.
 * There are no ShouldSerialize gates, so unset values stay null and are omitted, while empty
 * strings become empty elements.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc
{
    public class refECF
    {
        private string m_mod;

        private string m_nECF;

        private string m_nCOO;


        public refECF()
        {
        }

        public string mod
        {
            get
            {
                return m_mod;
            }
            set
            {
                m_mod = value;
            }
        }

        public string nECF
        {
            get
            {
                return m_nECF;
            }
            set
            {
                m_nECF = value;
            }
        }

        public string nCOO
        {
            get
            {
                return m_nCOO;
            }
            set
            {
                m_nCOO = value;
            }
        }
    }
}
