/*
 * Lazily builds one shared program font from four values read through CLSRegistry, and writes
 * those values back whenever a new font is assigned. The getter reads the stored name, size,
 * italic and bold settings only while the cached field is null, and falls back to bold Tahoma at
 * size 8 when no name is stored. Later reads return the cached font until the setter replaces it.
 * Any exception while building is shown in a message box, and the cached value, possibly still
 * null, is returned.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using CheckSettings;

namespace CheckMain.Bussinesse
{
    public class FontKolForms
    {
        static string _Name="";
        static string _Size="";
        static string _Italic="";
        static string _Bold="";
        public static Font _FontProgram=null;
        public static Font FontProgram
        {
            get 
            { 
                try
                {
                    if (_FontProgram == null)
                    {
                        var _Name = CLSRegistry.Read("FontNameForm");
                        float __Size = 0f;
                        // A missing or unparsable size leaves __Size at 0; the Font constructor
                        // rejects sizes of 0 or less, so that case ends in the catch below.
                        float.TryParse(CLSRegistry.Read("FontSizeForm"), out __Size);
                        bool __Italic = false;
                        bool.TryParse(CLSRegistry.Read("FontItalicForm"), out __Italic);
                        bool __Bold = false;
                        bool.TryParse(CLSRegistry.Read("FontBoldForm"), out __Bold);
                        // Only an empty or null name triggers the defaults, and then all four
                        // values are replaced, so a stored size of 12 with no name still gives
                        // Tahoma 8 bold.
                        if (_Name == null || string.IsNullOrEmpty(_Name))
                        {
                            _Name = "Tahoma";
                            __Size = 8;
                            __Italic = false;
                            __Bold = true;
                        }
                        // Flags are OR-ed together, so bold plus italic yields Bold | Italic.
                        FontStyle __FontStyle = FontStyle.Regular;
                        if (__Bold)
                        {
                            __FontStyle = __FontStyle | FontStyle.Bold;
                        }
                        if (__Italic)
                        {
                            __FontStyle = __FontStyle | FontStyle.Italic;
                        }
                        _FontProgram = new Font(new FontFamily(_Name), __Size, __FontStyle);
                    }
                }
                catch (Exception ex)
                {
                    MessageBox.Show(ex.Message, "پيغام سيستم");
                }
                return FontKolForms._FontProgram;
            }
            set 
            { 
                FontKolForms._FontProgram = value;
                // FontProgram is read back through the getter, which returns the value just cached
                // because it is non-null; the booleans are written as "True"/"False", which
                // bool.TryParse reads back.
                CLSRegistry.Write("FontNameForm", FontProgram.Name);
                CLSRegistry.Write("FontSizeForm", FontProgram.Size.ToString());
                CLSRegistry.Write("FontItalicForm", FontProgram.Italic.ToString());
                CLSRegistry.Write("FontBoldForm", FontProgram.Bold.ToString());
            }
        }
    }
}
