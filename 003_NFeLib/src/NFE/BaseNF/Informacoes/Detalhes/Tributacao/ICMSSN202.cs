using NFeLib.NFE.UtilsIndSinc;
using NFeLib.NFE.BaseNF;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class ICMSSN202 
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
        /// 202 – Tributada pelo Simples Nacional sem permissão de crédito e com cobrança do ICMS por Substituição Tributária
        /// 203 – Isenção do ICMS no Simples Nacional para faixa de receita bruta e com cobrança do ICMS por Substituição Tributária
        /// </summary>
        public string CSOSN
        {
            get { return m_CSOSN; }
            set { m_CSOSN = value; }
        }

        private string m_modBCST;
        /// <summary>
        /// Modalidade de determinação da BC do ICMS ST:
        ///0 – Preço tabelado ou máximo sugerido;
        ///1 – Lista Negativa (valor);
        ///2 – Lista Positiva (valor);
        ///3 – Lista Neutra (valor);
        ///4 – Margem Valor Agregado (%);
        ///5 – Pauta (valor);
        /// </summary>
        public string modBCST
        {
            get { return m_modBCST; }
            set { m_modBCST = value; }
        }

        private decimal? _pMvast;
        /// <summary>
        /// Percentual da margem de valor Adicionado do ICMS ST (v2.0)
        /// </summary>
        public decimal? pMVAST
        {
            get
            {
                return FunctionNFe.RoundDecimal(_pMvast, 4);
            }
            set { _pMvast = FunctionNFe.RoundDecimal(value, 4); }
        }
        public bool ShouldSerializepMVAST()
        {
            return this.pMVAST.HasValue;
        }

        private decimal? _pRedBcst;
        /// <summary>
        /// Percentual da Redução de BC do ICMS ST para operações interestaduais
        /// </summary>
        public decimal? pRedBCST
        {
            get { return FunctionNFe.RoundDecimal(_pRedBcst, 4); }
            set { _pRedBcst = FunctionNFe.RoundDecimal(value, 4); }
        }

        public bool ShouldSerializepRedBCST()
        {
            return this.pRedBCST.HasValue;
        }

        private decimal _vBcst;
        /// <summary>
        /// Valor da BC do ICMS ST, incluindo o IPI (v2.0)
        /// </summary>
        public decimal vBCST
        {
            get { return _vBcst; }
            set { _vBcst = FunctionNFe.RoundDecimal(value, 2); }
        }

        private decimal _pIcmsst;
        /// <summary>
        /// Alíquota do imposto do ICMS ST (v2.0)
        /// </summary>
        public decimal pICMSST
        {
            get { return _pIcmsst; }
            set { _pIcmsst = FunctionNFe.RoundDecimal(value, 4); }
        }

        private decimal _vIcmsst;
        /// <summary>
        /// Valor do ICMS ST (v2.0)
        /// </summary>
        public decimal vICMSST
        {
            get { return _vIcmsst; }
            set { _vIcmsst = FunctionNFe.RoundDecimal(value, 2); }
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
    }
}
