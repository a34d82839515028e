using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{ 
    public class PIS
    {
        private PISAliq m_PISAliq;
        /// <summary>
        /// informações para calcular o PIS
        /// </summary>
        public PISAliq PISAliq
        {
            get
            {
                return m_PISAliq;
            }
            set
            {
                m_PISAliq = value;
            }
        }

        private PISQtde m_PISQtd;
        /// <summary>
        /// informações para calcular o PIS por quantidade de produtos
        /// </summary>
        [XmlElement("PISQtde")]
        public PISQtde PISQtd
        {
            get
            {
                return m_PISQtd;
            }
            set
            {
                m_PISQtd = value;
            }
        }

        private PISNT m_PISNT;
        /// <summary>
        /// informações para calcular o PIS somente para códigos de operação
        /// </summary>
        public PISNT PISNT
        {
            get
            {
                return m_PISNT;
            }
            set
            {
                m_PISNT = value;
            }
        }

        private PISOutr m_PISOutr;
        /// <summary>
        /// informações para calcular o PIS
        /// </summary>
        public PISOutr PISOutr
        {
            get
            {
                return m_PISOutr;
            }
            set
            {
                m_PISOutr = value;
            }
        }
    }
}
