using System;
using System.Drawing;
using System.Windows.Forms;
using CheckPrinter;

namespace CheckRPT.Forms
{
    /// <summary>
    /// Dialog for one form template. An ID of 0 means a new record; any other ID is loaded from and
    /// saved back to the store. The designer sees the CheckInfo and BankInfo tables of DS.
    /// </summary>
    public partial class FRMDesignCh : Form
    {
        #region متد سازنده
        /// <summary>
        /// Holds the record being edited. Its ID decides whether saving adds a new record or edits
        /// an existing one.
        /// </summary>
        ClsRPTForms _str = new ClsRPTForms();
        TypeForm[] _types = (TypeForm[])Enum.GetValues(typeof(TypeForm));
        CLSPrint _clsPrint;

        public FRMDesignCh(TypeForm Type)
        {
            InitializeComponent();
            FillTypes(Type);
            // The designer opens before this form is shown, so a new record already has a layout
            // even if the design button is never pressed.
            _clsPrint = new CLSPrint(new Stimulsoft.Report.StiReport(), new DS());
            _clsPrint.Design();
            _str.RPT = _clsPrint.RPT.SaveToString();
        }
        public FRMDesignCh(int ID)
        {
            InitializeComponent();
            _str = ClsRPTForms.getInfo(ID);
            FillTypes(_str.Type);
            // The stored layout is loaded into the report before it is wrapped, so the designer
            // opens on the saved layout.
            Stimulsoft.Report.StiReport R = new Stimulsoft.Report.StiReport();
            R.LoadFromString(_str.RPT);
            _clsPrint = new CLSPrint(R, new DS());
            this.TXTName.Text = _str.Name;
            // Any error from the stored picture is ignored, and the picture box stays empty.
            try
            {
                this.PictureBox1.Image = _str.IMG;
            }
            catch (Exception)
            {
            }
        }
        #endregion

        /// <summary>
        /// The caption of a form type, as the lists show it.
        /// </summary>
        public static string TypeName(TypeForm Type)
        {
            switch (Type)
            {
                case TypeForm.FormVagozari: return "فرم واگذاری چک";
                case TypeForm.FormVariz: return "فرم واریز وجه";
                case TypeForm.FormBardasht: return "فرم برداشت وجه";
            }
            return Type.ToString();
        }

        private void FillTypes(TypeForm Type)
        {
            foreach (TypeForm t in _types)
                CMBType.Items.Add(TypeName(t));
            CMBType.SelectedIndex = Math.Max(0, Array.IndexOf(_types, Type));
        }

        private void BTNOK_Click(object sender, EventArgs e)
        {
            // Name, type and layout are copied before the check. A blank name stores nothing and
            // leaves the dialog open.
            _str.Name = this.TXTName.Text;
            _str.RPT = _clsPrint.RPT.SaveToString();
            _str.Type = _types[CMBType.SelectedIndex];
            if (_str.Name.Trim() == "")
            {
                this.TXTName.Focus();
                MessageBox.Show("نام فرم وارد نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign);
                return;
            }
            if (_str.ID == 0)
                ClsRPTForms.Add(_str.RPT, _str.Name, _str.Pic, _str.Type);
            else
                ClsRPTForms.Edit(_str.ID, _str.RPT, _str.Name, _str.Pic, _str.Type);
            this.DialogResult = DialogResult.OK;
            this.Close();
        }

        private void BTNDesign_Click(object sender, EventArgs e)
        {
            // The designer works on the same report whose text is read on save, so design changes
            // are stored only when the save button is pressed.
            _clsPrint.Design();
        }

        /// <summary>
        /// KeyPreview is on, so these keys reach the form before the focused control. Enter moves
        /// to the next control instead of saving.
        /// </summary>
        private void FRMDesignCh_KeyDown(object sender, KeyEventArgs e)
        {
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    BTNCancel.PerformClick();
                    break;
                case Keys.Enter:
                    SendKeys.Send("{Tab}");
                    break;
                case Keys.F5:
                    BTNOK.PerformClick();
                    break;
            }
        }

        private void BTNCancel_Click(object sender, EventArgs e)
        {
            this.DialogResult = DialogResult.Cancel;
            this.Close();
        }

        private void TXTName_GotFocus(object sender, EventArgs e)
        {
            TXTName.BackColor = Color.Yellow;
        }

        private void TXTName_LostFocus(object sender, EventArgs e)
        {
            TXTName.BackColor = Color.White;
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            using (OpenFileDialog DLG = new OpenFileDialog())
            {
                DLG.Multiselect = false;
                DLG.Filter = "JPG|*.Jpg";
                if (DLG.ShowDialog() == DialogResult.OK)
                {
                    this.PictureBox1.Load(DLG.FileName);
                    // The same file feeds both the preview and the stored bytes.
                    _str.Pic = ClsRPTForms.IMGToBinary(DLG.FileName);
                }
            }
        }
    }
}
