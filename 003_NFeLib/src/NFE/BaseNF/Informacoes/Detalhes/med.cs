using System.Windows.Forms;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes
{
    /// <summary>
    /// Classe prod med
    /// </summary>
    public class med
    {
        private decimal _qLote;
        private decimal _vPmc;

        private string m_cProdANVISA;
        private string m_nLote;

        private string m_dFab;
        private string m_dVal;
        /// <summary>
        /// Construtor
        /// </summary>
        public med()
        {
        }

        /// <summary>
        /// Código de Produto da ANVISA
        /// </summary>
                public string cProdANVISA
        {
            get
            {
                return m_cProdANVISA;
            }
            set
            {
                m_cProdANVISA = value;
            }
        }
        /// <summary>
        /// Verifica se serializa o cProdANVISA
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializecProdANVISA()
        {
            return ((cProdANVISA != null) && (!string.IsNullOrEmpty(cProdANVISA)));
        }
        /// <summary>
        /// Número do Lote
        /// </summary >
        public string nLote
        {
            get
            {
                return m_nLote;
            }
            set
            {
                m_nLote = value;
            }
        }
        /// <summary>
        /// Verifica se serializa o nLote
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializenLote()
        {
            return (!string.IsNullOrEmpty(nLote));
        }
        /// <summary>
        /// Quantidade de produto no Lote
        /// </summary>
                public decimal qLote
        {
            get
            {
                return _qLote;
            }
            set
            {
                _qLote = FunctionNFe.RoundDecimal(value, 3);
            }
        }
        /// <summary>
        /// Verifica se serializa a qLote
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializeqLote()
        {
            return (qLote > 0);
        }
        /// <summary>
        /// Data de Fabricação do Produto
        /// </summary>
                public string dFab
        {
            get
            {
                return m_dFab;
            }
            set
            {
                m_dFab = value;
            }
        }
        /// <summary>
        /// Verifica se serializa o dFab
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializedFab()
        {
            return (!string.IsNullOrEmpty(dFab));
        }
        /// <summary>
        /// Data de Validade do Produto 
        /// </summary>
                public string dVal
        {
            get
            {
                return m_dVal;
            }
            set
            {
                m_dVal = value;
            }
        }
        /// <summary>
        /// Verifica se serializa o dVal
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializedVal()
        {
            return (!string.IsNullOrEmpty(dVal));
        }
        /// <summary>
        /// Preço Máximo ao Consumidor
        /// </summary>
                public decimal vPMC
        {
            get
            {
                return _vPmc;
            }
            set
            {
                _vPmc = FunctionNFe.RoundDecimal(value, 2);
            }
        }
    }
}
