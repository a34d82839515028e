
/*
 * Stores an address as eleven strings that XmlSerializer writes as child elements, and fone is the
 * only one gated by a ShouldSerialize method. Every other property is written whenever it is
 * non-null, even as an empty element, and none is checked for length or format.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.EmitenteIndSinc
{
    public class enderEmit
    {
        private string m_xLgr;

        private string m_nro;

        private string m_xCpl;

        private string m_xBairro;

        /// <summary>
        /// cMun and xMun are stored separately and never cross-checked, so a code and a name that
        /// disagree are kept as given.
        /// </summary>
        private string m_cMun;

        private string m_xMun;

        private string m_UF;

        private string m_CEP;

        private string m_cPais;

        private string m_xPais;

        private string m_fone;


        public enderEmit()
        {
        }

        public string xLgr
        {
            get
            {
                return m_xLgr;
            }
            set
            {
                m_xLgr = value;
            }
        }

        public string nro
        {
            get
            {
                return m_nro;
            }
            set
            {
                m_nro = value;
            }
        }

        public string xCpl
        {
            get
            {
                return m_xCpl;
            }
            set
            {
                m_xCpl = value;
            }
        }

        public string xBairro
        {
            get
            {
                return m_xBairro;
            }
            set
            {
                m_xBairro = value;
            }
        }

        public string cMun
        {
            get
            {
                return m_cMun;
            }
            set
            {
                m_cMun = value;
            }
        }

        public string xMun
        {
            get
            {
                return m_xMun;
            }
            set
            {
                m_xMun = value;
            }
        }

        public string UF
        {
            get
            {
                return m_UF;
            }
            set
            {
                m_UF = value;
            }
        }

        public string CEP
        {
            get
            {
                return m_CEP;
            }
            set
            {
                m_CEP = value;
            }
        }

        public string cPais
        {
            get
            {
                return m_cPais;
            }
            set
            {
                m_cPais = value;
            }
        }

        public string xPais
        {
            get
            {
                return m_xPais;
            }
            set
            {
                m_xPais = value;
            }
        }

        /// <summary>
        /// fone is stored exactly as given, so spaces or punctuation count toward the length test
        /// in ShouldSerializefone.
        /// </summary>
        public string fone
        {
            get
            {
                return m_fone;
            }
            set
            {
                m_fone = value;
            }
        }

        /// <summary>
        /// XmlSerializer calls this by name before writing fone and leaves the element out when it
        /// returns false. The null test must come first: the || short-circuits, and fone.Length
        /// would throw on null. Worked cases: null, "" and "1234567" (7 characters) are omitted,
        /// while "12345678" (8 characters) is written.
        /// </summary>
        public bool ShouldSerializefone()
        {
            return !(fone == null || fone == string.Empty || fone.Length < 8);
        }
    }
}
