using System.Windows.Forms;

namespace CheckMain.Classes
{
    public class Language
    {
        /// <summary>
        /// Each pass overwrites the previous one. The last installed input language is left as the
        /// current culture and input language.
        /// </summary>
        public static void Changelanguage(string Language)
        {
            foreach (InputLanguage lang in InputLanguage.InstalledInputLanguages)
            {
                Application.CurrentCulture = lang.Culture;
                Application.CurrentInputLanguage = lang;
            }
        }
    }
}
