/*
 * Stores six strings describing a referenced document, each written by XmlSerializer as a child
 * element with the property's name. Keeping the numbers as strings preserves leading zeros exactly
 * as supplied, and no length, padding or digit check is made.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc
{
    public class refNF
    {
        private string m_cUF;

        /// <summary>
        /// AAMM is an opaque string here: it is not parsed, so any text is accepted and written
        /// back unchanged.
        /// </summary>
        private string m_AAMM;

        private string m_CNPJ;

        private string m_mod;

        private string m_serie;

        private string m_nNF;


        public refNF()
        {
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

        public string AAMM
        {
            get
            {
                return m_AAMM;
            }
            set
            {
                m_AAMM = value;
            }
        }

        /// <summary>
        /// A null CNPJ is omitted from the XML, while "" is written as an empty element.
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

        public string serie
        {
            get
            {
                return m_serie;
            }
            set
            {
                m_serie = value;
            }
        }

        public string nNF
        {
            get
            {
                return m_nNF;
            }
            set
            {
                m_nNF = value;
            }
        }
    }
}
