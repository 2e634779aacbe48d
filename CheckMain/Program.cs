using System;
using System.Windows.Forms;
using CheckMain.Forms;

namespace CheckMain
{
    static class Program
    {
        /// <summary>
        /// The login comes first: it sets ClsUser.SelectedUserID, which FRMMain reads for its
        /// status bar. Cancel at the login ends the program.
        /// </summary>
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            using (FRMLogin login = new FRMLogin())
            {
                if (login.ShowDialog() != DialogResult.OK)
                {
                    return;
                }
            }
            Application.Run(new FRMMain());
        }
    }
}
