
/*
 * Groups three separately held objects into one totals block; XmlSerializer omits any that is left
 * null.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TotaisIndSinc
{
    public class total
    {
        private ICMSTot m_ICMSTot;

        private ISSQNtot m_ISSQNTot;

        private retTrib m_RetTrib;


        public total()
        {
        }

        public ICMSTot ICMSTot
        {
            get
            {
                return m_ICMSTot;
            }
            set
            {
                m_ICMSTot = value;
            }
        }

        /// <summary>
        /// The element is named after the property, so it appears as ISSQNTot even though the class
        /// is ISSQNtot. Likewise, RetTrib below is written with a capital R.
        /// </summary>
        public ISSQNtot ISSQNTot
        {
            get
            {
                return m_ISSQNTot;
            }
            set
            {
                m_ISSQNTot = value;
            }
        }

        public retTrib RetTrib
        {
            get
            {
                return m_RetTrib;
            }
            set
            {
                m_RetTrib = value;
            }
        }
    }
}
