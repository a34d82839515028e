/*
 * Pairs a field name and a text value as two strings with no gates. XmlSerializer omits either one
 * when it is null, but writes an empty element for an empty string.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.ObservacoesIndSinc
{
    public class obsCont
    {
        private string m_xCampo;

        private string m_xTexto;


        public obsCont()
        {
        }

        public string xCampo
        {
            get
            {
                return m_xCampo;
            }
            set
            {
                m_xCampo = value;
            }
        }

        public string xTexto
        {
            get
            {
                return m_xTexto;
            }
            set
            {
                m_xTexto = value;
            }
        }
    }
}
