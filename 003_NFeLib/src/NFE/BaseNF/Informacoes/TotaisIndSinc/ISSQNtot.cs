/*
 * Holds five decimal totals as plain values with no rounding or checks. Decimal is a value type
 * and no ShouldSerialize method exists, so XmlSerializer writes all five every time, and a total
 * never set appears as 0 rather than being left out. None of them is computed from another, so
 * keeping them consistent is up to the code that fills them.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TotaisIndSinc
{
    public class ISSQNtot
    {
        private decimal m_vServ;

        private decimal m_vBC;

        private decimal m_vISS;

        private decimal m_vPIS;

        private decimal m_vCOFINS;


        public ISSQNtot()
        {
        }

        public decimal vServ
        {
            get
            {
                return m_vServ;
            }
            set
            {
                m_vServ = value;
            }
        }

        public decimal vBC
        {
            get
            {
                return m_vBC;
            }
            set
            {
                m_vBC = value;
            }
        }

        public decimal vISS
        {
            get
            {
                return m_vISS;
            }
            set
            {
                m_vISS = value;
            }
        }

        public decimal vPIS
        {
            get
            {
                return m_vPIS;
            }
            set
            {
                m_vPIS = value;
            }
        }

        public decimal vCOFINS
        {
            get
            {
                return m_vCOFINS;
            }
            set
            {
                m_vCOFINS = value;
            }
        }
    }
}
