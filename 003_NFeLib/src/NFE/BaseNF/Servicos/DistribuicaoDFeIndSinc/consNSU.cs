/*
 * Wraps a single NSU string; the empty constructor leaves it null until a caller sets it.
 */
namespace NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc;

public class consNSU
{
    private string m_NSU;
    public consNSU()
    {
    }

    public string NSU
    {
        get
        {
            return m_NSU;
        }

        set
        {
            m_NSU = value;
        }
    }
}
