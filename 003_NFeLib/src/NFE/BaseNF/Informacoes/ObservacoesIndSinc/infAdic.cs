/*
 * Holds two free-text strings, and XmlSerializer omits each one when it is null, empty or only
 * whitespace.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.ObservacoesIndSinc
{
    public class infAdic
    {
        private string m_infAdFisco;

        private string m_infCpl;


        public infAdic()
        {
        }

        public string infAdFisco
        {
            get
            {
                return m_infAdFisco;
            }
            set
            {
                m_infAdFisco = value;
            }
        }

        /// <summary>
        /// The property is read once into a local and trimmed only for the test, so the stored
        /// value is not changed and " a " is written with its spaces. Example: "   " trims to
        /// length 0 and is omitted.
        /// </summary>
        public bool ShouldSerializeinfAdFisco()
        {
            var infAdFisco1 = infAdFisco;
            return !(infAdFisco1 is null || infAdFisco1.Trim().Length == 0);
        }

        public string infCpl
        {
            get
            {
                return m_infCpl;
            }
            set
            {
                m_infCpl = value;
            }
        }

        public bool ShouldSerializeinfCpl()
        {
            var infCpl1 = infCpl;
            return !(infCpl1 is null || infCpl1.Trim().Length == 0);
        }
    }
}
