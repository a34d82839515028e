/*
 * Holds seven decimal totals that XmlSerializer writes as child elements named after the
 * properties.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TotaisIndSinc
{
    public class retTrib
    {
        /// <summary>
        /// There is no ShouldSerialize method here, so all seven are written on each serialization,
        /// and a value never set is emitted as 0.
        /// </summary>
        private decimal m_vRetPIS;

        private decimal m_vRetCOFINS;

        private decimal m_vRetCSSL;

        /// <summary>
        /// The properties are independent: none is computed from another, and no sign or scale is
        /// enforced. A negative value, or one with many decimal places, is stored and written as
        /// given.
        /// </summary>
        private decimal m_vBCIRRF;

        private decimal m_vIRRF;

        private decimal m_vBCRetPrev;

        private decimal m_vRetPrev;


        public retTrib()
        {
        }

        public decimal vRetPIS
        {
            get
            {
                return m_vRetPIS;
            }
            set
            {
                m_vRetPIS = value;
            }
        }

        public decimal vRetCOFINS
        {
            get
            {
                return m_vRetCOFINS;
            }
            set
            {
                m_vRetCOFINS = value;
            }
        }

        /// <summary>
        /// The element name comes from the property name, so the XML uses vRetCSSL exactly as
        /// spelled here.
        /// </summary>
        public decimal vRetCSSL
        {
            get
            {
                return m_vRetCSSL;
            }
            set
            {
                m_vRetCSSL = value;
            }
        }

        public decimal vBCIRRF
        {
            get
            {
                return m_vBCIRRF;
            }
            set
            {
                m_vBCIRRF = value;
            }
        }

        public decimal vIRRF
        {
            get
            {
                return m_vIRRF;
            }
            set
            {
                m_vIRRF = value;
            }
        }

        public decimal vBCRetPrev
        {
            get
            {
                return m_vBCRetPrev;
            }
            set
            {
                m_vBCRetPrev = value;
            }
        }

        public decimal vRetPrev
        {
            get
            {
                return m_vRetPrev;
            }
            set
            {
                m_vRetPrev = value;
            }
        }
    }
}
