/*
 * Stores a last row index as text in the registry value "LastIndex", and reads back 0 when that
 * value is missing, empty or not an integer.
 */
using System;

namespace CheckSettings
{
    public class CLSSettings
    {
        public static int LastRowIndex
        {
            get
            {
                try
                {
                    // An unset value reads as "", which int.Parse rejects, so the catch returns 0.
                    return int.Parse(CLSRegistry.Read("LastIndex").ToString());
                }
                catch(Exception err)
                {
                    return 0;
                }
            }
            set
            {
                CLSRegistry.Write("LastIndex", value.ToString());
            }
        }
    }
}
