/*
 * Holds a set of NFe configuration values as plain properties with no validation or logic. An
 * instance starts with every string null and every integer 0 until a caller assigns them after the
 * parameterless constructor. Nothing in this class reads or checks the values, so their meaning
 * and units are defined by whoever consumes them.
 */
using NFeLib.NFE.WebServicesIndSinc;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFEIndSinc
{
    public class NFeConfig
    {
        private string m_TipoImpDanfe;
        private string m_TipoAmbiente;
        private string m_TipoEmissao;

        private string m_VersaoProc;
        private string m_NFeSerie;

        private int m_NumBuscaRespWS;
        private int m_IntervaloBuscaWS;
        private int m_TimeoutWS;

        private string m_IWebService;

        public NFeConfig()
        {
        }

        public string TipoImpDanfe
        {
            get { return m_TipoImpDanfe; }
            set { m_TipoImpDanfe = value; }
        }

        public string TipoAmbiente
        {
            get { return m_TipoAmbiente; }
            set { m_TipoAmbiente = value; }
        }

        public string TipoEmissao
        {
            get { return m_TipoEmissao; }
            set { m_TipoEmissao = value; }
        }

        public string VersaoProc
        {
            get { return m_VersaoProc; }
            set { m_VersaoProc = value; }
        }

        public string NFeSerie
        {
            get { return m_NFeSerie; }
            set { m_NFeSerie = value; }
        }

        public int NumBuscaRespWS
        {
            get { return m_NumBuscaRespWS; }
            set { m_NumBuscaRespWS = value; }
        }
        public int IntervaloBuscaWS
        {
            get { return m_IntervaloBuscaWS; }
            set { m_IntervaloBuscaWS = value; }
        }


        public int TimeoutWS
        {
            get { return m_TimeoutWS; }
            set { m_TimeoutWS = value; }
        }

        /// <summary>
        /// This is only a string holding a name; although it shares its name with the IWebService
        /// interface used by WebRequestWS, the class never turns it into an implementation.
        /// </summary>
        public string IWebService
        {
            get { return m_IWebService; }
            set { m_IWebService = value; }
        }
    }
}
