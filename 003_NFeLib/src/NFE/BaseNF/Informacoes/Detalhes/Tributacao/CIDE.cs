using System.Windows.Forms;


namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>
    /// Grupo de Informações da CIDE - Contribuição de Intervenção no Domínio Econômico devido, retido e recolhido por substituição tributária na Comercialização de Combustíveis (Convênio ICMS 110/12)
    /// </summary>
    public class CIDE
    {
        private decimal m_qBCProd;
        private decimal m_vAliqProd;
        private decimal m_vCIDE;

        /// <summary>
        /// Quantidade de combustível (CODIF), Formato com 4 casas decimais
        /// </summary >
        public decimal qBCProd
        {
            get
            {
                return m_qBCProd;
            }
            set
            {
                m_qBCProd = value;
            }
        }
        /// <summary>
        /// Alíquota da CIDE, Formato R$ / unidade da tributação com 4 casas decimais ( exemplo: 100.0000 )
        /// </summary >
        public decimal vAliqProd
        {
            get
            {
                return m_vAliqProd;
            }
            set
            {
                m_vAliqProd = value;
            }
        }
        /// <summary>
        /// Valor da CIDE, Formato com 2 casas decimais
        /// </summary >
        public decimal vCIDE
        {
            get
            {
                return m_vCIDE;
            }
            set
            {
                m_vCIDE = value;
            }
        }
    }
}
