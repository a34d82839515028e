// Stand-in for MetroFramework.Controls: plain Windows Forms controls under the names TelreRio's forms use,
// with only the members they set beyond the standard ones. No Metro styling.
using System.Windows.Forms;

namespace MetroFramework.Controls
{
    public class MetroComboBox : ComboBox
    {
    }

    public class MetroTabControl : TabControl
    {
    }

    public class MetroTabPage : TabPage
    {
        public bool HorizontalScrollbarBarColor { get; set; }
        public bool VerticalScrollbarBarColor { get; set; }
    }
}
