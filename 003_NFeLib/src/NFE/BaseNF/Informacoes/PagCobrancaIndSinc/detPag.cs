/*
 * Holds one payment line: a type string, an amount and an optional card object.
 */
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc
{
    public class detPag
    {
        private decimal _vPag;

        private string m_tPag;

        private card m_card;


        public detPag()
        {
        }

        public string tPag
        {
            get
            {
                return m_tPag;
            }
            set
            {
                m_tPag = value;
            }
        }

        /// <summary>
        /// Both the setter and the getter pass the amount through FunctionNFe.RoundDecimal with 2.
        /// So the stored value and the value XmlSerializer writes are that call's result, not the
        /// raw input. Because it is a decimal, it is always written, including 0 when never set.
        /// </summary>
        public decimal vPag
        {
            get
            {
                return FunctionNFe.RoundDecimal(_vPag, 2);
            }
            set
            {
                _vPag = FunctionNFe.RoundDecimal(value, 2);
            }
        }

        public card card
        {
            get
            {
                return m_card;
            }
            set
            {
                m_card = value;
            }
        }
    }
}
