/*
 * Holds the identification block as strings, gates seven optional ones with XmlSerializer
 * ShouldSerialize methods, and writes a list of NFref entries as repeated child elements.
 * XmlSerializer looks up each ShouldSerializeX by name at write time, so renaming a property
 * without renaming its method turns that gate off. Gated values are omitted when null or empty,
 * while ungated strings are omitted only when null, so an empty string becomes an empty element.
 * No value is parsed, so dates and codes keep whatever text the caller supplies.
 */
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc
{
    public class ide
    {
        private string m_cUF;

        private string m_cNF;

        private string m_natOp;

        private string m_mod;

        private string m_serie;

        private string m_nNF;

        /// <summary>
        /// dEmi and dSaiEnt have no gate, while dhEmi and dhSaiEnt do. Setting dEmi to "" still
        /// writes an empty dEmi element, whereas "" on dhEmi drops it.
        /// </summary>
        private string m_dEmi;

        private string m_dSaiEnt;

        /// <summary>
        /// Dates here are plain strings, so any format or time-zone text is written unchanged.
        /// </summary>
        private string m_dhEmi;

        private string m_dhSaiEnt;

        private string m_tpNF;

        private string m_idDest;

        private string m_cMunFG;

        private string m_tpImp;

        private string m_tpEmis;

        /// <summary>
        /// cDV is stored as given; nothing here computes it or checks it against the other fields.
        /// </summary>
        private string m_cDV;

        private string m_tpAmb;

        private string m_finNFe;

        private string m_indFinal;

        private string m_indPres;

        private string m_procEmi;

        private string m_verProc;

        private string m_dhCont;

        private string m_xJust;

        /// <summary>
        /// The list starts as null, so callers must assign a list before adding references;
        /// otherwise Add through the getter throws.
        /// </summary>
        private List<NFref> m_NFref;


        /// <summary>
        /// Construction leaves every string and the NFref list null, so a fresh ide serializes with
        /// none of its elements.
        /// </summary>
        public ide()
        {
        }

        public string cUF
        {
            get
            {
                return m_cUF;
            }
            set
            {
                m_cUF = value;
            }
        }

        public string cNF
        {
            get
            {
                return m_cNF;
            }
            set
            {
                m_cNF = value;
            }
        }

        public string natOp
        {
            get
            {
                return m_natOp;
            }
            set
            {
                m_natOp = value;
            }
        }

        public string mod
        {
            get
            {
                return m_mod;
            }
            set
            {
                m_mod = value;
            }
        }

        public string serie
        {
            get
            {
                return m_serie;
            }
            set
            {
                m_serie = value;
            }
        }

        public string nNF
        {
            get
            {
                return m_nNF;
            }
            set
            {
                m_nNF = value;
            }
        }

        public string dEmi
        {
            get
            {
                return m_dEmi;
            }
            set
            {
                m_dEmi = value;
            }
        }

        public string dSaiEnt
        {
            get
            {
                return m_dSaiEnt;
            }
            set
            {
                m_dSaiEnt = value;
            }
        }

        public string dhEmi
        {
            get
            {
                return m_dhEmi;
            }
            set
            {
                m_dhEmi = value;
            }
        }

        /// <summary>
        /// Returns false for null or "", so an unset dhEmi produces no element rather than an empty
        /// one. A whitespace-only value such as " " is still written, because no trimming happens
        /// here.
        /// </summary>
        public bool ShouldSerializedhEmi()
        {
            return !(dhEmi == null || dhEmi == string.Empty);
        }

        public string dhSaiEnt
        {
            get
            {
                return m_dhSaiEnt;
            }
            set
            {
                m_dhSaiEnt = value;
            }
        }

        public bool ShouldSerializedhSaiEnt()
        {
            return !(dhSaiEnt == null || dhSaiEnt == string.Empty);
        }

        public string tpNF
        {
            get
            {
                return m_tpNF;
            }
            set
            {
                m_tpNF = value;
            }
        }

        public string idDest
        {
            get
            {
                return m_idDest;
            }
            set
            {
                m_idDest = value;
            }
        }

        /// <summary>
        /// Same rule as dhEmi: idDest is written only when it holds at least one character.
        /// </summary>
        public bool ShouldSerializeidDest()
        {
            return !(idDest == null || idDest == string.Empty);
        }

        public string cMunFG
        {
            get
            {
                return m_cMunFG;
            }
            set
            {
                m_cMunFG = value;
            }
        }

        public string tpImp
        {
            get
            {
                return m_tpImp;
            }
            set
            {
                m_tpImp = value;
            }
        }

        public string tpEmis
        {
            get
            {
                return m_tpEmis;
            }
            set
            {
                m_tpEmis = value;
            }
        }

        public string cDV
        {
            get
            {
                return m_cDV;
            }
            set
            {
                m_cDV = value;
            }
        }

        public string tpAmb
        {
            get
            {
                return m_tpAmb;
            }
            set
            {
                m_tpAmb = value;
            }
        }

        public string finNFe
        {
            get
            {
                return m_finNFe;
            }
            set
            {
                m_finNFe = value;
            }
        }

        public string indFinal
        {
            get
            {
                return m_indFinal;
            }
            set
            {
                m_indFinal = value;
            }
        }

        /// <summary>
        /// indFinal and indPres are each judged on their own, so one can be written while the other
        /// is omitted.
        /// </summary>
        public bool ShouldSerializeindFinal()
        {
            return !(indFinal == null || indFinal == string.Empty);
        }

        public string indPres
        {
            get
            {
                return m_indPres;
            }
            set
            {
                m_indPres = value;
            }
        }

        public bool ShouldSerializeindPres()
        {
            return !(indPres == null || indPres == string.Empty);
        }

        public string procEmi
        {
            get
            {
                return m_procEmi;
            }
            set
            {
                m_procEmi = value;
            }
        }

        public string verProc
        {
            get
            {
                return m_verProc;
            }
            set
            {
                m_verProc = value;
            }
        }

        public string dhCont
        {
            get
            {
                return m_dhCont;
            }
            set
            {
                m_dhCont = value;
            }
        }

        /// <summary>
        /// dhCont and xJust are gated separately, so one can be written without the other.
        /// </summary>
        public bool ShouldSerializedhCont()
        {
            return !(dhCont == null || dhCont == string.Empty);
        }

        public string xJust
        {
            get
            {
                return m_xJust;
            }
            set
            {
                m_xJust = value;
            }
        }

        public bool ShouldSerializexJust()
        {
            return !(xJust == null || xJust == string.Empty);
        }

        /// <summary>
        /// Without this attribute, XmlSerializer would wrap the items in an extra NFref container
        /// element. With it, each NFref is written as its own sibling element inside ide, in list
        /// order. A null or empty list writes no NFref element at all.
        /// </summary>
        [XmlElement("NFref")]
        public List<NFref> NFref
        {
            get
            {
                return m_NFref;
            }
            set
            {
                m_NFref = value;
            }
        }
    }
}
