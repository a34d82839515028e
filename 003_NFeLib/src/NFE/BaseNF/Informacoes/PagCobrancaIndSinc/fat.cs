/*
 * Holds an invoice number and three decimal amounts. vOrig and vLiq are always written, and vDesc
 * only when it is positive.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc
{
    public class fat

    {
        private string m_nFat;

        private decimal m_vOrig;

        private decimal m_vDesc;

        private decimal m_vLiq;


        public fat()
        {
        }

        public string nFat
        {
            get
            {
                return m_nFat;
            }
            set
            {
                m_nFat = value;
            }
        }

        public decimal vOrig
        {
            get
            {
                return m_vOrig;
            }
            set
            {
                m_vOrig = value;
            }
        }

        public decimal vDesc
        {
            get
            {
                return m_vDesc;
            }
            set
            {
                m_vDesc = value;
            }
        }

        /// <summary>
        /// decimal.Compare returns a positive number only when vDesc exceeds zero. So 0 and
        /// negatives such as -1.50 are omitted, while 5.00 is written.
        /// </summary>
        public bool ShouldSerializevDesc()
        {
            return decimal.Compare(vDesc, decimal.Zero) > 0;
        }

        /// <summary>
        /// vLiq is set independently; nothing here derives it from vOrig and vDesc.
        /// </summary>
        public decimal vLiq
        {
            get
            {
                return m_vLiq;
            }
            set
            {
                m_vLiq = value;
            }
        }
    }
}
