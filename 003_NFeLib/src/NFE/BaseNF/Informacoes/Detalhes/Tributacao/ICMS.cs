using System.Windows.Forms;
using NFeLib.NFE.BaseNF.XS;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>
    /// ICMS - Dados do ICMS
    /// </summary>
    public class ICMS
    {
        private ICMS00 m_ICMS00;
        private ICMS10 m_ICMS10;
        private ICMS20 m_ICMS20;
        private ICMS30 m_ICMS30;
        private ICMS40 m_ICMS40;
        private ICMS51 m_ICMS51;
        private ICMS60 m_ICMS60;
        private ICMS70 m_ICMS70;
        private ICMS90 m_ICMS90;
        private ICMSSN101 m_ICMSSN101;
        private ICMSSN102 m_ICMSSN102;
        private ICMSSN201 m_ICMSSN201;
        private ICMSSN202 m_ICMSSN202;
        private ICMSSN500 m_ICMSSN500;
        private ICMSSN900 m_ICMSSN900;

        /// <summary>
        /// Tributação do ICMS pelo Regime Normal
        /// </summary >
        public ICMS00 ICMS00
        {
            get
            {
                return m_ICMS00;
            }
            set
            {
                m_ICMS00 = value;
            }
        }
        /// <summary>
        /// Tributação do ICMS pelo Regime Normal
        /// </summary >
        public ICMS10 ICMS10
        {
            get
            {
                return m_ICMS10;
            }
            set
            {
                m_ICMS10 = value;
            }
        }
        /// <summary>
        /// Tributação do ICMS pelo Regime Normal
        /// </summary >
        public ICMS20 ICMS20
        {
            get
            {
                return m_ICMS20;
            }
            set
            {
                m_ICMS20 = value;
            }
        }
        /// <summary>
        /// Tributação do ICMS pelo Regime Normal
        /// </summary >
        public ICMS30 ICMS30
        {
            get
            {
                return m_ICMS30;
            }
            set
            {
                m_ICMS30 = value;
            }
        }
        /// <summary>
        /// Tributação do ICMS pelo Regime Normal
        /// </summary >
        public ICMS40 ICMS40
        {
            get
            {
                return m_ICMS40;
            }
            set
            {
                m_ICMS40 = value;
            }
        }
        /// <summary>
        /// ICMS51
        /// </summary >
        public ICMS51 ICMS51
        {
            get
            {
                return m_ICMS51;
            }
            set
            {
                m_ICMS51 = value;
            }
        }
        /// <summary>
        /// Tributação do ICMS cobrado anteriormente por Substituição Tributária (Retido anteriormente na Operação Própria)
        /// </summary >
        public ICMS60 ICMS60
        {
            get
            {
                return m_ICMS60;
            }
            set
            {
                m_ICMS60 = value;
            }
        }
        /// <summary>
        /// Tributação do ICMS com Redução de Base de Cálculo e Cobrança do ICMS por Substituição Tributária
        /// </summary >
        public ICMS70 ICMS70
        {
            get
            {
                return m_ICMS70;
            }
            set
            {
                m_ICMS70 = value;
            }
        }
        /// <summary>
        /// ICMS Outros
        /// </summary >
        public ICMS90 ICMS90
        {
            get
            {
                return m_ICMS90;
            }
            set
            {
                m_ICMS90 = value;
            }
        }
        /// <summary>
        /// Simples Nacional - Tributação pelo Simples Nacional CSOSN=101
        /// </summary >
        public ICMSSN101 ICMSSN101
        {
            get
            {
                return m_ICMSSN101;
            }
            set
            {
                m_ICMSSN101 = value;
            }
        }
        /// <summary>
        /// Simples Nacional - Tributação pelo Simples Nacional
        /// </summary >
        public ICMSSN102 ICMSSN102
        {
            get
            {
                return m_ICMSSN102;
            }
            set
            {
                m_ICMSSN102 = value;
            }
        }
        /// <summary>
        /// Simples Nacional - Tributação pelo Simples Nacional
        /// </summary >
        public ICMSSN201 ICMSSN201
        {
            get
            {
                return m_ICMSSN201;
            }
            set
            {
                m_ICMSSN201 = value;
            }
        }
        /// <summary>
        /// Simples Nacional - Tributação pelo Simples Nacional
        /// </summary >
        public ICMSSN202 ICMSSN202
        {
            get
            {
                return m_ICMSSN202;
            }
            set
            {
                m_ICMSSN202 = value;
            }
        }
        /// <summary>
        /// Simples Nacional - Tributação pelo Simples Nacional
        /// </summary >
        public ICMSSN500 ICMSSN500
        {
            get
            {
                return m_ICMSSN500;
            }
            set
            {
                m_ICMSSN500 = value;
            }
        }
        /// <summary>
        /// Simples Nacional - Tributação pelo Simples Nacional
        /// </summary >
        public ICMSSN900 ICMSSN900
        {
            get
            {
                return m_ICMSSN900;
            }
            set
            {
                m_ICMSSN900 = value;
            }
        }
    }
}
