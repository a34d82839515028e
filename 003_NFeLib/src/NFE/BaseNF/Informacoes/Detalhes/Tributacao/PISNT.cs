using System.Xml.Serialization;
using NFeLib.NFE.UtilsIndSinc;
using System.Windows.Forms;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class PISNT
    {
        private string m_CST;
        /// <summary>
        /// Código da situação tributária do PIS:
        /// 04 - Operação tributável (tributação monofásica (alíquota zero)
        /// 06 - Operação tributável (alíquota zero)
        /// 07 - Operação isenta da contribuição
        /// 08 - Operação sem incidência da contribuição
        /// 09 - Operação com suspensão da contribuição
        /// </summary>
        public string CST
        {
            get
            {
                return m_CST;
            }
            set
            {
                m_CST = value;
            }
        }
    }
}
