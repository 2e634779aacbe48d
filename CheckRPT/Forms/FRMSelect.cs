using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.IO;
using System.Text;
using System.Windows.Forms;
using CheckPrinter;
using CheckSettings;
using CurrencyTextBox;

namespace CheckRPT.Forms
{
    /// <summary>
    /// Picks a template of one form type and prints or previews it with the cheques and account
    /// header handed in.
    /// </summary>
    public partial class FRMSelect : Form
    {
        #region Default Constructor
        /// <summary>
        /// With no cheques and an empty header, the blank form prints.
        /// </summary>
        public FRMSelect(TypeForm Type)
            : this(Type, new List<CheckInfo>(), new BankInfo("", "", "", "", "", "", "", "", "", ""))
        {
        }
        public FRMSelect(TypeForm Type, List<CheckInfo> Main, BankInfo Header)
        {
            InitializeComponent();
            _type = Type;
            _main = Main;
            _header = Header;
        }
        #endregion

        #region Properties
        public string SearchString
        {
            get { return this.TXTSearch.Text.Trim().FixString(); }
            set { this.TXTSearch.Text = value.Trim().FixString(); }
        }
        #endregion

        #region Variables
        TypeForm _type;
        List<CheckInfo> _main;
        BankInfo _header;
        string _filter;
        #endregion

        #region Events
        private void FRMSelect_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Escape)
            {
                this.DialogResult = DialogResult.Cancel;
                this.Close();
            }
            // KeyPreview lets the form see these keys first, so typing anywhere moves focus to the
            // search box.
            if (e.KeyCode >= Keys.A && e.KeyCode <= Keys.Z ||
                e.KeyCode == Keys.OemSemicolon ||
                e.KeyCode >= Keys.D0 && e.KeyCode <= Keys.D9 ||
                e.KeyCode >= Keys.NumPad0 && e.KeyCode <= Keys.NumPad9 ||
                e.KeyCode == Keys.OemCloseBrackets ||
                e.KeyCode == Keys.Oemcomma ||
                e.KeyCode == Keys.OemOpenBrackets ||
                e.KeyCode == Keys.OemQuotes ||
                e.KeyCode == Keys.OemPipe ||
                e.KeyCode == Keys.Oemtilde)
                this.TXTSearch.Focus();
        }

        private void FRMSelect_Load(object sender, EventArgs e)
        {
            new ClsRPTForms().Reset();
            DataView dv = ClsRPTForms.GetType((int)_type);
            // The search filter is added to the type filter, never put in its place.
            _filter = dv.RowFilter;
            dv.Sort = "Name";
            this.CheckTemplateBindingSource.DataSource = dv;
            // Binding puts the source's own (empty) filter on the view (seen under Mono), so the
            // type filter is set again through the source.
            this.CheckTemplateBindingSource.Filter = _filter;
            // The grid is bound only once its source has the template columns; bound before,
            // Mono leaves the bound cells empty.
            this.DGrid.DataSource = this.CheckTemplateBindingSource;
            try
            {
                // A stored index at or beyond the current row count throws here and is ignored,
                // leaving the grid on its default row.
                this.DGrid.CurrentCell = DGrid[this.DGTitle.Index, CLSSettings.LastRowIndex];
            }
            catch (Exception)
            {
            }
            ShowPic();
        }

        private void Print(bool Preview)
        {
            if (this.DGrid.CurrentRow == null) return;
            // Saved first, so the row is remembered even when printing then fails. The position is
            // taken in the view of the type alone, sorted by name, that the form opens with.
            // Under Mono a row that a search left stays current with no data behind it; its grid
            // index is kept then.
            DataRowView curView = this.DGrid.CurrentRow.DataBoundItem as DataRowView;
            if (curView == null)
                CLSSettings.LastRowIndex = this.DGrid.CurrentRow.Index;
            else
            {
                DataView allRows = new DataView(curView.Row.Table, _filter, "Name", DataViewRowState.CurrentRows);
                for (int i = 0; i < allRows.Count; i++)
                    if (allRows[i].Row == curView.Row) CLSSettings.LastRowIndex = i;
            }
            // The ID comes from the hidden column because sorting by name and filtering make the
            // grid row index differ from the table's row order.
            int TempID = Convert.ToInt32(DGrid[this.DGID.Index, this.DGrid.CurrentRow.Index].Value);
            ChVagozar ch = new ChVagozar(_main, _header, TempID);
            if (Preview)
                ch.PrintPreview();
            else
                ch.Print();
        }

        private void BTNPrint_Click(object sender, EventArgs e)
        {
            Print(false);
        }

        private void BTNPreview_Click(object sender, EventArgs e)
        {
            Print(true);
        }

        private void DGrid_DoubleClick(object sender, EventArgs e)
        {
            BTNPreview.PerformClick();
        }

        private void DGrid_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Enter)
            {
                // Marking the key handled stops the grid from moving down a row, so the row shown
                // is the one that was selected.
                e.Handled = true;
                BTNPreview.PerformClick();
            }
        }

        /// <summary>
        /// Shows the picture of the current template; one without a picture leaves the box empty.
        /// </summary>
        private void ShowPic()
        {
            DataRowView row = this.CheckTemplateBindingSource.Current as DataRowView;
            if (row == null || row["Pic"] == DBNull.Value)
                this.PictureBox1.Image = null;
            else
                this.PictureBox1.Image = Image.FromStream(new MemoryStream((byte[])row["Pic"]));
        }

        private void CheckTemplateBindingSource_CurrentChanged(object sender, EventArgs e)
        {
            ShowPic();
        }

        private void search()
        {
            if (SearchString == "")
            {
                this.CheckTemplateBindingSource.Filter = _filter;
            }
            else
            {
                StringBuilder pattern = new StringBuilder();
                foreach (char ch in SearchString)
                {
                    switch (ch)
                    {
                        // RowFilter LIKE treats these as wildcards or bracket syntax, so each is
                        // wrapped in brackets to match literally; e.g. "50%" becomes "50[%]".
                        case '[':
                        case ']':
                        case '*':
                        case '%':
                            pattern.Append("[").Append(ch).Append("]");
                            break;
                        // A single quote would end the filter's string literal, so it is doubled.
                        case '\'':
                            pattern.Append("''");
                            break;
                        default:
                            pattern.Append(ch);
                            break;
                    }
                }
                this.CheckTemplateBindingSource.Filter = _filter + " and Name like '%" + pattern.ToString() + "%'";
            }
        }

        private void TXTSearch_GotFocus(object sender, EventArgs e)
        {
            this.TXTSearch.BackColor = Color.Yellow;
        }

        private void TXTSearch_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Enter || e.KeyCode == Keys.Down)
                this.DGrid.Focus();
        }

        private void TXTSearch_LostFocus(object sender, EventArgs e)
        {
            this.TXTSearch.BackColor = Color.White;
        }

        private void TXTSearch_TextChanged(object sender, EventArgs e)
        {
            search();
        }
        #endregion
    }
}
