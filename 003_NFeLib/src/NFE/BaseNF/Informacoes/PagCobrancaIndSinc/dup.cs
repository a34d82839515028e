/*
 * Describes one installment: a string number, a due DateTime and a decimal amount.
 */
using System;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc
{
    public class dup
    {
        private string m_nDup;

        private DateTime m_dVenc;

        private decimal m_vDup;

        public dup()
        {
        }

        public string nDup
        {
            get
            {
                return m_nDup;
            }
            set
            {
                m_nDup = value;
            }
        }

        /// <summary>
        /// DataType "date" makes XmlSerializer write only the date part in xs:date form, dropping
        /// any time of day. As a value type it is always written, even when never set.
        /// </summary>
        [XmlElement(DataType = "date", Type = typeof(DateTime), IsNullable = false)]
        public DateTime dVenc
        {
            get
            {
                return m_dVenc;
            }
            set
            {
                m_dVenc = value;
            }
        }

        /// <summary>
        /// The amount is stored as given with no rounding, unlike detPag.vPag, and 0 is written
        /// when it was never set.
        /// </summary>
        [XmlElement(DataType = "decimal", Type = typeof(decimal), IsNullable = false)]
        public decimal vDup
        {
            get
            {
                return m_vDup;
            }
            set
            {
                m_vDup = value;
            }
        }
    }
}
