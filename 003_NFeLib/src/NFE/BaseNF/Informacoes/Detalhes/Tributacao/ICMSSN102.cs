namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class ICMSSN102
    {
        private string m_orig;
        /// <summary>
        /// Origem da mercadoria:
        ///0 - Nacional
        ///1 - Estrangeira - Importação direta
        ///2 - Estrangeira - Adquirida no mercado interno
        /// </summary>
        public string orig
        {
            get { return m_orig; }
            set { m_orig = value; }
        }

        private string m_CSOSN;
        /// <summary>
        /// Código de Situação da Operação – Simples Nacional
        /// 102 – Tributada pelo Simples Nacional sem permissão de crédito
        /// 103 – Isenção do ICMS no Simples Nacional para faixa de receita bruta
        /// 300 – Imune 
        /// 400 – Não tributada pelo Simples Nacional
        /// </summary>
        public string CSOSN
        {
            get { return m_CSOSN; }
            set { m_CSOSN = value; }
        }
    }
}
