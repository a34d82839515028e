using System.Xml.Serialization;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>    
    /// Informar nos itens tributados pelo IPI
    /// Informações do IPI devolvido
    /// </summary>
    public class IPI
    {
        private string m_clEnq;
        /// <summary>
        /// Classe de enquadramento do IPI para Cigarros e Bebidas
        ///Elemento não existe em NFCe
        /// </summary>
        public string clEnq
        {
            get { return m_clEnq; }
            set { m_clEnq = value; }
        }

        private string m_CNPJProd;
        /// <summary>
        /// CNPJ do produtor da mercadoria, quando diferente do emitente. 
        ///Somente para os casos de exportação direta ou indireta.
        ///Elemento não existe em NFCe
        /// </summary>
        public string CNPJProd
        {
            get { return m_CNPJProd; }
            set { m_CNPJProd = value; }
        }

        private string m_cSelo;
        /// <summary>
        /// Código do selo de controle IPI
        /// Nota: Utilizado somente quando da utilização de selo de controle do IPI.
        ///Elemento não existe em NFCe
        /// </summary>
        public string cSelo
        {
            get { return m_cSelo; }
            set { m_cSelo = value; }
        }

        private string m_qSelo;
        /// <summary>
        /// Quantidade de selo de controle
        /// Nota: Utilizado somente quando da utilização de selo de controle do IPI.
        ///Elemento não existe em NFCe
        /// </summary>
        public string qSelo
        {
            get { return m_qSelo; }
            set { m_qSelo = value; }
        }

        private string m_cEnq;
        /// <summary>
        /// Código de Enquadramento Legal do IPI, tabela já existente no sistema (v2.0)
        /// </summary>
        public string cEnq
        {
            get { return m_cEnq; }
            set { m_cEnq = value; }
        }

        private IPITrib m_IPITrib;
        /// <summary>
        /// IPI Trib
        /// </summary>
        public IPITrib IPITrib
        {
            get
            {
                return this.m_IPITrib;
            }
            set
            {
                this.m_IPITrib = value;
            }
        }
        private IPINT m_IPINT;
        /// <summary>
        /// IPI NT
        /// </summary>
        public IPINT IPINT
        {
            get
            {
                return this.m_IPINT;
            }
            set
            {
                this.m_IPINT = value;
            }
        }
    }
}
