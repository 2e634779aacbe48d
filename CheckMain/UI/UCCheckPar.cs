/*
 * Lists payable checks from the CheckSH table, lets the user tick rows, and moves the ticked rows
 * between statuses. LoadData fills the dS.CheckSH table; checkSHBindingSource filters it by the
 * status of the selected tab (ST 1 to 4, or none on the "all" tab) plus any search text, and the
 * grid shows the filtered view. Because the grid is read-only, tick marks live in the table's
 * Checked column and are flipped by InversCheck. RefreshLabel totals only the rows the filter
 * leaves visible. Each status button sends the ticked visible rows to CLSCheckSH.ChangeState and
 * then reloads, so LoadData must have run before anything appears.
 */
using System;
using System.Windows.Forms;
using System.Data.OleDb;
using System.Text;
using CheckMain.Bussinesse;
using CheckMain.FORMS.Checks;
using System.Drawing;

namespace CheckMain.UI
{
    public partial class UCCheckPar : UserControl
    {
        #region Ctor
        public UCCheckPar()
        {
            InitializeComponent();
            // Hides every status button first; the lines below then show only the three that act
            // on payable checks. The table is still empty here, so RefreshLabel sets every label
            // to zero.
            BTN();
            RefreshLabel();
            // Before the handle exists the tab change raises no SelectedIndexChanged, so the ST=1
            // filter and the payable buttons are set here.
            TCCheckSH.SelectedTab = pardakhtani;
            checkSHBindingSource.Filter = "ST=1";
            BtnBatel.Visible = true;
            BtnBargasht.Visible = true;
            BtnElamPardakht.Visible = true;
        }
        #endregion

        /// <summary>
        /// Reloads the whole table and keeps the binding source's current filter, so the grid still
        /// shows the same tab after a refill. The row height is the font height plus 9, so a 13 px
        /// font gives 22 px rows.
        /// </summary>
        public void LoadData()
        {
            DGridPardakhtani.Focus();
            DGridPardakhtani.Font = Bussinesse.FontKolForms.FontProgram;
            DGridPardakhtani.DefaultCellStyle.Font = DGridPardakhtani.Font;
            DGridPardakhtani.RowTemplate.Height = DGridPardakhtani.Font.Height + 9;
            try
            {
                // Clearing first stops Fill from adding the rows a second time on each reload.
                dS.CheckSH.Clear();
                OleDbDataAdapter DA = new OleDbDataAdapter("select * from CheckSH ", CheckSettings.Connection.OLEDBCN());
                DA.Fill(dS.CheckSH);
                DGridPardakhtani.PerformLayout();
                // The totals are recounted after the refill, because the grid rows were rebuilt.
                RefreshLabel();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Returns 0 when the grid has no rows, and callers take 0 to mean "nothing selected".
        /// Otherwise it unboxes the hidden ID cell of the current row.
        /// </summary>
        public int SelectedID
        {
            get
            {
                if (DGridPardakhtani.RowCount == 0)
                {
                    return 0;
                }
                return ((int)DGridPardakhtani[DGID.Index, DGridPardakhtani.CurrentRow.Index].Value);
            }
        }
        /// <summary>
        /// Searches the whole underlying table, not the filtered grid, for the current row's ID,
        /// because grid indexes differ from table indexes once a filter is set. It flips Checked on
        /// the first row that matches. The labels are not refreshed here.
        /// </summary>
        void InversCheck()
        {
            int id = SelectedID;
            if (SelectedID == 0) { return; }
            for (int i = 0; i < dS.CheckSH.Rows.Count; i++)
            {
                if (dS.CheckSH[i].ID == id)
                {
                    dS.CheckSH[i].Checked = !dS.CheckSH[i].Checked;
                    return;
                }
            }
        }

        #region Events
        /// <summary>
        /// This is public and guarded, so a direct call does nothing while the add button is hidden
        /// or disabled. The grid reloads after the dialog closes, whatever its result.
        /// </summary>
        public void BtnAddp_Click(object sender, EventArgs e)
        {
            if(BtnAddp.Enabled == false || BtnAddp.Visible == false) { return; }
            try
            {

            FRMCheckPardakhtani frm = new FRMCheckPardakhtani(); ;
            frm.ShowDialog();
            frm.Dispose();
            LoadData();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }

        void TxtSearch_Leave(object sender, EventArgs e)
        {
            TxtSearch.BackColor = Color.White;
        }
        void TxtSearch_Enter(object sender, EventArgs e)
        {
            TxtSearch.BackColor = Color.Yellow;
            TxtSearch.SelectAll();

        }
        /// <summary>
        /// The edit dialog gets the ID of the current row, and the grid reloads only when the
        /// dialog returns OK.
        /// </summary>
        public void btnEditP_Click(object sender, EventArgs e)
        {
            if (btnEditP.Enabled == false || btnEditP.Visible == false) { return; }
            try
            {
                DGridPardakhtani.Focus();
                if (DGridPardakhtani.RowCount > 0)
                {
                    int id = int.Parse(DGridPardakhtani[DGID.Index, DGridPardakhtani.CurrentRow.Index].Value.ToString());

                    FRMCheckPardakhtani frm = new FRMCheckPardakhtani(id);
                    if (frm.ShowDialog() == DialogResult.OK)
                    {
                        LoadData();
                    }
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }

        }

        /// <summary>
        /// Typing a letter or digit while the grid has focus starts a search: focus moves to the
        /// search box and the text becomes that character. Setting the text raises TextChanged,
        /// which applies the filter. Setting SelectionStart to 999 is clamped to the text length,
        /// which puts the caret after the character.
        /// </summary>
        void DGridPardakhtani_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (CurrencyTextBox.Text.IsStringOrNumber(e.KeyChar))
            {
                TxtSearch.Focus();
                TxtSearch.Text = e.KeyChar.ToString();
                TxtSearch.SelectionStart = 999;
            }
        }
        /// <summary>
        /// Builds the filter from the current tab's status and the normalized search text. For
        /// example, typing 12 on the payable tab gives "ST=1 and (Number like '%12%' or GirandeName
        /// like '%12%' or BankName like '%12%')". On the "all" tab the status is empty, so only the
        /// bracketed search is used.
        /// </summary>
        void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            try
            {
                string st = CurrencyTextBox.Text.FixString(TxtSearch.Text);

                string status = StatusFilter();
                // An empty search leaves only the status filter of the selected tab.
                if (string.IsNullOrEmpty(st))
                {
                    checkSHBindingSource.Filter = status;
                }
                else
                {
                    st = EscapeFilterValue(st);
                    string search = "(Number like '%" + st + "%'" +
                        " or GirandeName like '%" + st + "%'" +
                        " or BankName like '%" + st + "%')";
                    checkSHBindingSource.Filter = string.IsNullOrEmpty(status) ? search : status + " and " + search;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Escapes text for a DataView LIKE filter. A single quote is doubled so it cannot end the
        /// string literal. Each of [ ] * and % is wrapped in brackets so it matches itself and not
        /// a wildcard. For example, O'B becomes O''B and 50% becomes 50[%].
        /// </summary>
        internal static string EscapeFilterValue(string value)
        {
            StringBuilder sb = new StringBuilder();
            foreach (char c in value)
            {
                if (c == '\'') sb.Append("''");
                else if (c == '[' || c == ']' || c == '*' || c == '%') sb.Append('[').Append(c).Append(']');
                else sb.Append(c);
            }
            return sb.ToString();
        }
        /// <summary>
        /// Matches tabs by their Text, which is the same mapping TCCheckSH_SelectedIndexChanged
        /// uses. If two tab texts are ever made equal, the first match in this order wins. The
        /// "all" tab, or no selection, gives an empty string, which means no status restriction.
        /// </summary>
        private string StatusFilter()
        {
            string text = TCCheckSH.SelectedTab == null ? "" : TCCheckSH.SelectedTab.Text;
            if (text == pardakhtani.Text) return "ST=1";
            if (text == pardakht.Text) return "ST=2";
            if (text == batel.Text) return "ST=3";
            if (text == bargashti.Text) return "ST=4";
            return "";
        }
        void DGridPardakhtani_KeyDown(object sender, KeyEventArgs e)
        {
            // Space flips the tick on the current row, because the read-only grid cannot edit the
            // check box column itself.
            if (e.KeyCode == Keys.Space)
            {
                InversCheck();
            }
        }
        void DGridPardakhtani_Click(object sender, EventArgs e)
        {
            // Only a click inside the check box column flips the tick; clicks on other cells just
            // move the current row.
            if (DGridPardakhtani.CurrentCell != null && DGridPardakhtani.CurrentCell.ColumnIndex == DGChecked.Index)
            {
                InversCheck();
            }
        }
        #endregion
        /// <summary>
        /// Walks only the rows the current filter shows. Every Price cell must hold a decimal and
        /// every Checked cell a bool, because the unboxing casts throw on DBNull or on other types.
        /// For example, visible prices 1500000 and 250000 with only the second ticked give a total
        /// of 1,750,000 and a selected sum of 250,000. Group separators follow the current culture.
        /// </summary>
        void RefreshLabel()
        {
            decimal prices = 0;
            decimal priceSelect = 0;
            int countSelect = 0;

            for (int i = 0; i <= DGridPardakhtani.RowCount - 1; i++)
            {
                prices += ((decimal)DGridPardakhtani[DGPrice.Index, i].Value);

                if ((bool)DGridPardakhtani[DGChecked.Index, i].Value)
                {
                    countSelect += 1;
                    priceSelect += ((decimal)DGridPardakhtani[DGPrice.Index, i].Value);
                }
            }

            LBLCountALL.Text = Calendar.CLSAdad.Adad(DGridPardakhtani.RowCount) + " فقره ";
            LBLCountSelect.Text = Calendar.CLSAdad.Adad(countSelect) + " فقره ";
            LBLPriceAll.Text = prices.ToString("N0") + " ریال";
            LBLPriceSelect.Text = priceSelect.ToString("N0") + " ریال";
        }

        /// <summary>
        /// Fires before any edit, so the totals match the rows at that point.
        /// </summary>
        void DGridPardakhtani_CellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            RefreshLabel();
        }

        void DGridPardakhtani_CellClick(object sender, DataGridViewCellEventArgs e)
        {
            RefreshLabel();
        }
        private void tabPagePardakhtani_Click(object sender, EventArgs e)
        {
            this.checkSHBindingSource.Filter = "ST=1";
            DGridPardakhtani.DataSource = this.checkSHBindingSource.DataSource;
        }
        private void tabPagePardakhtShode_Click(object sender, EventArgs e)
        {
            this.checkSHBindingSource.Filter = "ST=2";
            DGridPardakhtani.DataSource = this.checkSHBindingSource.DataSource;
        }
        private void tabPageBtlPardakht_Click(object sender, EventArgs e)
        {
            this.checkSHBindingSource.Filter = "ST=3";
            DGridPardakhtani.DataSource = this.checkSHBindingSource.DataSource;
        }
        private void tabPageBargashtiPardakhti_Click(object sender, EventArgs e)
        {
            this.checkSHBindingSource.Filter = "ST=4";
            DGridPardakhtani.DataSource = this.checkSHBindingSource.DataSource;
        }
        /// <summary>
        /// BtnBatelP, BtnBargashti, BtnParbePar and BtnElamPardakht all sit at roughly the same
        /// spot. They must all be hidden before one set is shown, or they would stack on each
        /// other.
        /// </summary>
        void BTN()
        {
            BtnBatelP.Visible = false;
            BtnBargashti.Visible = false;
            BtnBargasht.Visible = false;
            BtnElamPardakht.Visible = false;
            BtnBatel.Visible = false;
            BtnParbePar.Visible = false;
        }
        /// <summary>
        /// Each tab sets its own status filter and shows only the buttons whose action starts from
        /// that status. The payable tab gets void, bounce and paid; each of the other status tabs
        /// gets a single "back to payable" button; the "all" tab gets none. The filter is replaced
        /// outright, so text still in the search box stops applying until it changes again.
        /// </summary>
        private void TCCheckSH_SelectedIndexChanged(object sender, EventArgs e)
        {
            // pardakhtani
            if (TCCheckSH.TabPages[TCCheckSH.SelectedIndex].Text == pardakhtani.Text)
            {
                checkSHBindingSource.Filter = "ST=1";
                BTN();
                BtnBatel.Visible = true;
                BtnBargasht.Visible = true;
                BtnElamPardakht.Visible = true;
                RefreshLabel();
                return;
            }
            // pardakht
            if (TCCheckSH.TabPages[TCCheckSH.SelectedIndex].Text == pardakht.Text)
            {
                checkSHBindingSource.Filter = "ST=2";
                BTN();
                BtnParbePar.Visible = true;
                RefreshLabel();
                return;
            }
            // batel
            if (TCCheckSH.TabPages[TCCheckSH.SelectedIndex].Text == batel.Text)
            {
                checkSHBindingSource.Filter = "ST=3";
                BTN();
                BtnBatelP.Visible = true;
                RefreshLabel();
                return;
            }
            // bargashti
            if (TCCheckSH.TabPages[TCCheckSH.SelectedIndex].Text == bargashti.Text)
            {
                checkSHBindingSource.Filter = "ST=4";
                BTN();
                BtnBargashti.Visible = true;
                RefreshLabel();
                return;
            }
            if (TCCheckSH.TabPages[TCCheckSH.SelectedIndex].Text == kol.Text)
            {
                checkSHBindingSource.Filter = "";
                BTN();
                RefreshLabel();
            }
        }
        /// <summary>
        /// Every status button follows this pattern: confirm with No as the default, then pass the
        /// ID of each ticked visible row to ChangeState with the target status, then reload. Ticked
        /// rows hidden by the filter are skipped. If a change throws partway through, the earlier
        /// changes are not undone and LoadData is skipped.
        /// </summary>
        private void BtnBatel_Click(object sender, EventArgs e)
        {
            if (BtnBatel.Enabled == false || BtnBatel.Visible == false) { return; }
            try
            {
                DialogResult dr = MessageBox.Show("مایل به ابطال چک و یا چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (dr == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridPardakhtani.Rows.Count; i++)
                    {
                        // The Checked value goes through ToString and bool.Parse, so a null cell
                        // throws and a DBNull cell fails to parse. Either error is caught and
                        // shown by the catch block below.
                        if (bool.Parse(DGridPardakhtani[DGChecked.Index, i].Value.ToString()))
                        {
                            int id = int.Parse(DGridPardakhtani[DGID.Index, i].Value.ToString());
                            CLSCheckSH ch = new CLSCheckSH();
                            ch.ST = ENST.batel;
                            ch.ChangeState(id);
                        }
                    }
                    // The reload runs even when no row was ticked, and it also clears the ticks of
                    // the rows that were changed.
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Marks the ticked payable rows as bounced.
        /// </summary>
        private void BtnBargasht_Click(object sender, EventArgs e)
        {
            if (BtnBargasht.Enabled == false || BtnBargasht.Visible == false) { return; }
            try
            {
                DialogResult dr = MessageBox.Show("مایل به برگشت زدن  چک و یا چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (dr == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridPardakhtani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridPardakhtani[DGChecked.Index, i].Value.ToString()))
                        {
                            int id = int.Parse(DGridPardakhtani[DGID.Index, i].Value.ToString());
                            CLSCheckSH ch = new CLSCheckSH();
                            ch.ST = ENST.bargashti;
                            ch.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Marks the ticked payable rows as paid.
        /// </summary>
        private void BtnElamPardakht_Click(object sender, EventArgs e)
        {
            if (BtnElamPardakht.Enabled == false || BtnElamPardakht.Visible == false) { return; }
            try
            {
                DialogResult dr = MessageBox.Show("مایل به پرداخت چک و یا چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (dr == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridPardakhtani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridPardakhtani[DGChecked.Index, i].Value.ToString()))
                        {
                            int id = int.Parse(DGridPardakhtani[DGID.Index, i].Value.ToString());
                            CLSCheckSH ch = new CLSCheckSH();
                            ch.ST = ENST.pardakht;
                            ch.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Returns the ticked voided rows to payable.
        /// </summary>
        private void BtnBatelP_Click(object sender, EventArgs e)
        {
            if (BtnBatelP.Enabled == false || BtnBatelP.Visible == false) { return; }
            try
            {
                DialogResult dr = MessageBox.Show("مایل به تبدیل  چک و یا چک های انتخاب شده باطل شده به پرداختنی هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (dr == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridPardakhtani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridPardakhtani[DGChecked.Index, i].Value.ToString()))
                        {
                            int id = int.Parse(DGridPardakhtani[DGID.Index, i].Value.ToString());
                            CLSCheckSH ch = new CLSCheckSH();
                            ch.ST = ENST.Pardakhtani;
                            ch.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Returns the ticked paid rows to payable, with the same target status as the voided and
        /// bounced returns.
        /// </summary>
        private void BtnParbePar_Click(object sender, EventArgs e)
        {
            if (BtnParbePar.Enabled == false || BtnParbePar.Visible == false) { return; }
            try
            {
                DialogResult dr = MessageBox.Show("مایل به تبدیل  چک و یا چک های انتخاب شده پرداخت شده به پرداختنی هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (dr == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridPardakhtani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridPardakhtani[DGChecked.Index, i].Value.ToString()))
                        {
                            int id = int.Parse(DGridPardakhtani[DGID.Index, i].Value.ToString());
                            CLSCheckSH ch = new CLSCheckSH();
                            ch.ST = ENST.Pardakhtani;
                            ch.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Returns the ticked bounced rows to payable.
        /// </summary>
        private void BtnBargashti_Click(object sender, EventArgs e)
        {
            if (BtnBargashti.Enabled == false || BtnBargashti.Visible == false) { return; }
            try
            {
                DialogResult dr = MessageBox.Show("مایل به تبدیل  چک و یا چک های انتخاب شده برگشتی به پرداختنی هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (dr == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridPardakhtani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridPardakhtani[DGChecked.Index, i].Value.ToString()))
                        {
                            int id = int.Parse(DGridPardakhtani[DGID.Index, i].Value.ToString());
                            CLSCheckSH ch = new CLSCheckSH();
                            ch.ST = ENST.Pardakhtani;
                            ch.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        private void BtnExit_Click(object sender, EventArgs e)
        {
            // Only hides the control; the control and its data stay in memory.
            this.Hide();
        }
        /// <summary>
        /// Recounts the totals when the tab strip is clicked, in addition to the count made on a
        /// tab change.
        /// </summary>
        private void TCCheckSH_Click(object sender, EventArgs e)
        {
            RefreshLabel();
        }
        private void BtnPrintP_Click(object sender, EventArgs e)
        {
            if (BtnPrintP.Enabled == false || BtnPrintP.Visible == false) { return; }
            try
            {
                if (BtnPrintP.Enabled == false || BtnPrintP.Visible == false) { return; }
                // Hands the whole dataset to the print form, not the grid's filtered view.
                CheckPrinter.FRMPrint frm = new CheckPrinter.FRMPrint(CheckPrinter.Printcls.FRMPrintShow.CheckSH, dS);
                frm.ShowDialog();
                frm.Dispose();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// Return or Down moves focus to the grid. The first Escape clears the search text, and
        /// TextChanged then restores the tab's plain status filter. A second Escape, with the box
        /// empty, moves focus to the grid.
        /// </summary>
        private void TxtSearch_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Return || e.KeyCode == Keys.Down)
            {
                DGridPardakhtani.Focus();
                return;
            }
            if (string.IsNullOrEmpty(TxtSearch.Text) == false && e.KeyCode == Keys.Escape)
            {
                TxtSearch.Text = "";
                return;
            }
            if (string.IsNullOrEmpty(TxtSearch.Text) && e.KeyCode == Keys.Escape)
            {
                DGridPardakhtani.Focus();
                return;
            }
        }
        /// <summary>
        /// A double-click on an empty grid opens the add dialog; otherwise it opens the edit dialog
        /// for the current row. PerformClick goes through the buttons' own Click handlers, so their
        /// Enabled and Visible guards still apply.
        /// </summary>
        private void DGridPardakhtani_DoubleClick(object sender, EventArgs e)
        {
            if (DGridPardakhtani.RowCount == 0)
            {
                BtnAddp.PerformClick();
            }
            else
            {
                btnEditP.PerformClick();
            }
        }
    }
}
