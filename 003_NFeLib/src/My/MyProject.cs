using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;

namespace NFeLib.My
{
    /// <summary>
    /// My.Application of the library: Info gives the running program's folder, where the XSD
    /// folders are shipped.
    /// </summary>
    [StandardModule]
    [HideModuleName]
    internal sealed class MyProject
    {
        private static readonly ApplicationBase m_AppObjectProvider = new ApplicationBase();

        internal static ApplicationBase Application
        {
            get { return m_AppObjectProvider; }
        }
    }
}
