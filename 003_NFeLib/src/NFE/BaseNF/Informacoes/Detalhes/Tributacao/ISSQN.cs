using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class ISSQN
    {
        private decimal m_vBC;
        /// <summary>
        /// Valor da Base de Cálculo do ISSQN
        /// </summary>
        public decimal vBC
        {
            get { return m_vBC; }
            set { m_vBC = value; }
        }

        private decimal m_vAliq;
        /// <summary>
        /// Alíquota do ISSQN
        /// </summary>
        public decimal vAliq
        {
            get { return m_vAliq; }
            set { m_vAliq = value; }
        }

        private decimal m_vISSQN;
        /// <summary>
        /// Valor do ISSQN
        /// </summary>
        public decimal vISSQN
        {
            get { return m_vISSQN; }
            set { m_vISSQN = value; }
        }

        private string m_cMunFG;
        /// <summary>
        /// Código do Município de Incidência (Tabela do IBGE)
        /// </summary>
        public string cMunFG
        {
            get { return m_cMunFG; }
            set { m_cMunFG = value; }
        }

        private string m_cListServ;
        /// <summary>
        /// Item da Lista de serviço (Código de serviços)
        /// </summary>
        public string cListServ
        {
            get { return m_cListServ; }
            set { m_cListServ = value; }
        }
    }
}
