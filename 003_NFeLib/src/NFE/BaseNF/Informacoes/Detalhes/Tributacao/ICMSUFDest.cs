namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class ICMSUFDest
    {
        private decimal m_vBCUFDest;
        /// <summary>
        /// Valor da BC do ICMS na UF de destino
        /// </summary>
        public decimal vBCUFDest
        {
            get { return m_vBCUFDest; }
            set { m_vBCUFDest = value; }
        }
 

        private decimal m_pFCPUFDest;
        /// <summary>
        /// Percentual do ICMS relativo ao Fundo de Combate à Pobreza (FCP) da UF de destino
        /// </summary>
        public decimal pFCPUFDest
        {
            get { return m_pFCPUFDest; }
            set { m_pFCPUFDest = value; }
        }

        private decimal m_pICMSUFDest;
        /// <summary>
        /// Alíquota do ICMS da UF de destino
        /// </summary>
        public decimal pICMSUFDest
        {
            get { return m_pICMSUFDest; }
            set { m_pICMSUFDest = value; }
        }
 

        private decimal m_pICMSInter;
        /// <summary>
        /// Alíquota interestadual das UF envolvidas
        /// </summary>
        public decimal pICMSInter
        {
            get { return m_pICMSInter; }
            set { m_pICMSInter = value; }
        }

        private decimal m_pICMSInterPart;
        /// <summary>
        /// Percentual referente à Partilha do ICMS (v2.0)
        /// </summary>
        public decimal pICMSInterPart
        {
            get { return m_pICMSInterPart; }
            set { m_pICMSInterPart = value; }
        }

        private decimal m_vFCPUFDest;
        /// <summary>
        /// Valor do ICMS relativo ao Fundo de Combate à Pobreza (FCP) da UF de destino
        /// </summary>
        public decimal vFCPUFDest
        {
            get { return m_vFCPUFDest; }
            set { m_vFCPUFDest = value; }
        }
        

        private decimal m_vICMSUFDest;
        /// <summary>
        /// Valor do ICMS de partilha para a UF do destinatário
        /// </summary>
        public decimal vICMSUFDest
        {
            get { return m_vICMSUFDest; }
            set { m_vICMSUFDest = value; }
        }
 
        private decimal m_vICMSUFRemet;
        /// <summary>
        /// Valor do ICMS de partilha para a UF do remetente
        /// Nota: A partir de 2016, esta variável deixa de ser utilizada e o valor previamente definido deverá ser zero.
        /// </summary>
        public decimal vICMSUFRemet
        {
            get { return m_vICMSUFRemet; }
            set { m_vICMSUFRemet = value; }
        }
    }
}
