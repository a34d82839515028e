namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>
    ///Imposto sobre a importação
    ///Elemento não existe em NFCe
    /// </summary>
    public class II
    {
        private string m_vBC;
        /// <summary>
        /// Valor BC do Imposto de Importação
        /// </summary>
        public string vBC
        {
            get { return m_vBC; }
            set { m_vBC = value; }
        }

        private decimal m_vDespAdu;
        /// <summary>
        /// Valor despesas aduaneiras
        ///Elemento não existe em NFCe
        /// </summary>
        public decimal vDespAdu
        {
            get { return m_vDespAdu; }
            set { m_vDespAdu = value; }
        }

        private decimal m_vII;
        /// <summary>
        /// Valor Imposto de Importação
        /// </summary>
        public decimal vII
        {
            get { return m_vII; }
            set { m_vII = value; }
        }

        private decimal m_vIOF;
        /// <summary>
        /// Valor Imposto sobre Operações Financeiras
        /// </summary>
       
        public decimal vIOF
        {
            get { return m_vIOF; }
            set { m_vIOF = value; }
        }
    }
}
