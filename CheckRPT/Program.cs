/*
 * Enables visual styles, then runs FRMDesignChMain as the main window; the app ends when that
 * window closes.
 */
using System;
using System.Windows.Forms;
using CheckRPT.Forms;


namespace CheckRPT
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new FRMDesignChMain());
        }
    }
}
