/*
 * Groups the COFINS data of an item into four optional parts, each a plain property over its own
 * private field. The class neither creates nor checks them, so each stays null until a caller
 * assigns it.
 */
using System.Windows.Forms;


namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>
    /// Formacao de COFINS
    /// </summary>
    public class COFINS
    {
        /// <summary>
        /// Each field is kept independently, and setting one group does not clear the others, so
        /// the caller decides which of them are filled.
        /// </summary>
        private COFINSAliq m_COFINSAliq;
        private COFINSQtde m_COFINSQtde;
        private COFINSNT m_COFINSNT;
        private COFINSOutr m_COFINSOutr;

        /// <summary>
        /// COFINSAliq
        /// </summary >
        public COFINSAliq COFINSAliq
        {
            get
            {
                return m_COFINSAliq;
            }
            set
            {
                m_COFINSAliq = value;
            }
        }
        /// <summary>
        /// COFINSQtde
        /// </summary >
        public COFINSQtde COFINSQtde
        {
            get
            {
                return m_COFINSQtde;
            }
            set
            {
                m_COFINSQtde = value;
            }
        }
        /// <summary>
        /// COFINSNT
        /// </summary >
        public COFINSNT COFINSNT
        {
            get
            {
                return m_COFINSNT;
            }
            set
            {
                m_COFINSNT = value;
            }
        }
        /// <summary>
        /// COFINSOutr
        /// </summary >
        public COFINSOutr COFINSOutr
        {
            get
            {
                return m_COFINSOutr;
            }
            set
            {
                m_COFINSOutr = value;
            }
        }
    }
}
