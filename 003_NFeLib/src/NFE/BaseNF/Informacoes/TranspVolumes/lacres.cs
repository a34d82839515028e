/*
 * Wraps a single string, nLacre, with no checks; a null value is left out when serialized.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes
{
    public class lacres
    {
        private string m_nLacre;


        public lacres()
        {
        }

        public string nLacre
        {
            get
            {
                return m_nLacre;
            }
            set
            {
                m_nLacre = value;
            }
        }
    }
}
