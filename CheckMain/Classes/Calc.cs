/*
 * Shows a calculator window while keeping a single instance: the static form is closed and
 * disposed, then replaced by a new one that is shown.
 */
using System;
using Softgroup.NetCalculator;

namespace CheckMain.Classes
{
	public class Calc
	{
        private static CheckMain.FORMS.FRMCalc _Calc = new CheckMain.FORMS.FRMCalc();

        public static void Show()
		{
			// The calculator library's License fields are set before the form is created.
			License.LicenseName = "Example Licensee";
			License.LicenseUser = "licensee@mail.example";
			License.LicenseKey = "LICENSE_KEY_PLACEHOLDER";

			try
			{
                _Calc.Close();
			}
			catch (Exception)
			{
				throw;
			}

			try
			{
                _Calc.Dispose();
            }
			catch (Exception)
			{
				throw ;
			}
			
			try
			{
				_Calc = new CheckMain.FORMS.FRMCalc();
				_Calc.Show();
			}
			catch (Exception)
			{
				throw;
			}
		}
	}
}
