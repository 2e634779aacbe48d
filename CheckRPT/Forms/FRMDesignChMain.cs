using System;
using System.Data;
using System.Windows.Forms;
using CheckPrinter;

namespace CheckRPT.Forms
{
    /// <summary>
    /// Lists the saved form templates under one top-level node per form type, sorted by title.
    /// </summary>
    public partial class FRMDesignChMain : Form
    {
        #region متد سازنده
        public FRMDesignChMain()
        {
            InitializeComponent();
        }
        #endregion

        /// <summary>
        /// KeyPreview is on, so these shortcuts work while the tree has focus.
        /// </summary>
        private void FRMDesignChMain_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    this.DialogResult = DialogResult.Cancel;
                    this.Close();
                    break;
                case Keys.F7:
                    BTNEdit.PerformClick();
                    break;
                case Keys.Delete:
                    BTNDelete.PerformClick();
                    break;
                case Keys.Insert:
                    BTNAdd.PerformClick();
                    break;
            }
        }

        private void FRMDesignChMain_Load(object sender, EventArgs e)
        {
            new ClsRPTForms().Reset();
            LoadData();
        }

        private void BTNAdd_Click(object sender, EventArgs e)
        {
            TV.Focus();
            // The new template takes the type of the selected branch.
            TypeForm type = TypeForm.FormVagozari;
            if (TV.SelectedNode != null)
                type = (TypeForm)(TV.SelectedNode.Parent ?? TV.SelectedNode).Tag;
            FRMDesignCh DLG = new FRMDesignCh(type);
            if (DLG.ShowDialog() == DialogResult.OK)
                LoadData();
            DLG.Dispose();
        }

        /// <summary>
        /// Rebuilds the whole tree on every call, so a refresh shows adds, edits and deletes alike.
        /// </summary>
        private void LoadData()
        {
            TV.Nodes.Clear();
            foreach (TypeForm type in Enum.GetValues(typeof(TypeForm)))
            {
                TreeNode branch = TV.Nodes.Add(FRMDesignCh.TypeName(type));
                branch.Tag = type;
                // The node key is the record ID as text; the ID property converts it back.
                foreach (DataRowView row in ClsRPTForms.GetType((int)type))
                    branch.Nodes.Add(row["ID"].ToString(), row["Name"].ToString());
            }
            TV.Sort();
            TV.ExpandAll();
        }

        private void BTNEdit_Click(object sender, EventArgs e)
        {
            TV.Focus();
            if (ID == 0) return;
            FRMDesignCh DLG = new FRMDesignCh(ID);
            if (DLG.ShowDialog() == DialogResult.OK)
                LoadData();
            DLG.Dispose();
        }

        private void BTNDelete_Click(object sender, EventArgs e)
        {
            TV.Focus();
            if (ID == 0) return;
            // The default button is No, so pressing Enter on the prompt does not delete.
            if (MessageBox.Show("مایل به حذف فرم هستید ؟", "پیغام سیستم", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) == DialogResult.No) return;
            if (ClsRPTForms.Delete(ID))
                LoadData();
        }

        /// <summary>
        /// The key of the selected template node as an integer; 0 when no template is selected.
        /// </summary>
        private int ID
        {
            get
            {
                if (TV.SelectedNode == null || TV.SelectedNode.Parent == null) return 0;
                return int.Parse(TV.SelectedNode.Name);
            }
        }

        private void TV_DoubleClick(object sender, EventArgs e)
        {
            BTNEdit.PerformClick();
        }

        /// <summary>
        /// Enter in the tree opens the selected template for editing, the same as a double-click.
        /// </summary>
        private void TV_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Enter)
                BTNEdit.PerformClick();
        }
    }
}
