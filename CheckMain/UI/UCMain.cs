using System.Windows.Forms;

namespace CheckMain.UI
{
    /// <summary>
    /// The home panel under the list panels; Escape in the main window brings it back into view.
    /// </summary>
    public partial class UCMain : UserControl
    {
        public UCMain()
        {
            InitializeComponent();
        }
    }
}
