using System.Xml.Serialization;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    /// <summary>
    /// Informações de todos os tributos com incidência no item da nota fiscal eletrônica
    /// </summary>
    public class imposto
    {
        private decimal m_vTotTrib;
        /// <summary>
        /// Valor estimado total de impostos importação
        /// </summary>
        public decimal vTotTrib 
        {
            get { return m_vTotTrib; }
            set { m_vTotTrib = value; }
        }
        public bool ShouldSerializevTotTrib()
        {
            return decimal.Compare(this.vTotTrib, 0) != 0;
        }

        private ICMS m_ICMS;
        /// <summary>
        /// Tributação do ICMS
        /// </summary>
        public ICMS ICMS
        {
            get { return this.m_ICMS; }
            set { this.m_ICMS = value; }
        }

        private IPI m_IPI;
        /// <summary>
        /// Tributação do IPI
        /// </summary>
        public IPI IPI
        {
            get { return m_IPI; }
            set { m_IPI = value; }
        }

        private II m_II;
        /// <summary>
        /// Valor do Imposto de Importação
        /// </summary>
        public II II
        {
            get { return m_II; }
            set { m_II = value; }
        }

        private PIS m_PIS;
        /// <summary>
        /// PIS do item da NFe
        /// </summary>
        public PIS PIS
        {
            get { return m_PIS; }
            set { m_PIS = value; }
        }

        private PISST m_PISST;
        /// <summary>
        /// PIS isento Substituído do item da NFe
        /// </summary>
        public PISST PISST
        {
            get { return m_PISST; }
            set { m_PISST = value; }
        }

        private COFINS m_COFINS;
        /// <summary>
        /// COFINS do item da NFe
        /// </summary>
        public COFINS COFINS
        {
            get { return m_COFINS; }
            set { m_COFINS = value; }
        }

        private COFINSST m_COFINSST;
        /// <summary>
        /// COFINS isento Substituido do item da NFe
        /// </summary>
        public COFINSST COFINSST
        {
            get { return m_COFINSST; }
            set { m_COFINSST = value; }
        }

        private ICMSUFDest m_iCMSUFDest;
        /// <summary>
        /// Tributação do ICMS Inter estadual
        /// </summary>
        public ICMSUFDest  iCMSUFDest
        {
            get { return m_iCMSUFDest; }
            set { m_iCMSUFDest = value; }
        }

        private ISSQN m_ISSQN;
        /// <summary>
        /// Impostos sobre serviço
        /// </summary>
        public ISSQN  ISSQN
        {
            get { return m_ISSQN; }
            set { m_ISSQN = value; }
        }
        public imposto()
        {
            ICMS = new ICMS();
            PIS = new PIS();
            COFINS = new COFINS();           
        }
    }
}
