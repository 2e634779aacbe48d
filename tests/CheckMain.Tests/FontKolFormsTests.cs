/*
 * Checks that FontKolForms.FontProgram is kept in four registry settings. Setting the font writes
 * those settings, and clearing the cached _FontProgram makes the next read rebuild the font from
 * them. Each instance reads the settings when created, and Dispose writes them back.
 */
using System;
using System.Drawing;
using System.Linq;
using CheckMain.Bussinesse;
using CheckSettings;
using Xunit;

/// <summary>
/// Sets the font settings back afterwards, and drops the font read from them.
/// </summary>
public class FontKolFormsTests : IDisposable
{
    static readonly string[] Settings = { "FontNameForm", "FontSizeForm", "FontItalicForm", "FontBoldForm" };
    readonly string[] _Saved = Settings.Select(name => CLSRegistry.Read(name)).ToArray();

    public void Dispose()
    {
        for (int i = 0; i < Settings.Length; i++)
        {
            CLSRegistry.Write(Settings[i], _Saved[i]);
        }
        FontKolForms._FontProgram = null;
    }

    [Fact]
    public void ProgramFontIsKeptInTheRegistry()
    {
        string name = SystemFonts.DefaultFont.FontFamily.Name;
        FontKolForms.FontProgram = new Font(name, 10f, FontStyle.Italic);
        FontKolForms._FontProgram = null;

        Font font = FontKolForms.FontProgram;
        Assert.Equal(new object[] { name, 10f, true, false }, new object[] { font.Name, font.Size, font.Italic, font.Bold });

        CLSRegistry.Write("FontNameForm", "");
        FontKolForms._FontProgram = null;
        // With the name setting emptied, the rebuilt font is expected to be bold and 8 points.
        Assert.True(FontKolForms.FontProgram.Bold);
        Assert.Equal(8f, FontKolForms.FontProgram.Size);
    }
}
