using System.Windows.Forms;

namespace CheckMain.UI
{
    /// <summary>
    /// The main window's status bar; FRMMain writes the signed-in user's name into tssuser.
    /// </summary>
    public partial class UCStatuse : UserControl
    {
        public UCStatuse()
        {
            InitializeComponent();
        }
    }
}
