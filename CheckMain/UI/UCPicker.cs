using System;
using System.Windows.Forms;
using DevComponents.DotNetBar;

namespace CheckMain.UI
{
    /// <summary>
    /// What the list panels of persons and banks share: each is also a picker. With SelectMode on,
    /// a double click, Enter or the select button closes the modal form that holds the panel with
    /// OK, and SelectedID and SelectedName give the current row; otherwise a double click adds on
    /// an empty grid and edits a row. Each panel hands its grid, columns and buttons to JoinPicker.
    /// </summary>
    public class UCPicker : UserControl
    {
        DataGridView _Grid;
        DataGridViewColumn _ID;
        DataGridViewColumn _Name;
        ButtonX _BtnSelect;
        ButtonX _BtnAdd;
        ButtonX _BtnEdit;

        protected void JoinPicker(DataGridView grid, DataGridViewColumn id, DataGridViewColumn name, ButtonX select, ButtonX add, ButtonX edit)
        {
            _Grid = grid;
            _ID = id;
            _Name = name;
            _BtnSelect = select;
            _BtnAdd = add;
            _BtnEdit = edit;
        }

        bool _SelectMode = false;
        /// <summary>
        /// Shows the select button and makes a double click or Enter choose the current row.
        /// </summary>
        public bool SelectMode
        {
            get { return _SelectMode; }
            set { _SelectMode = value; _BtnSelect.Visible = value; }
        }
        /// <summary>
        /// ID of the current row, 0 when the list is empty.
        /// </summary>
        public int SelectedID
        {
            get { return CLSListPanel.SelectedID(_Grid, _ID); }
        }
        /// <summary>
        /// The name column of the current row, "" when the list is empty.
        /// </summary>
        public string SelectedName
        {
            get { return SelectedID == 0 ? "" : _Grid[_Name.Index, _Grid.CurrentRow.Index].Value.ToString(); }
        }

        protected void BtnSelect_Click(object sender, EventArgs e)
        {
            Form form = FindForm();
            if (SelectedID != 0 && form != null && form.Modal)
            {
                form.DialogResult = DialogResult.OK;
            }
        }
        /// <summary>
        /// In SelectMode the Exit button answers Cancel to the modal form that holds the panel;
        /// otherwise it hides the panel, as the cheque lists do.
        /// </summary>
        protected void BtnExit_Click(object sender, EventArgs e)
        {
            Form form = FindForm();
            if (SelectMode && form != null && form.Modal)
            {
                form.DialogResult = DialogResult.Cancel;
            }
            else
            {
                Hide();
            }
        }
        protected void DGrid_KeyDown(object sender, KeyEventArgs e)
        {
            if (SelectMode && e.KeyCode == Keys.Return)
            {
                e.Handled = true;
                _BtnSelect.PerformClick();
            }
        }
        protected void DGrid_DoubleClick(object sender, EventArgs e)
        {
            if (SelectMode)
            {
                _BtnSelect.PerformClick();
            }
            else if (_Grid.RowCount == 0)
            {
                _BtnAdd.PerformClick();
            }
            else
            {
                _BtnEdit.PerformClick();
            }
        }
    }
}
