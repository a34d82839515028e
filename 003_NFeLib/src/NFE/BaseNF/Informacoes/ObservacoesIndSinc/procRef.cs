/*
 * Stores nProc and indProc as plain strings with no checks. XmlSerializer omits either one when it
 * is null and writes an empty element when it is an empty string.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.ObservacoesIndSinc
{
    public class procRef
    {
        private string m_nProc;

        private string m_indProc;


        public procRef()
        {
        }

        public string nProc
        {
            get
            {
                return m_nProc;
            }
            set
            {
                m_nProc = value;
            }
        }

        public string indProc
        {
            get
            {
                return m_indProc;
            }
            set
            {
                m_indProc = value;
            }
        }
    }
}
