using System.Drawing;
using CheckMain.Bussinesse;
using CheckSettings;
using Xunit;

public class FontKolFormsTests
{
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
        Assert.True(FontKolForms.FontProgram.Bold);
        Assert.Equal(8f, FontKolForms.FontProgram.Size);
    }
}
