/*
 * Kills every running process named CheckMain.vshost and waits for each to end; a failure is shown
 * in a message box and the loop moves on.
 */
using System;

namespace CheckMain.Classes
{
	public class Process
	{
		public static void  Exit()
		{
			foreach (System.Diagnostics.Process p in System.Diagnostics.Process.GetProcessesByName("CheckMain.vshost"))
			{
				try
				{
					p.Kill();
					p.WaitForExit();
				}
				catch (Exception ex)
				{
					System.Windows.Forms.MessageBox.Show(ex.Message,"پیغام سیستم");
				}
			}
		}
	}
}
