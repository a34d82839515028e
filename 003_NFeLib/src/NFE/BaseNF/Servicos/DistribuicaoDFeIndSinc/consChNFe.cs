/*
 * Wraps a single chNFe string; the empty constructor leaves it null until a caller sets it.
 */
namespace NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;

public class consChNFe
{
    private string m_chNFe;
    public consChNFe()
    {
    }

    public string chNFe 
    {
        get
        {
            return m_chNFe;
        }

        set
        {
            m_chNFe = value;
        }
    }
}
