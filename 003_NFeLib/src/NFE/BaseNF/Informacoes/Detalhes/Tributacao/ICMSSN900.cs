using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class ICMSSN900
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
        /// 900 – Outros 
        /// </summary>
        public string CSOSN
        {
            get { return m_CSOSN; }
            set { m_CSOSN = value; }
        }

        private string m_modBC;
        /// <summary>
        /// Modalidade de determinação da BC do ICMS:
        ///0 - Margem Valor Agregado (%);
        ///1 – Pauta (valor);
        ///2 – Preço Tabelado Máx. (valor);
        ///3 – Valor da operação.
        /// </summary>
        public string modBC 
        {
            get { return m_modBC; }
            set { m_modBC = value; }
        }

        private decimal m_vBC;
        /// <summary>
        /// Valor da BC do ICMS
        /// </summary>
        public decimal vBC 
        {
            get { return m_vBC; }
            set { m_vBC = value; }
        }

        private decimal? m_pRedBC;
        /// <summary>
        /// Percentual da Redução de BC
        /// </summary>
        public decimal? pRedBC
        {
            get { return m_pRedBC; }
            set { m_pRedBC = value; }
        }

        public bool ShouldSerializepRedBC()
        {
            return this.pRedBC.HasValue;
        }

        private decimal m_pICMS;
        /// <summary>
        /// Alíquota do imposto
        /// </summary>
        public decimal pICMS 
        {
            get { return m_pICMS; }
            set { m_pICMS = value; }
        }

        private decimal m_vICMS;
        /// <summary>
        /// Valor do ICMS
        /// </summary>
        public decimal vICMS 
        {
            get { return m_vICMS; }
            set { m_vICMS = value; }
        }

        private string m_modBCST;
        /// <summary>
        /// Modalidade de determinação da BC do ICMS ST:
        ///4 – Margem Valor Agregado (%);
        ///5 – Pauta (Valor);
        /// </summary>
        public string modBCST 
        {
            get { return m_modBCST; }
            set { m_modBCST = value; }
        }

        private decimal? m_pMVAST;
        /// <summary>
        /// Percentual da margem de valor Adicionado do ICMS ST
        /// </summary>
        public decimal? pMVAST
        {
            get { return m_pMVAST; }
            set { m_pMVAST = value; }
        }
        public bool ShouldSerializepMVAST()
        {
            return this.pMVAST.HasValue;
        }

        private decimal? m_pRedBCST;
        /// <summary>
        /// Percentual da Redução de BC do ICMS ST
        /// </summary>
        public decimal? pRedBCST
        {
            get { return m_pRedBCST; }
            set { m_pRedBCST = value; }
        }

        public bool ShouldSerializepRedBCST()
        {
            return this.pRedBCST.HasValue;
        }

        private decimal? m_vBCST;
        /// <summary>
        /// Valor da BC do ICMS ST retido anteriormente
        /// </summary>
        public decimal? vBCST
        {
            get { return m_vBCST; }
            set { m_vBCST = value; }
        }

        public bool ShouldSerializevBCST()
        {
            return this.vBCST.HasValue;
        }

        private decimal? m_pICMSST;
        /// <summary>
        /// Alíquota do imposto do ICMS ST em percentual.
        /// </summary>
        public decimal? pICMSST
        {
            get { return m_pICMSST; }
            set { m_pICMSST = value; }
        }

        public bool ShouldSerializepICMSST()
        {
            return this.pICMSST.HasValue;
        }

        private decimal? m_vICMSST;
        /// <summary>
        /// Valor do ICMS ST Retido
        /// </summary>
        public decimal? vICMSST
        {
            get { return m_vICMSST; }
            set { m_vICMSST = value; }
        }

        public bool ShouldSerializevICMSST()
        {
            return this.vICMSST.HasValue;
        }

        private decimal? _vBcfcpst;
        /// <summary>
        ///Valor da BC FCP da UF de destino
        /// </summary>
        public decimal? vBCFCPST
        {
            get { return FunctionNFe.RoundDecimal(_vBcfcpst, 2); }
            set { _vBcfcpst = FunctionNFe.RoundDecimal(value, 2); }
        }
        public bool vBCFCPSTSpecified
        {
            get
            {
                return this.vBCFCPST.HasValue;
            }
        }

        private decimal? _pFcpst;
        /// <summary>
        /// Percentual do ICMS relativo ao Fundo de Combate à Pobreza (FCP) (v2.0)
        /// </summary>
        public decimal? pFCPST
        {
            get { return FunctionNFe.RoundDecimal(_pFcpst, 4); }
            set { _pFcpst = FunctionNFe.RoundDecimal(value, 4); }
        }
        public bool pFCPSTSpecified
        {
            get
            {
                return this.pFCPST.HasValue;
            }
        }

        private decimal? _vFcpst;
        /// <summary>
        /// Valor do ICMS relativo ao Fundo de Combate à Pobreza (FCP) (v2.0)
        /// </summary>
        public decimal? vFCPST
        {
            get { return _vFcpst; }
            set { _vFcpst = value; }
        }
        public bool vFCPSTSpecified
        {
            get { return this.vFCPST.HasValue; }
        }

        private decimal m_pCredSN;
        /// <summary>
        /// Alíquota aplicável de cálculo do crédito (Simples Nacional), correspondente à alíquota efetiva de cada faixa de tributação.
        /// </summary>
        public decimal pCredSN
        {
            get { return m_pCredSN; }
            set { m_pCredSN = value; }
        }

        private decimal m_vCredICMSSN;
        /// <summary>
        /// Valor crédito do ICMS que pode ser aproveitado nos termos do art. 23 da LC 123 (Simples Nacional)
        /// </summary>
        public decimal vCredICMSSN
        {
            get { return m_vCredICMSSN; }
            set { m_vCredICMSSN = value; }
        }
    }
}
