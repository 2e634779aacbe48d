using System;
using System.Drawing;
using System.Windows.Forms;

namespace CheckMain.UI
{
    /// <summary>
    /// What the list panels of persons, banks, users, notes and chequebooks share: the search box
    /// that filters the grid, and the Yes/No asked before a delete.
    /// </summary>
    internal static class CLSListPanel
    {
        /// <summary>
        /// Filters on each given column with like. An empty search removes the filter.
        /// </summary>
        public static void Search(BindingSource source, string text, params string[] columns)
        {
            string st = CurrencyTextBox.Text.FixString(text);
            if (string.IsNullOrEmpty(st))
            {
                source.Filter = "";
                return;
            }
            st = UCCheckPar.EscapeFilterValue(st);
            string filter = "";
            foreach (string column in columns)
            {
                filter += (filter == "" ? "" : " or ") + column + " like '%" + st + "%'";
            }
            source.Filter = filter;
        }

        /// <summary>
        /// No is the default button, so Enter deletes nothing.
        /// </summary>
        public static bool AskDelete(string text)
        {
            return MessageBox.Show(text, "", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) == DialogResult.Yes;
        }

        /// <summary>
        /// Joins a panel's search box to its grid: the box is yellow while it has the focus; Enter
        /// or Down moves to the grid; Escape clears a non-empty search first, and a second Escape
        /// on an empty box moves to the grid. A letter or digit typed in the grid starts a new
        /// search holding just that character.
        /// </summary>
        public static void Join(TextBox search, DataGridView grid)
        {
            search.Enter += (s, e) => { search.BackColor = Color.Yellow; search.SelectAll(); };
            search.Leave += (s, e) => search.BackColor = Color.White;
            search.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Return || e.KeyCode == Keys.Down || (e.KeyCode == Keys.Escape && search.Text == ""))
                {
                    grid.Focus();
                }
                else if (e.KeyCode == Keys.Escape)
                {
                    search.Text = "";
                }
            };
            grid.KeyPress += (s, e) =>
            {
                if (CurrencyTextBox.Text.IsStringOrNumber(e.KeyChar))
                {
                    search.Focus();
                    search.Text = e.KeyChar.ToString();
                    search.SelectionStart = 999;
                }
            };
        }

        /// <summary>
        /// The ID in the given column of the grid's current row, or 0 when the grid has no rows.
        /// </summary>
        public static int SelectedID(DataGridView grid, DataGridViewColumn column)
        {
            if (grid.RowCount == 0 || grid.CurrentRow == null)
            {
                return 0;
            }
            return Convert.ToInt32(grid[column.Index, grid.CurrentRow.Index].Value);
        }
    }
}
