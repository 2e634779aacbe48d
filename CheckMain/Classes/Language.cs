using System;
using System.Windows.Forms;

namespace CheckMain.Classes
{
    public class Language
    {
        /// <summary>
        /// The first installed input language whose culture name or English name starts with the
        /// requested language is set as the current culture and input language.
        /// </summary>
        public static void Changelanguage(string Language)
        {
            foreach (InputLanguage lang in InputLanguage.InstalledInputLanguages)
            {
                if (string.IsNullOrEmpty(Language)
                    || !(lang.Culture.Name.StartsWith(Language, StringComparison.OrdinalIgnoreCase)
                         || lang.Culture.EnglishName.StartsWith(Language, StringComparison.OrdinalIgnoreCase)))
                {
                    continue;
                }
                Application.CurrentCulture = lang.Culture;
                Application.CurrentInputLanguage = lang;
                break;
            }
        }
    }
}
