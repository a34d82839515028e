/*
 * Groups one fat object with a list of dup entries for XmlSerializer.
 */
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.PagCobrancaIndSinc
{
    public class cobr
    {
        private fat m_fat;

        private List<dup> m_dup;


        public cobr()
        {
        }

        public fat fat
        {
            get
            {
                return m_fat;
            }
            set
            {
                m_fat = value;
            }
        }

        /// <summary>
        /// XmlElement("dup") makes each list item a direct sibling dup element instead of nesting
        /// the items in a wrapper. A null list writes none, and calling Add on the unset list
        /// throws.
        /// </summary>
        [XmlElement("dup")]
        public List<dup> dup
        {
            get
            {
                return m_dup;
            }
            set
            {
                m_dup = value;
            }
        }
    }
}
