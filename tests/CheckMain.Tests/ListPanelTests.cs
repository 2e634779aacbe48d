/*
 * Drives the list panels as a user would. Open shows a panel in a window and calls its LoadData,
 * while Find, Type and Click reach controls by name. OnDialog or Answer queues an action for the
 * next modal window before the call that opens it. That order is needed because the click or
 * handler blocks inside the dialog's own loop until the dialog closes. Listed reads the grid back,
 * and SearchAndDeleteFirst checks filtering and both answers to deleting.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using CheckMain.Bussinesse;
using CheckMain.FORMS;
using CheckMain.UI;
using Xunit;

/// <summary>
/// The list panels of persons, banks, users, notes and chequebooks, each on a fresh database and
/// in a window of its own, used through their own buttons, dialogs and Yes/No.
/// </summary>
public class ListPanelTests : FreshDatabase
{
    internal static T Find<T>(Control root, string name) where T : Control
    {
        // Searches all nested controls and takes the first match; a missing name throws
        // IndexOutOfRangeException.
        return (T)root.Controls.Find(name, true)[0];
    }

    internal static void Type(Control root, string name, string text)
    {
        Find<Control>(root, name).Text = text;
    }

    static void Click(Control root, string name)
    {
        Find<DevComponents.DotNetBar.ButtonX>(root, name).PerformClick();
    }

    /// <summary>
    /// The texts of one column of the panel's grid, top to bottom.
    /// </summary>
    static string[] Listed(Control panel, string column)
    {
        // Each panel's grid is named DGrid; a null cell value would throw here.
        return Find<DataGridView>(panel, "DGrid").Rows.Cast<DataGridViewRow>().Select(r => r.Cells[column].Value.ToString()).ToArray();
    }

    /// <summary>
    /// Runs act on the next modal window (a dialog or a message box), from inside its own loop.
    /// </summary>
    internal static void OnDialog(Action<Form> act)
    {
        // A Windows Forms timer ticks on the UI thread, so it also ticks inside a modal window's
        // loop, which is where act then runs.
        Timer timer = new Timer { Interval = 50 };
        timer.Tick += (s, e) =>
        {
            Form form = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Modal && f.Visible);
            if (form == null) { return; }
            // Disposed before act, so act runs once, on the first tick that finds a visible modal
            // form, taking the last one opened.
            timer.Dispose();
            act(form);
        };
        timer.Start();
    }

    internal static void Answer(DialogResult answer)
    {
        // Setting DialogResult on a modal form closes it with that result.
        OnDialog(box => box.DialogResult = answer);
    }

    /// <summary>
    /// Shows the panel in a window, as FRMMain does, and loads it.
    /// </summary>
    internal static T Open<T>(Form window) where T : UserControl, new()
    {
        T panel = new T { Dock = DockStyle.Fill };
        window.Controls.Add(panel);
        window.Show();
        // GetMethod finds only a public LoadData; without one, this call throws
        // NullReferenceException.
        typeof(T).GetMethod("LoadData").Invoke(panel, null);
        return panel;
    }

    /// <summary>
    /// The current row is the first; the search box filters on the column's text.
    /// </summary>
    static void SearchAndDeleteFirst(Control panel, string column, string search, string[] found, string[] left)
    {
        Type(panel, "TxtSearch", search);
        Assert.Equal(found, Listed(panel, column));
        Type(panel, "TxtSearch", "");
        // The No must be queued before the click, which waits in the confirmation box; No keeps
        // every row, the remaining rows plus the first.
        Answer(DialogResult.No);
        Click(panel, "BtnDelete");
        Assert.Equal(left.Length + 1, Listed(panel, column).Length);
        Answer(DialogResult.Yes);
        Click(panel, "BtnDelete");
        Assert.Equal(left, Listed(panel, column));
    }

    [Fact]
    public void BanksAreListedAddedSearchedAndDeleted()
    {
        new CLSBank { Name = "ملت", Shobe = "تجریش" }.Save();
        using (Form window = new Form())
        {
            UCBankMain panel = Open<UCBankMain>(window);
            Assert.Equal(new[] { "ملت" }, Listed(panel, "DGName"));

            object[] suggested = null;
            // Captures the name combo's choices, then fills and accepts the dialog that
            // BtnAdd_Click_2 opens on the next line.
            OnDialog(dialog => { suggested = Find<ComboBox>(dialog, "CmbName").Items.Cast<object>().ToArray(); Type(dialog, "CmbName", "صادرات"); Type(dialog, "TxtShobe", "ونک"); Click(dialog, "BtnAccept"); });
            panel.BtnAdd_Click_2(panel, new KeyEventArgs(Keys.Insert));
            Assert.Equal(new[] { "ملت", "صادرات" }, Listed(panel, "DGName"));
            // A name that no saved bank has is among the suggestions.
            Assert.Contains("ملی", suggested);

            // The search text is the new bank's branch, not its name, so the filter reaches beyond
            // the listed column.
            SearchAndDeleteFirst(panel, "DGName", "ونک", new[] { "صادرات" }, new[] { "صادرات" });
        }
    }

    [Fact]
    public void PersonsAreListedAddedSearchedAndDeleted()
    {
        new CLSPhonebook { Name = "علی", Family = "رضایی", FullName = "علی رضایی" }.Save();
        using (Form window = new Form())
        {
            UCMokhatabMain panel = Open<UCMokhatabMain>(window);
            Assert.Equal(new[] { "رضایی" }, Listed(panel, "DGFamily"));

            OnDialog(dialog => { Type(dialog, "TxtName", "مریم"); Type(dialog, "TxtFamily", "احمدی"); Click(dialog, "BtnAccept"); });
            panel.BtnAdd_Click_1(panel, EventArgs.Empty);
            Assert.Equal(new[] { "رضایی", "احمدی" }, Listed(panel, "DGFamily"));
            // The dialog saves FullName as the first name, a space, and the family name.
            Assert.Equal("مریم احمدی", new CLSPhonebook(2).FullName);

            SearchAndDeleteFirst(panel, "DGFamily", "مریم", new[] { "احمدی" }, new[] { "احمدی" });
        }
    }

    [Fact]
    public void UsersAreListedAddedSearchedAndDeleted()
    {
        using (Form window = new Form())
        {
            UCUsers panel = Open<UCUsers>(window);
            // A fresh database already holds one user, with code 1.
            Assert.Equal(new[] { "مدیر" }, Listed(panel, "DGNameUser"));

            OnDialog(dialog => { Type(dialog, "TxtName", "سارا"); Type(dialog, "TxtPass", "1"); Click(dialog, "BtnAccept"); });
            panel.BtnAdd_Click(panel, EventArgs.Empty);
            Assert.Equal(new[] { "مدیر", "سارا" }, Listed(panel, "DGNameUser"));
            Assert.Equal(new[] { "1", "2" }, Listed(panel, "DGCode"));

            SearchAndDeleteFirst(panel, "DGNameUser", "سار", new[] { "سارا" }, new[] { "سارا" });
        }
    }

    [Fact]
    public void UsersRefuseACodeAnotherUserHas()
    {
        using (FRMUsers dialog = new FRMUsers())
        {
            Type(dialog, "TxtCode", "1");
            Type(dialog, "TxtName", "سارا");
            // BtnAccept is expected to raise a modal box because user 1 already has code 1; OK
            // answers it, and the dialog must stay open and save no user 2, whose ID then reads 0.
            Answer(DialogResult.OK);
            Click(dialog, "BtnAccept");
            Assert.NotEqual(DialogResult.OK, dialog.DialogResult);
            Assert.Equal(0, new ClsUser(2).ID);
        }
    }

    [Fact]
    public void NotesAreListedAddedSearchedAndDeleted()
    {
        new CLSYaddasht { Title = "بانک", Text = "تماس", DateM = DateTime.Today, YadavariDateM = DateTime.Today }.Save();
        using (Form window = new Form())
        {
            UCNote panel = Open<UCNote>(window);
            Assert.Equal(new[] { "بانک" }, Listed(panel, "DGTitle"));

            // Notes are added in the panel itself, not in a dialog; the reminder date is set
            // through farsiDate1's MiladiDate.
            panel.BtnAdd_Click(panel, EventArgs.Empty);
            Type(panel, "TxtTitle", "چک");
            Type(panel, "TxtText", "وصول");
            Find<CurrencyTextBox.FarsiDate>(panel, "farsiDate1").MiladiDate = new DateTime(2026, 12, 20);
            Click(panel, "BtnSave");
            Assert.Equal(new[] { "بانک", "چک" }, Listed(panel, "DGTitle"));
            Assert.Equal(new DateTime(2026, 12, 20), new CLSYaddasht(2).YadavariDateM.Date);

            SearchAndDeleteFirst(panel, "DGTitle", "وصول", new[] { "چک" }, new[] { "چک" });
        }
    }

    [Fact]
    public void ChequebooksAreListedAddedSearchedAndDeleted()
    {
        new CLSBank { Name = "ملت" }.Save();
        new CLSDasteCheck { Number = 1001, BankID = 1, BankName = "ملت", ST = 1 }.Save();
        using (Form window = new Form())
        {
            UCDasteCheckMain panel = Open<UCDasteCheckMain>(window);
            Assert.Equal(new[] { "1001" }, Listed(panel, "DGNumber"));

            panel.BtnAdd_Click(panel, EventArgs.Empty);
            Type(panel, "TxtNumber", "2002");
            Click(panel, "BtnSave");
            Assert.Equal(new[] { "1001", "2002" }, Listed(panel, "DGNumber"));
            // The new chequebook takes the only saved bank, ID 1, without one being chosen.
            Assert.Equal(1, new CLSDasteCheck(2002).BankID);

            SearchAndDeleteFirst(panel, "DGNumber", "200", new[] { "2002" }, new[] { "2002" });
        }
    }
}
