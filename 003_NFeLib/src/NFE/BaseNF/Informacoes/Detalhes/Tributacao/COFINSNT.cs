/*
 * Carries only the CST code of this COFINS group as a string, stored and returned unchanged.
 */
using System.Windows.Forms;


namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
{
    public class COFINSNT
    {
        private string m_CST;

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
