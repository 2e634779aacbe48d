/*
 * Drives the received and issued cheque panels, the reminder form and the main window as a user
 * would: it clicks their buttons, types into their boxes and answers their dialogs, then checks
 * what the grids, labels and saved records show. Every dialog step follows the same order. A
 * handler is registered with OnDialog, or an answer with Answer, and only then is the button
 * clicked, so the response is ready when the dialog appears. The helpers here click buttons and
 * grid cells, read a grid column as text and switch tabs; the rest come from ListPanelTests. Saved
 * records are loaded back by ID 1, the first ID on the fresh database.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using CheckMain;
using CheckMain.Bussinesse;
using CheckMain.UI;
using Xunit;
using static ListPanelTests;

/// <summary>
/// The cheque lists with their dialogs, and the main window, on a fresh database, used through
/// their own buttons, dialogs and Yes/No (with the helpers of ListPanelTests).
/// </summary>
public class MainWindowTests : FreshDatabase
{
    /// <summary>
    /// Finds the named button under root and raises its Click as a press would.
    /// </summary>
    static void Click(Control root, string name)
    {
        Find<Button>(root, name).PerformClick();
    }

    /// <summary>
    /// Picks the first row of the list that the dialog's button opens in SelectMode.
    /// </summary>
    static void Pick(Form dialog, string button)
    {
        // Registered before the click so it is waiting when the button opens the list; pressing
        // BtnSelect there makes the choice.
        OnDialog(picker => Click(picker, "BtnSelect"));
        Click(dialog, button);
    }

    /// <summary>
    /// Ticks the grid's first row by a click in its check box column.
    /// </summary>
    static void Tick(DataGridView grid, string column)
    {
        // Setting CurrentCell first makes the click land on row 0 of the check box column.
        grid.CurrentCell = grid[column, 0];
        // OnClick is protected and DataGridView has no PerformClick, so it is invoked through
        // reflection on Control; the grid's Click handlers then run as they would for a mouse
        // click.
        typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(grid, new object[] { EventArgs.Empty });
    }

    /// <summary>
    /// Reads one column of every row as displayed text, through FormattedValue, so values are
    /// compared as the user sees them; an empty grid gives an empty array.
    /// </summary>
    static string[] Listed(DataGridView grid, string column)
    {
        return grid.Rows.Cast<DataGridViewRow>().Select(r => r.Cells[column].FormattedValue.ToString()).ToArray();
    }

    /// <summary>
    /// Selects the named page on its owning TabControl; the tests keep reading the same grid
    /// afterwards, so the tab change alone is what changes its rows.
    /// </summary>
    static void ShowTab(Control panel, string tab)
    {
        TabPage page = Find<TabPage>(panel, tab);
        ((TabControl)page.Parent).SelectedTab = page;
    }

    [Fact]
    public void ReceivedChequeSavedThroughItsDialogIsListedAndMovedBetweenTabs()
    {
        // The only phonebook entry, so the payer picker's first row is this person.
        new CLSPhonebook { Name = "علی", Family = "رضایی", FullName = "علی رضایی" }.Save();
        using (Form window = new Form())
        {
            UCCheckDar panel = Open<UCCheckDar>(window);
            DataGridView grid = Find<DataGridView>(panel, "DGridDaryaftani");
            // Answers the cheque dialog that BtnAdd_Click opens: number, amount, Solar Hijri due
            // date, payer from the picker and bank, then accept.
            OnDialog(dialog =>
            {
                Type(dialog, "TXTNumber", "778899");
                Type(dialog, "TXTPrice", "1500000");
                Type(dialog, "TXTSarresid", "1403/01/01");
                Pick(dialog, "BtnSelectPardazande");
                Type(dialog, "TXTBank", "ملت");
                Click(dialog, "BtnAccept");
            });
            panel.BtnAdd_Click(panel, EventArgs.Empty);
            Assert.Equal(new[] { "778899" }, Listed(grid, "Number"));
            Assert.Equal(new[] { "علی رضایی" }, Listed(grid, "PardazandeName"));
            // With one cheque of 1500000, the total label reads 1,500,000 with thousands
            // separators, followed by the rial unit.
            Assert.Equal("1,500,000 ریال", Find<Label>(panel, "LBLPriceAll").Text);
            CLSCheckM saved = new CLSCheckM(1);
            // The typed due date 1403/01/01 is expected to be stored as 20 March 2024, and a new
            // cheque starts in the mojod status.
            Assert.Equal(new object[] { 1500000m, new DateTime(2024, 3, 20), "ملت", ENStatus.mojod }, new object[] { saved.Price, saved.SarresidM.Date, saved.Bank, saved.ST });

            Tick(grid, "DGCheck");
            // Yes is queued before the move button is pressed, since the move asks for
            // confirmation.
            Answer(DialogResult.Yes);
            Click(panel, "BTNVagozar");
            // Once handed over, the cheque leaves the first tab's list; on the Vagozar tab its
            // status column shows the handed-over label.
            Assert.Empty(Listed(grid, "Number"));
            ShowTab(panel, "Vagozar");
            Assert.Equal(new[] { "واگذار شده" }, Listed(grid, "STName"));

            // Ticked again, now on the Vagozar tab, and marked as collected, which puts it on the
            // VosolShode tab.
            Tick(grid, "DGCheck");
            Answer(DialogResult.Yes);
            Click(panel, "BTNVosol");
            ShowTab(panel, "VosolShode");
            Assert.Equal(new[] { "778899" }, Listed(grid, "Number"));
            ShowTab(panel, "Mojod");
            // Back on the Mojod tab, a search matching the number still finds nothing, because the
            // cheque has left that tab.
            Type(panel, "TxtSearch", "778");
            Assert.Empty(Listed(grid, "Number"));
        }
    }

    [Fact]
    public void IssuedChequeSavedThroughItsDialogIsListedEditedAndMovedBetweenTabs()
    {
        // One person and one bank, so each picker's first row is the one wanted.
        new CLSPhonebook { Name = "مریم", Family = "احمدی", FullName = "مریم احمدی" }.Save();
        new CLSBank { Name = "ملی", Shobe = "ونک" }.Save();
        using (Form window = new Form())
        {
            UCCheckPar panel = Open<UCCheckPar>(window);
            DataGridView grid = Find<DataGridView>(panel, "DGridPardakhtani");
            OnDialog(dialog =>
            {
                Type(dialog, "TXTNumber", "1001");
                Type(dialog, "TXTPrice", "250000");
                Pick(dialog, "BtnSelectGirande");
                Pick(dialog, "BtnSelectBank");
                Click(dialog, "BtnAccept");
            });
            panel.BtnAddp_Click(panel, EventArgs.Empty);
            Assert.Equal(new[] { "1001" }, Listed(grid, "number"));
            Assert.Equal(new[] { "مریم احمدی" }, Listed(grid, "girandeNameDataGridViewTextBoxColumn"));
            // The bank column joins the bank name and the branch label with no space between them,
            // as the expected text shows.
            Assert.Equal(new[] { "ملیشعبه : ونک" }, Listed(grid, "BankName"));
            // The picked bank is stored by its ID, 1.
            Assert.Equal(1, new CLSCheckSH(1).BankID);

            // Only the amount is retyped before accepting.
            OnDialog(dialog => { Type(dialog, "TXTPrice", "300000"); Click(dialog, "BtnAccept"); });
            // With one row listed, the edit applies to cheque 1: it stays listed under the same
            // number, and its stored amount becomes 300000.
            panel.btnEditP_Click(panel, EventArgs.Empty);
            Assert.Equal(new[] { "1001" }, Listed(grid, "number"));
            Assert.Equal(300000m, new CLSCheckSH(1).Price);

            // Paying moves the cheque from the pardakhtani tab to the pardakht tab, where its
            // status reads as paid.
            Tick(grid, "DGChecked");
            Answer(DialogResult.Yes);
            Click(panel, "BtnElamPardakht");
            Assert.Empty(Listed(grid, "number"));
            ShowTab(panel, "pardakht");
            Assert.Equal(new[] { "پرداخت شده" }, Listed(grid, "sTNameDataGridViewTextBoxColumn"));
            ShowTab(panel, "pardakhtani");
            Type(panel, "TxtSearch", "1001");
            Assert.Empty(Listed(grid, "number"));
        }
    }

    [Fact]
    public void ReceivedChequesPrintWithTheListedRows()
    {
        // Two cheques in different statuses, saved directly through the business class rather than
        // through the dialog.
        new CLSCheckM { NUmber = "100234", Price = 1500000, ST = ENStatus.mojod }.Save();
        new CLSCheckM { NUmber = "100235", Price = 2750000, ST = ENStatus.Vagozar }.Save();
        using (Form window = new Form())
        {
            UCCheckDar panel = Open<UCCheckDar>(window);
            // Printing is expected to write to the console, so Console.Out is captured and
            // restored in finally, even if the click throws, and later tests get the real output
            // back.
            TextWriter output = Console.Out;
            StringWriter printed = new StringWriter();
            Console.SetOut(printed);
            try
            {
                // Answers the print dialog that BtnPrintD opens by pressing its BtnPrint and then
                // closing it.
                OnDialog(dialog => { Click(dialog, "BtnPrint"); dialog.Close(); });
                Click(panel, "BtnPrintD");
            }
            finally
            {
                Console.SetOut(output);
            }
            // The output must carry the CheckM: label and both cheque numbers, whatever the status
            // of each.
            Assert.Contains("CheckM: ", printed.ToString());
            Assert.Contains("100234", printed.ToString());
            Assert.Contains("100235", printed.ToString());
        }
    }

    [Fact]
    public void ReminderListsOnlyTheNotesWhoseDateHasCome()
    {
        // One note falls due yesterday, one tomorrow and one today; only the first and last should
        // be listed, in the order saved.
        new CLSYaddasht { Title = "بیمه", YadavariDateM = DateTime.Today.AddDays(-1) }.Save();
        new CLSYaddasht { Title = "اجاره", YadavariDateM = DateTime.Today.AddDays(1) }.Save();
        new CLSYaddasht { Title = "مالیات", YadavariDateM = DateTime.Today }.Save();
        using (CheckMain.FORMS.FRMYadAvari reminder = new CheckMain.FORMS.FRMYadAvari())
        {
            reminder.Show();
            DataGridView grid = Find<DataGridView>(reminder, "DGYaddasht");
            // The grid is data bound, so titles are read from each row's DataRowView.
            Assert.Equal(new[] { "بیمه", "مالیات" }, grid.Rows.Cast<DataGridViewRow>().Select(r => ((System.Data.DataRowView)r.DataBoundItem)["Title"].ToString()));
        }
    }

    [Fact]
    public void MainWindowShowsTheUserEachRibbonButtonItsPanelUntilEscapeAndEachSideBarFormButtonItsScreen()
    {
        // User 1 is the first user on the fresh database; the status bar is expected to show its
        // name, مدیر.
        ClsUser.SelectedUserID = 1;
        using (FRMMain main = new FRMMain())
        {
            main.Show();
            Assert.Equal("مدیر", Find<UCStatuse>(main, "ucStatuse1").tssuser.Text);
            // panels and ribbon are paired by index: the i-th ribbon button should show the i-th
            // panel.
            Control[] panels = { Find<UCMokhatabMain>(main, "ucMokhatabMain1"), Find<UCBankMain>(main, "ucBankMain1"), Find<UCUsers>(main, "ucUsers1"),
                Find<UCCheckDar>(main, "ucCheckDar1"), Find<UCCheckPar>(main, "ucCheckPar1"), Find<UCDasteCheckMain>(main, "ucDasteCheckMain1"), Find<UCNote>(main, "ucNote1") };
            // The texts must match the buttons exactly, including the doubled space in the issued
            // cheques label.
            string[] ribbon = { "اشخاص", "بانک ها", "کاربران", "چک های دریافتنی", "چک  های پرداختنی", "دسته چک", "یادداشت" };
            // The buttons sit two levels below each RibbonBar inside panelEx1, so the children of
            // each bar's controls are flattened into one array.
            Button[] buttons = main.Controls.Find("panelEx1", true)[0].Controls.OfType<DevComponents.DotNetBar.RibbonBar>()
                .SelectMany(bar => bar.Controls.Cast<Control>().SelectMany(c => c.Controls.OfType<Button>())).ToArray();
            for (int i = 0; i < ribbon.Length; i++)
            {
                buttons.First(b => b.Text == ribbon[i]).PerformClick();
                // After each click, exactly one of the seven panels is visible: the matching one.
                Assert.Equal(new[] { panels[i] }, panels.Where(p => p.Visible));
            }
            // Escape is raised through the protected OnKeyDown by reflection; it should hide every
            // panel and show the home panel ucMain1.
            typeof(Form).GetMethod("OnKeyDown", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(main, new object[] { new KeyEventArgs(Keys.Escape) });
            Assert.DoesNotContain(panels, p => p.Visible);
            Assert.True(Find<UCMain>(main, "ucMain1").Visible);

            // The side bar's form buttons: print opens CheckRPT's FRMSelect of the button's type, design its FRMDesignChMain.
            Control sideBar = Find<DevComponents.DotNetBar.SideBar>(main, "sideBar1");
            // Each entry gives the side bar group button, the item button inside it and the form
            // that should open. That form is written as FRMSelect plus its type, or as the form's
            // class name.
            string[][] forms = { new[] { "چــــــاپ", "چاپ فرم واگذاری چک", "FRMSelect FormVagozari" }, new[] { "چــــــاپ", "چاپ فرم برداشت نقدی", "FRMSelect FormBardasht" },
                new[] { "چــــــاپ", "چاپ فرم واریز نقدی", "FRMSelect FormVariz" }, new[] { "طراحی", "طراحی فرم واگذاری چک", "FRMDesignChMain" },
                new[] { "طراحی", "طراحی فرم واریز نقدی", "FRMDesignChMain" }, new[] { "طراحی", "طراحی فرم برداشت نقدی", "FRMDesignChMain" } };
            foreach (string[] form in forms)
            {
                // The group button is pressed first; the item is then looked up by its text in the
                // side bar's only FlowLayoutPanel.
                sideBar.Controls.OfType<Button>().First(b => b.Text == form[0]).PerformClick();
                // Stays null if no dialog opens, so the assertion below then fails.
                string opened = null;
                OnDialog(dialog =>
                {
                    // FRMSelect keeps its type in the private _type field, which is read by
                    // reflection to tell the three print choices apart.
                    opened = dialog is CheckRPT.Forms.FRMSelect ? "FRMSelect " + typeof(CheckRPT.Forms.FRMSelect).GetField("_type", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(dialog) : dialog.GetType().Name;
                    dialog.Close();
                });
                sideBar.Controls.OfType<FlowLayoutPanel>().Single().Controls.OfType<Button>().First(b => b.Text == form[1]).PerformClick();
                Assert.Equal(form[2], opened);
            }
        }
    }
}
