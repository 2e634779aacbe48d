/*
 * Reads and writes string values under one fixed per-user registry key, or under that key with an
 * upper-cased suffix, so callers pass only a value name. Reads turn any failure into an empty
 * string, while writes let exceptions reach the caller.
 */
using System;
using Microsoft.Win32;

namespace CheckSettings
{
    public class CLSRegistry
    {
        public static string Read(string Key)
        {
            try
            {
                // GetValue returns null when the key itself is absent, so ToString throws and the
                // catch gives ""; a missing value under an existing key returns the "" default.
                return Registry.GetValue(@"HKEY_CURRENT_USER\"+@"Software\"+@"Daldaro\"+@"CheckPrint",Key,"").ToString();
            }
            catch (Exception err)
            {
                return "";
            }
        }
        public static string Read(string Key, string DLL)
        {
            try
            {
                // The suffix is appended with no separator, so DLL "ab" reads the key whose name
                // ends in "CheckPrintAB"; a stored value that is not a string fails the cast and
                // also yields "".
                string VAR = (string)Registry.GetValue(@"HKEY_CURRENT_USER\" + @"Software\" + @"Daldaro\" + @"CheckPrint"+DLL.ToUpperInvariant(), Key, "");

                // Null here means the key itself does not exist.
                if(VAR == null)
                {
                    VAR = "";
                }

                return VAR;
            }
            catch (Exception err)
            {
                return "";
            }
        }
        public static void Write(string Key, string value)
        {
            Registry.SetValue(@"HKEY_CURRENT_USER\" + @"Software\" + @"Daldaro\" + @"CheckPrint", Key, value);
        }
        public static void Write(string Key, string value, string DLL)
        {
            // SetValue creates the suffixed key if it does not yet exist.
            Registry.SetValue(@"HKEY_CURRENT_USER\" + @"Software\" + @"Daldaro\" + @"CheckPrint"+DLL.ToUpperInvariant(), Key, value);
        }
    }
}
