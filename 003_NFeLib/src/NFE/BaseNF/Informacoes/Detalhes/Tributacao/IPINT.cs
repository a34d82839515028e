using System.Xml.Serialization;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class IPINT
    {
        private string m_CST;
        /// <summary>
        /// Código da situação tributária do IPI
        ///01 - Entrada tributada com alíquota zero 
        ///02 - Entrada isenta
        ///03 – Entrada não-tributada
        ///04 – Entrada imune
        ///05 – Entrada com suspensão
        ///51 – Saída tributada com alíquota zero 
        ///52 – Saída isenta 
        ///53 – Saída não-tributada
        ///54 – Saída imune 
        ///55 – Saída com suspensão
        /// </summary>
        public string CST
        {
            get
            {
                return this.m_CST;
            }
            set
            {
                this.m_CST = value;
            }
        }
    }
}
