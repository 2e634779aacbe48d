using System;
using System.Drawing;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.UI;
using Xunit;

/// <summary>
/// A list panel on a fresh database; the font settings are set back afterwards.
/// </summary>
public class ListFontTests : FreshDatabase, IDisposable
{
    readonly FontKolFormsTests _FontSettings = new FontKolFormsTests();

    public new void Dispose()
    {
        _FontSettings.Dispose();
        base.Dispose();
    }

    [Fact]
    public void ChosenFontIsTheFontOfTheChequeListCellsAndItsRowsFitIt()
    {
        new CLSCheckM { NUmber = "1001", Price = 3500000, Bank = "ملت", ST = ENStatus.mojod, SarresidM = DateTime.Today, ReceptionDateM = DateTime.Today }.Save();
        string name = SystemFonts.DefaultFont.FontFamily.Name;
        FontKolForms.FontProgram = new Font(name, 14f, FontStyle.Italic);
        // The next start of the program reads the font from the settings.
        FontKolForms._FontProgram = null;
        using (Form window = new Form())
        {
            UCCheckDar panel = ListPanelTests.Open<UCCheckDar>(window);
            DataGridViewRow row = ListPanelTests.Find<DataGridView>(panel, "DGridDaryaftani").Rows[0];
            Font font = row.Cells["Number"].InheritedStyle.Font;
            Assert.Equal(new object[] { name, 14f, true, false }, new object[] { font.Name, font.Size, font.Italic, font.Bold });
            // Mono draws no cell text that is taller than its row.
            Assert.True(row.Height >= font.Height + 9, row.Height + " < " + font.Height + " + 9");
        }
    }
}
