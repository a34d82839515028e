/*
 * Declares an empty class with only a parameterless constructor.
 */
namespace NFeLib
{
    public class InutilizarNFCe
    {
        public InutilizarNFCe()
        {

        }
    }
}
