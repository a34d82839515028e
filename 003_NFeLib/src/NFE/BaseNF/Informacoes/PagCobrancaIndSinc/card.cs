/*
 * Holds four strings for a card payment. Only CNPJ is gated by a ShouldSerialize method, so the
 * other three are written whenever they are non-null.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc
{
    public class card
    {
        /// <summary>
        /// tpIntegra is written whenever it is non-null, even if CNPJ is omitted; nothing ties the
        /// two together.
        /// </summary>
        private string m_tpIntegra;

        private string m_CNPJ;

        private string m_tBand;

        private string m_cAut;


        public card()
        {
        }

        public string tpIntegra
        {
            get
            {
                return m_tpIntegra;
            }
            set
            {
                m_tpIntegra = value;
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

        /// <summary>
        /// string.IsNullOrEmpty makes null and "" skip the element. A value made of spaces still
        /// passes and is written, because nothing trims it.
        /// </summary>
        public bool ShouldSerializeCNPJ()

        {
            return !string.IsNullOrEmpty(CNPJ);
        }

        public string tBand
        {
            get
            {
                return m_tBand;
            }
            set
            {
                m_tBand = value;
            }
        }

        public string cAut
        {
            get
            {
                return m_cAut;
            }
            set
            {
                m_cAut = value;
            }
        }
    }
}
