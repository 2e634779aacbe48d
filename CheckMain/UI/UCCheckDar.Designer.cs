using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Calendar;
using System.Data.OleDb;
using CheckMain.Bussinesse;
namespace CheckMain.UI
{
public class UCCheckDar : UserControl
{
        public UCCheckDar()
        {
            InitializeComponent();
            RefreshLabel();
            SetBTN();
            TCCheckM.SelectedTab = this.Mojod;
            checkMBindingSource.Filter = "ST=1";
            BtnBargashtDaryafti.Visible = true;
            BtnBatelDaryafti.Visible = true;
            BtnNaghd.Visible = true;
            BTNVagozar.Visible = true;
        }

    #region Controls

        private System.ComponentModel.IContainer components;
        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel1;
        private DevComponents.DotNetBar.ButtonX BtnExit;
        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel3;
        private DevComponents.DotNetBar.LabelX labelX2;
        private DevComponents.DotNetBar.LabelX labelX3;
        private DevComponents.DotNetBar.LabelX LBLPriceAll;
        private DevComponents.DotNetBar.LabelX LBLPriceSelect;
        private DevComponents.DotNetBar.LabelX LBLCountSelect;
        private DevComponents.DotNetBar.LabelX labelX7;
        private DevComponents.DotNetBar.LabelX LBLCountALL;
        private DevComponents.DotNetBar.LabelX labelX9;
        private Button BtnNaghdToMojod;
        private Button BtnVosolToVagozar;
        private Button BtnBatelToMojod;
        private Button BtnbargashttoGhabl;
        private Button BtnOdat;
        private Button BtnBatelDaryafti;
        private Button BtnNaghd;
        private Button BtnBargashtDaryafti;
        private Button BTNVagozar;
        private Panel panel2;
        private DevComponents.DotNetBar.Controls.DataGridViewX DGridDaryaftani;
        private System.Windows.Forms.TabControl TCCheckM;
        private TabPage Kol;
        private TabPage Mojod;
        private TabPage Bargashti;
        private TabPage kharj;
        private TabPage Vagozar;
        private TabPage NaghdShode;
        private TabPage BatelShode;
        private TabPage VosolShode;
        private DevComponents.DotNetBar.Controls.GroupPanel groupPanel2;
        private DevComponents.DotNetBar.ButtonX BtnPrintD;
        private DevComponents.DotNetBar.ButtonX BtnAdd;
        private DevComponents.DotNetBar.ButtonX BtnEdit;
        private DevComponents.DotNetBar.LabelX labelX1;
        private DevComponents.DotNetBar.Controls.TextBoxX TxtSearch;
        private BindingSource checkMBindingSource;
        private DS dS;
        private DataGridViewCheckBoxColumn amaniDataGridViewCheckBoxColumn;
        private Button BTNVosol;
        private Button BTNVagozar2Mojod;
        private DataGridViewCheckBoxColumn DGCheck;
        private DataGridViewTextBoxColumn DGID;
        private DataGridViewTextBoxColumn Number;
        private DataGridViewTextBoxColumn sarresidSHDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn pardazandeIDDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn recepDateSHDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn sTDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn STName;
        private DataGridViewTextBoxColumn PardazandeName;
        private DataGridViewTextBoxColumn Bank;
        private DataGridViewTextBoxColumn vagozarIDDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn vagozarNameDataGridViewTextBoxColumn;
        private DataGridViewCheckBoxColumn vosolSTDataGridViewCheckBoxColumn;
        private DataGridViewTextBoxColumn girandeIDDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn girandeNameDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn sarresidMDataGridViewTextBoxColumn;
        private DataGridViewCheckBoxColumn bargashtDataGridViewCheckBoxColumn;
        private DataGridViewTextBoxColumn printCountDataGridViewTextBoxColumn;
        private DataGridViewCheckBoxColumn personalDataGridViewCheckBoxColumn;
        private DataGridViewTextBoxColumn recepDateMDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn hesabNoDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn descriptionDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn poshtNomreDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn date2MDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn date2SHDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn dateVosolDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn dateVosolSHDataGridViewTextBoxColumn;
        private DataGridViewTextBoxColumn Price;

    #endregion

        private void BtnExit_Click(object sender, EventArgs e)
        {
            Hide();
        }

    #region Forms

        public void BtnAdd_Click(object sender, EventArgs e)
        {
            if (!BtnAdd.Enabled || BtnAdd.Visible == false) return;
            try
            {
                FORMS.Checks.FRMCheckDaryaftani frm = new FORMS.Checks.FRMCheckDaryaftani();
                if (frm.ShowDialog() == DialogResult.OK)
                {
                    LoadData();
                }
                frm.Dispose();
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        public void LoadData()
        {
            DGridDaryaftani.Focus();
            DGridDaryaftani.Font = FontKolForms.FontProgram;
            DGridDaryaftani.DefaultCellStyle.Font = DGridDaryaftani.Font;
            DGridDaryaftani.RowTemplate.Height = DGridDaryaftani.Font.Height + 9;
            try
            {
                dS.CheckM.Clear();
                OleDbDataAdapter da = new OleDbDataAdapter("select * from CheckM", CheckSettings.Connection.OLEDBCN());
                da.Fill(dS.CheckM);
                DGridDaryaftani.PerformLayout();
                RefreshLabel();
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void TxtSearch_TextChanged(object sender, EventArgs e)
        {
            try
            {
                string str1 = CurrencyTextBox.Text.FixString(TxtSearch.Text);
                if (str1 != null) str1 = str1.Replace("'", "''");
                // The search narrows the status filter of the selected tab, never replaces it.
                string search = "(Number like '%" + str1 + "%' or STName like '%" + str1 + "%' or PardazandeName like '%" + str1 + "%' or Bank like '%" + str1 + "%')";
                string status = StatusFilter();
                checkMBindingSource.Filter = string.IsNullOrEmpty(status) ? search : status + " and " + search;
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private string StatusFilter()
        {
            string text = TCCheckM.SelectedTab == null ? "" : TCCheckM.SelectedTab.Text;
            if (text == Mojod.Text) return "ST=1";
            if (text == Bargashti.Text) return "ST=2";
            if (text == kharj.Text) return "ST=3";
            if (text == Vagozar.Text) return "ST=4";
            if (text == NaghdShode.Text) return "ST=5";
            if (text == BatelShode.Text) return "ST=6";
            if (text == VosolShode.Text) return "ST=7";
            return "";
        }

        private void TxtSearch_Leave(object sender, EventArgs e)
        {
            TxtSearch.BackColor = Color.White;
        }

        private void TxtSearch_Enter(object sender, EventArgs e)
        {
            TxtSearch.BackColor = Color.Yellow;
            TxtSearch.SelectAll();
        }

        public void BtnEdit_Click(object sender, EventArgs e)
        {
            if (!BtnEdit.Enabled || BtnEdit.Visible == false) return;
            try
            {
                DGridDaryaftani.Focus();
                if (DGridDaryaftani.RowCount > 0)
                {
                    int CheckMid = int.Parse(DGridDaryaftani[DGID.Index, DGridDaryaftani.CurrentRow.Index].Value.ToString());
                    FORMS.Checks.FRMCheckDaryaftani frm = new FORMS.Checks.FRMCheckDaryaftani(CheckMid);
                    if (frm.ShowDialog() == DialogResult.OK)
                    {
                        LoadData();
                    }
                }
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }

        }

    #endregion

        private void DGridDaryaftani_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (!BtnAdd.Enabled || BtnAdd.Visible == false) return;
            if (!CurrencyTextBox.Text.IsStringOrNumber(e.KeyChar)) return;
            TxtSearch.Focus();
            TxtSearch.Text = e.KeyChar.ToString();
            TxtSearch.SelectionStart = 999;
        }

        private void RefreshLabel()
        {
            decimal SumAmount = 0;
            int checkCount = 0;
            decimal SumCheckAmount = 0;
            for (int i = 0; i <= DGridDaryaftani.RowCount - 1; i++)
            {
                SumAmount += (decimal)DGridDaryaftani[Price.Index, i].Value;
                if ((bool)DGridDaryaftani[DGCheck.Index, i].Value)
                {
                    checkCount++;
                    SumCheckAmount += (decimal)DGridDaryaftani[Price.Index, i].Value;
                }
            }
            LBLCountALL.Text = Calendar.CLSAdad.Adad(DGridDaryaftani.RowCount) + " فقره ";
            LBLPriceAll.Text = SumAmount.ToString("N0") + " ریال";
            LBLCountSelect.Text = Calendar.CLSAdad.Adad(checkCount) + " فقره ";
            LBLPriceSelect.Text = SumCheckAmount.ToString("N0") + " ریال";
        }

        //Function
        private void InversCheck()
        {
            int id = SelectedID;
            if (SelectedID == 0) return;
            for (int i = 0; i < dS.CheckM.Rows.Count; i++)
            {
                if (dS.CheckM[i].ID == id)
                {
                    dS.CheckM[i].Amani = !dS.CheckM[i].Amani;
                    break;
                }
            }
        }

        private void DGridDaryaftani_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Space) InversCheck();
        }

        private void DGridDaryaftani_Click(object sender, EventArgs e)
        {
            if (DGridDaryaftani.CurrentCell != null && DGridDaryaftani.CurrentCell.ColumnIndex== DGCheck.Index) InversCheck();            
        }

        public int SelectedID
        {
            get
            {
                if (DGridDaryaftani.RowCount == 0) return 0;
                return (int)DGridDaryaftani[DGID.Index, DGridDaryaftani.CurrentRow.Index].Value;
            }
        }

        private void DGridDaryaftani_RowStateChanged(object sender, DataGridViewRowStateChangedEventArgs e)
        {

        }

        private void DGridDaryaftani_CellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            RefreshLabel();
        }

        private void DGridDaryaftani_CellClick(object sender, DataGridViewCellEventArgs e)
        {
            RefreshLabel();
        }

        private void TCCheckM_Click(object sender, EventArgs e)
        {
            RefreshLabel();
        }

        private void tabPageBargashti_Click(object sender, EventArgs e)
        {
            checkMBindingSource.Filter = "ST=2";
            DGridDaryaftani.DataSource = checkMBindingSource.DataSource;
        }

        private void tabPageMojod_Click(object sender, EventArgs e)
        {
            checkMBindingSource.Filter = "ST=1";
            DGridDaryaftani.DataSource = checkMBindingSource.DataSource;
        }

        private void TCCheckM_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == Mojod.Text)
            {
                checkMBindingSource.Filter = "ST=1";
                SetBTN();
                BtnBargashtDaryafti.Visible = true;
                BtnBatelDaryafti.Visible = true;
                BtnNaghd.Visible = true;
                BTNVagozar.Visible = true;
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == Kol.Text)
            {
                checkMBindingSource.Filter = "";
                SetBTN();
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == Bargashti.Text)
            {
                checkMBindingSource.Filter = "ST=2";
                SetBTN();
                BtnbargashttoGhabl.Visible = true;
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == kharj.Text)
            {
                checkMBindingSource.Filter = "ST=3";
                SetBTN();
                BtnOdat.Visible = true;
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == Vagozar.Text)
            {
                checkMBindingSource.Filter = "ST=4";
                SetBTN();
                BtnBargashtDaryafti.Visible = true;
                BTNVosol.Visible = true;
                BTNVagozar2Mojod.Visible = true;
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == NaghdShode.Text)
            {
                checkMBindingSource.Filter = "ST=5";
                SetBTN();
                BtnNaghdToMojod.Visible = true;
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == BatelShode.Text)
            {
                checkMBindingSource.Filter = "ST=6";
                SetBTN();
                BtnBatelToMojod.Visible = true;
            }
            if (TCCheckM.TabPages[TCCheckM.SelectedIndex].Text == VosolShode.Text)
            {
                checkMBindingSource.Filter = "ST=7";
                SetBTN();
                BtnVosolToVagozar.Visible = true;
            }           

        }

        private void SetBTN()
        {
            BtnBargashtDaryafti.Visible = false;
            BtnbargashttoGhabl.Visible = false;
            BtnBatelDaryafti.Visible = false;
            BtnBatelToMojod.Visible = false;
            BtnNaghd.Visible = false;
            BtnNaghdToMojod.Visible = false;
            BtnOdat.Visible = false;
            BTNVagozar.Visible = false;
            BtnVosolToVagozar.Visible = false;
            BTNVosol.Visible = false;
            BTNVagozar2Mojod.Visible = false;
        }

        private void BtnBatelDaryafti_Click(object sender, EventArgs e)
        {
            if (!BtnBatelDaryafti.Enabled || BtnBatelDaryafti.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به ابطال چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.Batel;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnBargashtDaryafti_Click(object sender, EventArgs e)
        {
            if (!BtnBargashtDaryafti.Enabled || BtnBargashtDaryafti.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به اعلام برگشت چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.bargashti;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }               
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BTNVagozar_Click(object sender, EventArgs e)
        {
            if (!BTNVagozar.Enabled || BTNVagozar.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به واگذار کردن چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.Vagozar;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnNaghd_Click(object sender, EventArgs e)
        {
            if (!BtnNaghd.Enabled || BtnNaghd.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به نقد کردن چک های انتخاب شده هستید ؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.Naghd;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnbargashttoGhabl_Click(object sender, EventArgs e)
        {
            if (!BtnbargashttoGhabl.Enabled || BtnbargashttoGhabl.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به برگشت به وضعیت قبل هستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.mojod;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnBatelToMojod_Click(object sender, EventArgs e)
        {
            if (!BtnBatelToMojod.Enabled || BtnBatelToMojod.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به برگشت به وضعیت موجودهستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.mojod;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnNaghdToMojod_Click(object sender, EventArgs e)
        {
            if (!BtnNaghdToMojod.Enabled || BtnNaghdToMojod.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به برگشت به وضعیت موجودهستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.mojod;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnVosolToVagozar_Click(object sender, EventArgs e)
        {
            if (!BtnVosolToVagozar.Enabled || BtnVosolToVagozar.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به تغییر به وضعیت واگذار هستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.Vagozar;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnOdat_Click(object sender, EventArgs e)
        {
            if (!BtnOdat.Enabled || BtnOdat.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به عودت چک های انتخابی هستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.mojod;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BTNVagozar2Mojod_Click(object sender, EventArgs e)
        {
            if (!BTNVagozar2Mojod.Enabled || BTNVagozar2Mojod.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به برگشت به وضعیت موجودهستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.mojod;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }               
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BTNVosol_Click(object sender, EventArgs e)
        {
            if (!BTNVosol.Enabled || BTNVosol.Visible == false) return;
            try
            {
                DialogResult result = MessageBox.Show("مایل به وصول کردن چک های واگذار شده هستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign);
                if (result == DialogResult.Yes)
                {
                    for (int i = 0; i < DGridDaryaftani.Rows.Count; i++)
                    {
                        if (bool.Parse(DGridDaryaftani[DGCheck.Index, i].Value.ToString()) == true)
                        {
                            int id = int.Parse(DGridDaryaftani[DGID.Index, i].Value.ToString());
                            CLSCheckM checkm = new CLSCheckM();
                            checkm.ST = ENStatus.Vosol;
                            checkm.ChangeState(id);
                        }
                    }
                    LoadData();
                }                
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }
        }

        private void BtnPrintD_Click(object sender, EventArgs e)
        {
            if (!BtnPrintD.Enabled || BtnPrintD.Visible == false) return;
            try
            {
                if (BtnPrintD.Visible == false || BtnPrintD.Enabled == false) return;
                CheckPrinter.FRMPrint frm = new CheckPrinter.FRMPrint(CheckPrinter.Printcls.FRMPrintShow.CheckRizLicstModel, dS);
                frm.ShowDialog();
                frm.Dispose();
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "پیغام سیستم");
            }

        }

        private void TxtSearch_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Return | e.KeyCode == Keys.Down)
            {
                DGridDaryaftani.Focus();
            }
            else if (TxtSearch.Text != "" & e.KeyCode == Keys.Escape)
            {
                TxtSearch.Text = "";
            }
            else if (TxtSearch.Text == "" & e.KeyCode == Keys.Escape)
            {
                DGridDaryaftani.Focus();
            }
        }

        private void DGridDaryaftani_DoubleClick(object sender, EventArgs e)
        {
            if (DGridDaryaftani.RowCount == 0)
            {
                BtnAdd.PerformClick();
                return;
            }
            BtnEdit.PerformClick();
        }

        private void LBLPriceAll_Click(object sender, EventArgs e)
        {

        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

#region Designer 

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(UCCheckDar));
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            this.groupPanel1 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.BtnPrintD = new DevComponents.DotNetBar.ButtonX();
            this.BtnExit = new DevComponents.DotNetBar.ButtonX();
            this.BtnAdd = new DevComponents.DotNetBar.ButtonX();
            this.groupPanel3 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.labelX2 = new DevComponents.DotNetBar.LabelX();
            this.labelX3 = new DevComponents.DotNetBar.LabelX();
            this.LBLPriceAll = new DevComponents.DotNetBar.LabelX();
            this.LBLPriceSelect = new DevComponents.DotNetBar.LabelX();
            this.LBLCountSelect = new DevComponents.DotNetBar.LabelX();
            this.labelX7 = new DevComponents.DotNetBar.LabelX();
            this.LBLCountALL = new DevComponents.DotNetBar.LabelX();
            this.labelX9 = new DevComponents.DotNetBar.LabelX();
            this.BtnEdit = new DevComponents.DotNetBar.ButtonX();
            this.BtnBatelDaryafti = new System.Windows.Forms.Button();
            this.BTNVagozar = new System.Windows.Forms.Button();
            this.panel2 = new System.Windows.Forms.Panel();
            this.DGridDaryaftani = new DevComponents.DotNetBar.Controls.DataGridViewX();
            this.DGCheck = new System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.DGID = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.Number = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sarresidSHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.pardazandeIDDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.recepDateSHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sTDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.STName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.PardazandeName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.Bank = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.vagozarIDDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.vagozarNameDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.vosolSTDataGridViewCheckBoxColumn = new System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.girandeIDDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.girandeNameDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.sarresidMDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.bargashtDataGridViewCheckBoxColumn = new System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.printCountDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.personalDataGridViewCheckBoxColumn = new System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.recepDateMDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.hesabNoDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.descriptionDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.poshtNomreDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.date2MDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.date2SHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.dateVosolDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.dateVosolSHDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.Price = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.checkMBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.dS = new CheckMain.DS();
            this.TCCheckM = new System.Windows.Forms.TabControl();
            this.Kol = new System.Windows.Forms.TabPage();
            this.Mojod = new System.Windows.Forms.TabPage();
            this.Bargashti = new System.Windows.Forms.TabPage();
            this.kharj = new System.Windows.Forms.TabPage();
            this.Vagozar = new System.Windows.Forms.TabPage();
            this.NaghdShode = new System.Windows.Forms.TabPage();
            this.BatelShode = new System.Windows.Forms.TabPage();
            this.VosolShode = new System.Windows.Forms.TabPage();
            this.groupPanel2 = new DevComponents.DotNetBar.Controls.GroupPanel();
            this.labelX1 = new DevComponents.DotNetBar.LabelX();
            this.TxtSearch = new DevComponents.DotNetBar.Controls.TextBoxX();
            this.BTNVagozar2Mojod = new System.Windows.Forms.Button();
            this.BTNVosol = new System.Windows.Forms.Button();
            this.BtnBargashtDaryafti = new System.Windows.Forms.Button();
            this.BtnNaghdToMojod = new System.Windows.Forms.Button();
            this.BtnVosolToVagozar = new System.Windows.Forms.Button();
            this.BtnBatelToMojod = new System.Windows.Forms.Button();
            this.BtnbargashttoGhabl = new System.Windows.Forms.Button();
            this.BtnOdat = new System.Windows.Forms.Button();
            this.BtnNaghd = new System.Windows.Forms.Button();
            this.groupPanel1.SuspendLayout();
            this.groupPanel3.SuspendLayout();
            this.panel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.DGridDaryaftani)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.checkMBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dS)).BeginInit();
            this.TCCheckM.SuspendLayout();
            this.groupPanel2.SuspendLayout();
            this.SuspendLayout();
            // 
            // groupPanel1
            // 
            this.groupPanel1.BackColor = System.Drawing.Color.Transparent;
            this.groupPanel1.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel1.Controls.Add(this.BtnPrintD);
            this.groupPanel1.Controls.Add(this.BtnExit);
            this.groupPanel1.Controls.Add(this.BtnAdd);
            this.groupPanel1.Controls.Add(this.groupPanel3);
            this.groupPanel1.Controls.Add(this.BtnEdit);
            this.groupPanel1.Controls.Add(this.BtnBatelDaryafti);
            this.groupPanel1.Controls.Add(this.BTNVagozar);
            this.groupPanel1.Controls.Add(this.panel2);
            this.groupPanel1.Controls.Add(this.TCCheckM);
            this.groupPanel1.Controls.Add(this.groupPanel2);
            this.groupPanel1.Controls.Add(this.BTNVagozar2Mojod);
            this.groupPanel1.Controls.Add(this.BTNVosol);
            this.groupPanel1.Controls.Add(this.BtnBargashtDaryafti);
            this.groupPanel1.Controls.Add(this.BtnNaghdToMojod);
            this.groupPanel1.Controls.Add(this.BtnVosolToVagozar);
            this.groupPanel1.Controls.Add(this.BtnBatelToMojod);
            this.groupPanel1.Controls.Add(this.BtnbargashttoGhabl);
            this.groupPanel1.Controls.Add(this.BtnOdat);
            this.groupPanel1.Controls.Add(this.BtnNaghd);
            this.groupPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.groupPanel1.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupPanel1.Location = new System.Drawing.Point(0, 0);
            this.groupPanel1.Name = "groupPanel1";
            this.groupPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.groupPanel1.Size = new System.Drawing.Size(955, 460);
            // 
            // 
            // 
            this.groupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel1.Style.BackColorGradientAngle = 90;
            this.groupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderBottomWidth = 1;
            this.groupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderLeftWidth = 1;
            this.groupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderRightWidth = 1;
            this.groupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel1.Style.BorderTopWidth = 1;
            this.groupPanel1.Style.Class = "";
            this.groupPanel1.Style.CornerDiameter = 4;
            this.groupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center;
            this.groupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            // 
            // 
            // 
            this.groupPanel1.StyleMouseDown.Class = "";
            this.groupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // 
            // 
            this.groupPanel1.StyleMouseOver.Class = "";
            this.groupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel1.TabIndex = 2;
            // 
            // BtnPrintD
            // 
            this.BtnPrintD.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnPrintD.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right;
            this.BtnPrintD.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb;
            this.BtnPrintD.Image = ((System.Drawing.Image)(resources.GetObject("BtnPrintD.Image")));
            this.BtnPrintD.Location = new System.Drawing.Point(811, 415);
            this.BtnPrintD.Name = "BtnPrintD";
            this.BtnPrintD.Size = new System.Drawing.Size(41, 36);
            this.BtnPrintD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnPrintD.TabIndex = 17;
            this.BtnPrintD.Tooltip = "چاپ";
            this.BtnPrintD.Click += new System.EventHandler(this.BtnPrintD_Click);
            // 
            // BtnExit
            // 
            this.BtnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left;
            this.BtnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb;
            this.BtnExit.Image = ((System.Drawing.Image)(resources.GetObject("BtnExit.Image")));
            this.BtnExit.Location = new System.Drawing.Point(1, 416);
            this.BtnExit.Name = "BtnExit";
            this.BtnExit.Size = new System.Drawing.Size(48, 37);
            this.BtnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnExit.TabIndex = 15;
            this.BtnExit.Tooltip = "خروج";
            this.BtnExit.Click += new System.EventHandler(this.BtnExit_Click);
            // 
            // BtnAdd
            // 
            this.BtnAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnAdd.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right;
            this.BtnAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb;
            this.BtnAdd.Image = ((System.Drawing.Image)(resources.GetObject("BtnAdd.Image")));
            this.BtnAdd.Location = new System.Drawing.Point(905, 415);
            this.BtnAdd.Name = "BtnAdd";
            this.BtnAdd.Size = new System.Drawing.Size(41, 36);
            this.BtnAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnAdd.TabIndex = 16;
            this.BtnAdd.Tooltip = "صدور چک دریافتنی";
            this.BtnAdd.Click += new System.EventHandler(this.BtnAdd_Click);
            // 
            // groupPanel3
            // 
            this.groupPanel3.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.groupPanel3.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel3.Controls.Add(this.labelX2);
            this.groupPanel3.Controls.Add(this.labelX3);
            this.groupPanel3.Controls.Add(this.LBLPriceAll);
            this.groupPanel3.Controls.Add(this.LBLPriceSelect);
            this.groupPanel3.Controls.Add(this.LBLCountSelect);
            this.groupPanel3.Controls.Add(this.labelX7);
            this.groupPanel3.Controls.Add(this.LBLCountALL);
            this.groupPanel3.Controls.Add(this.labelX9);
            this.groupPanel3.Location = new System.Drawing.Point(126, 356);
            this.groupPanel3.Name = "groupPanel3";
            this.groupPanel3.Size = new System.Drawing.Size(820, 53);
            // 
            // 
            // 
            this.groupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel3.Style.BackColorGradientAngle = 90;
            this.groupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel3.Style.BorderBottomWidth = 3;
            this.groupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel3.Style.BorderLeftWidth = 3;
            this.groupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel3.Style.BorderRightWidth = 3;
            this.groupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel3.Style.BorderTopWidth = 3;
            this.groupPanel3.Style.Class = "";
            this.groupPanel3.Style.CornerDiameter = 4;
            this.groupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center;
            this.groupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            // 
            // 
            // 
            this.groupPanel3.StyleMouseDown.Class = "";
            this.groupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // 
            // 
            this.groupPanel3.StyleMouseOver.Class = "";
            this.groupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel3.TabIndex = 14;
            // 
            // labelX2
            // 
            this.labelX2.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX2.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX2.BackgroundStyle.Class = "";
            this.labelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX2.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX2.Location = new System.Drawing.Point(636, 21);
            this.labelX2.Name = "labelX2";
            this.labelX2.Size = new System.Drawing.Size(99, 23);
            this.labelX2.TabIndex = 8;
            this.labelX2.Text = "تعداد کل چک ها  :";
            // 
            // labelX3
            // 
            this.labelX3.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX3.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX3.BackgroundStyle.Class = "";
            this.labelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX3.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX3.Location = new System.Drawing.Point(281, 21);
            this.labelX3.Name = "labelX3";
            this.labelX3.Size = new System.Drawing.Size(101, 23);
            this.labelX3.TabIndex = 7;
            this.labelX3.Text = "جمع کل چک ها  :";
            // 
            // LBLPriceAll
            // 
            this.LBLPriceAll.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLPriceAll.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLPriceAll.BackgroundStyle.Class = "";
            this.LBLPriceAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLPriceAll.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLPriceAll.Location = new System.Drawing.Point(46, 20);
            this.LBLPriceAll.Name = "LBLPriceAll";
            this.LBLPriceAll.Size = new System.Drawing.Size(229, 23);
            this.LBLPriceAll.TabIndex = 6;
            this.LBLPriceAll.Text = "__ __ __ __";
            this.LBLPriceAll.Click += new System.EventHandler(this.LBLPriceAll_Click);
            // 
            // LBLPriceSelect
            // 
            this.LBLPriceSelect.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLPriceSelect.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLPriceSelect.BackgroundStyle.Class = "";
            this.LBLPriceSelect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLPriceSelect.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLPriceSelect.Location = new System.Drawing.Point(24, 0);
            this.LBLPriceSelect.Name = "LBLPriceSelect";
            this.LBLPriceSelect.Size = new System.Drawing.Size(251, 23);
            this.LBLPriceSelect.TabIndex = 5;
            this.LBLPriceSelect.Text = "__ __ __ __";
            // 
            // LBLCountSelect
            // 
            this.LBLCountSelect.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLCountSelect.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLCountSelect.BackgroundStyle.Class = "";
            this.LBLCountSelect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLCountSelect.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLCountSelect.Location = new System.Drawing.Point(489, 0);
            this.LBLCountSelect.Name = "LBLCountSelect";
            this.LBLCountSelect.Size = new System.Drawing.Size(144, 23);
            this.LBLCountSelect.TabIndex = 4;
            this.LBLCountSelect.Text = "__ __ __ __";
            // 
            // labelX7
            // 
            this.labelX7.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX7.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX7.BackgroundStyle.Class = "";
            this.labelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX7.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX7.Location = new System.Drawing.Point(287, 3);
            this.labelX7.Name = "labelX7";
            this.labelX7.Size = new System.Drawing.Size(168, 23);
            this.labelX7.TabIndex = 3;
            this.labelX7.Text = "جمع کل چک های انتخاب شده  :";
            // 
            // LBLCountALL
            // 
            this.LBLCountALL.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.LBLCountALL.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.LBLCountALL.BackgroundStyle.Class = "";
            this.LBLCountALL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LBLCountALL.ForeColor = System.Drawing.Color.DarkRed;
            this.LBLCountALL.Location = new System.Drawing.Point(452, 19);
            this.LBLCountALL.Name = "LBLCountALL";
            this.LBLCountALL.Size = new System.Drawing.Size(180, 23);
            this.LBLCountALL.TabIndex = 2;
            this.LBLCountALL.Text = "__ __ _";
            // 
            // labelX9
            // 
            this.labelX9.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX9.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX9.BackgroundStyle.Class = "";
            this.labelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX9.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelX9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX9.Location = new System.Drawing.Point(631, 3);
            this.labelX9.Name = "labelX9";
            this.labelX9.Size = new System.Drawing.Size(180, 23);
            this.labelX9.TabIndex = 0;
            this.labelX9.Text = "تعداد  کل چک های انتخاب شده  :";
            // 
            // BtnEdit
            // 
            this.BtnEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnEdit.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right;
            this.BtnEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb;
            this.BtnEdit.Image = ((System.Drawing.Image)(resources.GetObject("BtnEdit.Image")));
            this.BtnEdit.Location = new System.Drawing.Point(858, 415);
            this.BtnEdit.Name = "BtnEdit";
            this.BtnEdit.Size = new System.Drawing.Size(41, 36);
            this.BtnEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled;
            this.BtnEdit.TabIndex = 15;
            this.BtnEdit.Tooltip = "ویرایش چک دریافتنی";
            this.BtnEdit.Click += new System.EventHandler(this.BtnEdit_Click);
            // 
            // BtnBatelDaryafti
            // 
            this.BtnBatelDaryafti.BackColor = System.Drawing.Color.White;
            this.BtnBatelDaryafti.Location = new System.Drawing.Point(3, 178);
            this.BtnBatelDaryafti.Name = "BtnBatelDaryafti";
            this.BtnBatelDaryafti.Size = new System.Drawing.Size(120, 23);
            this.BtnBatelDaryafti.TabIndex = 9;
            this.BtnBatelDaryafti.Text = "باطل کردن";
            this.BtnBatelDaryafti.UseVisualStyleBackColor = false;
            this.BtnBatelDaryafti.Click += new System.EventHandler(this.BtnBatelDaryafti_Click);
            // 
            // BTNVagozar
            // 
            this.BTNVagozar.BackColor = System.Drawing.Color.White;
            this.BTNVagozar.Location = new System.Drawing.Point(3, 91);
            this.BTNVagozar.Name = "BTNVagozar";
            this.BTNVagozar.Size = new System.Drawing.Size(120, 23);
            this.BTNVagozar.TabIndex = 6;
            this.BTNVagozar.Text = "واگذار کردن";
            this.BTNVagozar.UseVisualStyleBackColor = false;
            this.BTNVagozar.Click += new System.EventHandler(this.BTNVagozar_Click);
            // 
            // panel2
            // 
            this.panel2.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.panel2.AutoScroll = true;
            this.panel2.Controls.Add(this.DGridDaryaftani);
            this.panel2.Location = new System.Drawing.Point(126, 91);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(820, 261);
            this.panel2.TabIndex = 5;
            // 
            // DGridDaryaftani
            // 
            this.DGridDaryaftani.AllowUserToAddRows = false;
            this.DGridDaryaftani.AllowUserToDeleteRows = false;
            this.DGridDaryaftani.AllowUserToResizeColumns = false;
            this.DGridDaryaftani.AllowUserToResizeRows = false;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.DGridDaryaftani.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1;
            this.DGridDaryaftani.AutoGenerateColumns = false;
            this.DGridDaryaftani.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCellsExceptHeader;
            this.DGridDaryaftani.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders;
            this.DGridDaryaftani.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.DGridDaryaftani.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DGCheck,
            this.Number,
            this.sarresidSHDataGridViewTextBoxColumn,
            this.STName,
            this.PardazandeName,
            this.Bank,
            this.Price,
            this.DGID,
            this.pardazandeIDDataGridViewTextBoxColumn,
            this.recepDateSHDataGridViewTextBoxColumn,
            this.sTDataGridViewTextBoxColumn,
            this.vagozarIDDataGridViewTextBoxColumn,
            this.vagozarNameDataGridViewTextBoxColumn,
            this.vosolSTDataGridViewCheckBoxColumn,
            this.girandeIDDataGridViewTextBoxColumn,
            this.girandeNameDataGridViewTextBoxColumn,
            this.sarresidMDataGridViewTextBoxColumn,
            this.bargashtDataGridViewCheckBoxColumn,
            this.printCountDataGridViewTextBoxColumn,
            this.personalDataGridViewCheckBoxColumn,
            this.recepDateMDataGridViewTextBoxColumn,
            this.hesabNoDataGridViewTextBoxColumn,
            this.descriptionDataGridViewTextBoxColumn,
            this.poshtNomreDataGridViewTextBoxColumn,
            this.date2MDataGridViewTextBoxColumn,
            this.date2SHDataGridViewTextBoxColumn,
            this.dateVosolDataGridViewTextBoxColumn,
            this.dateVosolSHDataGridViewTextBoxColumn});
            this.DGridDaryaftani.DataSource = this.checkMBindingSource;
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle2.BackColor = System.Drawing.Color.White;
            dataGridViewCellStyle2.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.DGridDaryaftani.DefaultCellStyle = dataGridViewCellStyle2;
            this.DGridDaryaftani.Dock = System.Windows.Forms.DockStyle.Fill;
            this.DGridDaryaftani.GridColor = System.Drawing.Color.FromArgb(((int)(((byte)(208)))), ((int)(((byte)(215)))), ((int)(((byte)(229)))));
            this.DGridDaryaftani.Location = new System.Drawing.Point(0, 0);
            this.DGridDaryaftani.Name = "DGridDaryaftani";
            this.DGridDaryaftani.ReadOnly = true;
            this.DGridDaryaftani.RowHeadersVisible = false;
            this.DGridDaryaftani.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.DGridDaryaftani.Size = new System.Drawing.Size(820, 261);
            this.DGridDaryaftani.TabIndex = 0;
            this.DGridDaryaftani.CellBeginEdit += new System.Windows.Forms.DataGridViewCellCancelEventHandler(this.DGridDaryaftani_CellBeginEdit);
            this.DGridDaryaftani.DoubleClick += new System.EventHandler(this.DGridDaryaftani_DoubleClick);
            this.DGridDaryaftani.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.DGridDaryaftani_CellClick);
            this.DGridDaryaftani.KeyDown += new System.Windows.Forms.KeyEventHandler(this.DGridDaryaftani_KeyDown);
            this.DGridDaryaftani.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.DGridDaryaftani_KeyPress);
            this.DGridDaryaftani.Click += new System.EventHandler(this.DGridDaryaftani_Click);
            this.DGridDaryaftani.RowStateChanged += new System.Windows.Forms.DataGridViewRowStateChangedEventHandler(this.DGridDaryaftani_RowStateChanged);
            // 
            // DGCheck
            // 
            this.DGCheck.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None;
            this.DGCheck.DataPropertyName = "Amani";
            this.DGCheck.HeaderText = "";
            this.DGCheck.Name = "DGCheck";
            this.DGCheck.ReadOnly = true;
            this.DGCheck.Width = 20;
            // 
            // DGID
            // 
            this.DGID.DataPropertyName = "ID";
            this.DGID.HeaderText = "ID";
            this.DGID.Name = "DGID";
            this.DGID.ReadOnly = true;
            this.DGID.Visible = false;
            this.DGID.Width = 5;
            // 
            // Number
            // 
            this.Number.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.Number.DataPropertyName = "Number";
            this.Number.HeaderText = "سریال";
            this.Number.Name = "Number";
            this.Number.ReadOnly = true;
            this.Number.Width = 66;
            // 
            // sarresidSHDataGridViewTextBoxColumn
            // 
            this.sarresidSHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.sarresidSHDataGridViewTextBoxColumn.DataPropertyName = "SarresidSH";
            this.sarresidSHDataGridViewTextBoxColumn.HeaderText = "سررسید";
            this.sarresidSHDataGridViewTextBoxColumn.Name = "sarresidSHDataGridViewTextBoxColumn";
            this.sarresidSHDataGridViewTextBoxColumn.ReadOnly = true;
            this.sarresidSHDataGridViewTextBoxColumn.Width = 77;
            // 
            // pardazandeIDDataGridViewTextBoxColumn
            // 
            this.pardazandeIDDataGridViewTextBoxColumn.DataPropertyName = "PardazandeID";
            this.pardazandeIDDataGridViewTextBoxColumn.HeaderText = "PardazandeID";
            this.pardazandeIDDataGridViewTextBoxColumn.Name = "pardazandeIDDataGridViewTextBoxColumn";
            this.pardazandeIDDataGridViewTextBoxColumn.ReadOnly = true;
            this.pardazandeIDDataGridViewTextBoxColumn.Visible = false;
            this.pardazandeIDDataGridViewTextBoxColumn.Width = 5;
            // 
            // recepDateSHDataGridViewTextBoxColumn
            // 
            this.recepDateSHDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.recepDateSHDataGridViewTextBoxColumn.DataPropertyName = "RecepDateSH";
            this.recepDateSHDataGridViewTextBoxColumn.HeaderText = "تاریخ دریافت";
            this.recepDateSHDataGridViewTextBoxColumn.Name = "recepDateSHDataGridViewTextBoxColumn";
            this.recepDateSHDataGridViewTextBoxColumn.ReadOnly = true;
            this.recepDateSHDataGridViewTextBoxColumn.Visible = false;
            // 
            // sTDataGridViewTextBoxColumn
            // 
            this.sTDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.sTDataGridViewTextBoxColumn.DataPropertyName = "ST";
            this.sTDataGridViewTextBoxColumn.HeaderText = "وضعیت";
            this.sTDataGridViewTextBoxColumn.Name = "sTDataGridViewTextBoxColumn";
            this.sTDataGridViewTextBoxColumn.ReadOnly = true;
            this.sTDataGridViewTextBoxColumn.Visible = false;
            // 
            // STName
            // 
            this.STName.DataPropertyName = "STName";
            this.STName.HeaderText = "وضعیت";
            this.STName.Name = "STName";
            this.STName.ReadOnly = true;
            this.STName.Width = 5;
            // 
            // PardazandeName
            // 
            this.PardazandeName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells;
            this.PardazandeName.DataPropertyName = "PardazandeName";
            this.PardazandeName.HeaderText = "پردازنده";
            this.PardazandeName.Name = "PardazandeName";
            this.PardazandeName.ReadOnly = true;
            this.PardazandeName.Width = 73;
            // 
            // Bank
            // 
            this.Bank.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.Bank.DataPropertyName = "Bank";
            this.Bank.HeaderText = "بانک";
            this.Bank.Name = "Bank";
            this.Bank.ReadOnly = true;
            // 
            // vagozarIDDataGridViewTextBoxColumn
            // 
            this.vagozarIDDataGridViewTextBoxColumn.DataPropertyName = "VagozarID";
            this.vagozarIDDataGridViewTextBoxColumn.HeaderText = "VagozarID";
            this.vagozarIDDataGridViewTextBoxColumn.Name = "vagozarIDDataGridViewTextBoxColumn";
            this.vagozarIDDataGridViewTextBoxColumn.ReadOnly = true;
            this.vagozarIDDataGridViewTextBoxColumn.Visible = false;
            this.vagozarIDDataGridViewTextBoxColumn.Width = 5;
            // 
            // vagozarNameDataGridViewTextBoxColumn
            // 
            this.vagozarNameDataGridViewTextBoxColumn.DataPropertyName = "VagozarName";
            this.vagozarNameDataGridViewTextBoxColumn.HeaderText = "VagozarName";
            this.vagozarNameDataGridViewTextBoxColumn.Name = "vagozarNameDataGridViewTextBoxColumn";
            this.vagozarNameDataGridViewTextBoxColumn.ReadOnly = true;
            this.vagozarNameDataGridViewTextBoxColumn.Visible = false;
            this.vagozarNameDataGridViewTextBoxColumn.Width = 5;
            // 
            // vosolSTDataGridViewCheckBoxColumn
            // 
            this.vosolSTDataGridViewCheckBoxColumn.DataPropertyName = "VosolST";
            this.vosolSTDataGridViewCheckBoxColumn.HeaderText = "VosolST";
            this.vosolSTDataGridViewCheckBoxColumn.Name = "vosolSTDataGridViewCheckBoxColumn";
            this.vosolSTDataGridViewCheckBoxColumn.ReadOnly = true;
            this.vosolSTDataGridViewCheckBoxColumn.Visible = false;
            this.vosolSTDataGridViewCheckBoxColumn.Width = 5;
            // 
            // girandeIDDataGridViewTextBoxColumn
            // 
            this.girandeIDDataGridViewTextBoxColumn.DataPropertyName = "GirandeID";
            this.girandeIDDataGridViewTextBoxColumn.HeaderText = "GirandeID";
            this.girandeIDDataGridViewTextBoxColumn.Name = "girandeIDDataGridViewTextBoxColumn";
            this.girandeIDDataGridViewTextBoxColumn.ReadOnly = true;
            this.girandeIDDataGridViewTextBoxColumn.Visible = false;
            this.girandeIDDataGridViewTextBoxColumn.Width = 5;
            // 
            // girandeNameDataGridViewTextBoxColumn
            // 
            this.girandeNameDataGridViewTextBoxColumn.DataPropertyName = "GirandeName";
            this.girandeNameDataGridViewTextBoxColumn.HeaderText = "GirandeName";
            this.girandeNameDataGridViewTextBoxColumn.Name = "girandeNameDataGridViewTextBoxColumn";
            this.girandeNameDataGridViewTextBoxColumn.ReadOnly = true;
            this.girandeNameDataGridViewTextBoxColumn.Visible = false;
            this.girandeNameDataGridViewTextBoxColumn.Width = 5;
            // 
            // sarresidMDataGridViewTextBoxColumn
            // 
            this.sarresidMDataGridViewTextBoxColumn.DataPropertyName = "SarresidM";
            this.sarresidMDataGridViewTextBoxColumn.HeaderText = "SarresidM";
            this.sarresidMDataGridViewTextBoxColumn.Name = "sarresidMDataGridViewTextBoxColumn";
            this.sarresidMDataGridViewTextBoxColumn.ReadOnly = true;
            this.sarresidMDataGridViewTextBoxColumn.Visible = false;
            this.sarresidMDataGridViewTextBoxColumn.Width = 5;
            // 
            // bargashtDataGridViewCheckBoxColumn
            // 
            this.bargashtDataGridViewCheckBoxColumn.DataPropertyName = "Bargasht";
            this.bargashtDataGridViewCheckBoxColumn.HeaderText = "Bargasht";
            this.bargashtDataGridViewCheckBoxColumn.Name = "bargashtDataGridViewCheckBoxColumn";
            this.bargashtDataGridViewCheckBoxColumn.ReadOnly = true;
            this.bargashtDataGridViewCheckBoxColumn.Visible = false;
            this.bargashtDataGridViewCheckBoxColumn.Width = 5;
            // 
            // printCountDataGridViewTextBoxColumn
            // 
            this.printCountDataGridViewTextBoxColumn.DataPropertyName = "PrintCount";
            this.printCountDataGridViewTextBoxColumn.HeaderText = "PrintCount";
            this.printCountDataGridViewTextBoxColumn.Name = "printCountDataGridViewTextBoxColumn";
            this.printCountDataGridViewTextBoxColumn.ReadOnly = true;
            this.printCountDataGridViewTextBoxColumn.Visible = false;
            this.printCountDataGridViewTextBoxColumn.Width = 5;
            // 
            // personalDataGridViewCheckBoxColumn
            // 
            this.personalDataGridViewCheckBoxColumn.DataPropertyName = "Personal";
            this.personalDataGridViewCheckBoxColumn.HeaderText = "Personal";
            this.personalDataGridViewCheckBoxColumn.Name = "personalDataGridViewCheckBoxColumn";
            this.personalDataGridViewCheckBoxColumn.ReadOnly = true;
            this.personalDataGridViewCheckBoxColumn.Visible = false;
            this.personalDataGridViewCheckBoxColumn.Width = 5;
            // 
            // recepDateMDataGridViewTextBoxColumn
            // 
            this.recepDateMDataGridViewTextBoxColumn.DataPropertyName = "RecepDateM";
            this.recepDateMDataGridViewTextBoxColumn.HeaderText = "RecepDateM";
            this.recepDateMDataGridViewTextBoxColumn.Name = "recepDateMDataGridViewTextBoxColumn";
            this.recepDateMDataGridViewTextBoxColumn.ReadOnly = true;
            this.recepDateMDataGridViewTextBoxColumn.Visible = false;
            this.recepDateMDataGridViewTextBoxColumn.Width = 5;
            // 
            // hesabNoDataGridViewTextBoxColumn
            // 
            this.hesabNoDataGridViewTextBoxColumn.DataPropertyName = "HesabNo";
            this.hesabNoDataGridViewTextBoxColumn.HeaderText = "HesabNo";
            this.hesabNoDataGridViewTextBoxColumn.Name = "hesabNoDataGridViewTextBoxColumn";
            this.hesabNoDataGridViewTextBoxColumn.ReadOnly = true;
            this.hesabNoDataGridViewTextBoxColumn.Visible = false;
            this.hesabNoDataGridViewTextBoxColumn.Width = 5;
            // 
            // descriptionDataGridViewTextBoxColumn
            // 
            this.descriptionDataGridViewTextBoxColumn.DataPropertyName = "Description";
            this.descriptionDataGridViewTextBoxColumn.HeaderText = "Description";
            this.descriptionDataGridViewTextBoxColumn.Name = "descriptionDataGridViewTextBoxColumn";
            this.descriptionDataGridViewTextBoxColumn.ReadOnly = true;
            this.descriptionDataGridViewTextBoxColumn.Visible = false;
            this.descriptionDataGridViewTextBoxColumn.Width = 5;
            // 
            // poshtNomreDataGridViewTextBoxColumn
            // 
            this.poshtNomreDataGridViewTextBoxColumn.DataPropertyName = "PoshtNomre";
            this.poshtNomreDataGridViewTextBoxColumn.HeaderText = "PoshtNomre";
            this.poshtNomreDataGridViewTextBoxColumn.Name = "poshtNomreDataGridViewTextBoxColumn";
            this.poshtNomreDataGridViewTextBoxColumn.ReadOnly = true;
            this.poshtNomreDataGridViewTextBoxColumn.Visible = false;
            this.poshtNomreDataGridViewTextBoxColumn.Width = 5;
            // 
            // date2MDataGridViewTextBoxColumn
            // 
            this.date2MDataGridViewTextBoxColumn.DataPropertyName = "Date2M";
            this.date2MDataGridViewTextBoxColumn.HeaderText = "Date2M";
            this.date2MDataGridViewTextBoxColumn.Name = "date2MDataGridViewTextBoxColumn";
            this.date2MDataGridViewTextBoxColumn.ReadOnly = true;
            this.date2MDataGridViewTextBoxColumn.Visible = false;
            this.date2MDataGridViewTextBoxColumn.Width = 5;
            // 
            // date2SHDataGridViewTextBoxColumn
            // 
            this.date2SHDataGridViewTextBoxColumn.DataPropertyName = "Date2SH";
            this.date2SHDataGridViewTextBoxColumn.HeaderText = "Date2SH";
            this.date2SHDataGridViewTextBoxColumn.Name = "date2SHDataGridViewTextBoxColumn";
            this.date2SHDataGridViewTextBoxColumn.ReadOnly = true;
            this.date2SHDataGridViewTextBoxColumn.Visible = false;
            this.date2SHDataGridViewTextBoxColumn.Width = 5;
            // 
            // dateVosolDataGridViewTextBoxColumn
            // 
            this.dateVosolDataGridViewTextBoxColumn.DataPropertyName = "DateVosol";
            this.dateVosolDataGridViewTextBoxColumn.HeaderText = "DateVosol";
            this.dateVosolDataGridViewTextBoxColumn.Name = "dateVosolDataGridViewTextBoxColumn";
            this.dateVosolDataGridViewTextBoxColumn.ReadOnly = true;
            this.dateVosolDataGridViewTextBoxColumn.Visible = false;
            this.dateVosolDataGridViewTextBoxColumn.Width = 5;
            // 
            // dateVosolSHDataGridViewTextBoxColumn
            // 
            this.dateVosolSHDataGridViewTextBoxColumn.DataPropertyName = "DateVosolSH";
            this.dateVosolSHDataGridViewTextBoxColumn.HeaderText = "DateVosolSH";
            this.dateVosolSHDataGridViewTextBoxColumn.Name = "dateVosolSHDataGridViewTextBoxColumn";
            this.dateVosolSHDataGridViewTextBoxColumn.ReadOnly = true;
            this.dateVosolSHDataGridViewTextBoxColumn.Visible = false;
            this.dateVosolSHDataGridViewTextBoxColumn.Width = 5;
            // 
            // Price
            // 
            this.Price.DataPropertyName = "Price";
            this.Price.HeaderText = "مبلغ";
            this.Price.Name = "Price";
            this.Price.ReadOnly = true;
            this.Price.Width = 5;
            // 
            // checkMBindingSource
            // 
            this.checkMBindingSource.DataMember = "CheckM";
            this.checkMBindingSource.DataSource = this.dS;
            // 
            // dS
            // 
            this.dS.DataSetName = "DS";
            this.dS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // TCCheckM
            // 
            this.TCCheckM.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.TCCheckM.Controls.Add(this.Kol);
            this.TCCheckM.Controls.Add(this.Mojod);
            this.TCCheckM.Controls.Add(this.Bargashti);
            this.TCCheckM.Controls.Add(this.kharj);
            this.TCCheckM.Controls.Add(this.Vagozar);
            this.TCCheckM.Controls.Add(this.NaghdShode);
            this.TCCheckM.Controls.Add(this.BatelShode);
            this.TCCheckM.Controls.Add(this.VosolShode);
            this.TCCheckM.Location = new System.Drawing.Point(439, 70);
            this.TCCheckM.Name = "TCCheckM";
            this.TCCheckM.RightToLeftLayout = true;
            this.TCCheckM.SelectedIndex = 0;
            this.TCCheckM.Size = new System.Drawing.Size(507, 21);
            this.TCCheckM.TabIndex = 4;
            this.TCCheckM.Click += new System.EventHandler(this.TCCheckM_Click);
            this.TCCheckM.SelectedIndexChanged += new System.EventHandler(this.TCCheckM_SelectedIndexChanged);
            // 
            // Kol
            // 
            this.Kol.Location = new System.Drawing.Point(4, 22);
            this.Kol.Name = "Kol";
            this.Kol.Padding = new System.Windows.Forms.Padding(3);
            this.Kol.Size = new System.Drawing.Size(499, 0);
            this.Kol.TabIndex = 0;
            this.Kol.Text = "کلیه چک ها";
            this.Kol.UseVisualStyleBackColor = true;
            // 
            // Mojod
            // 
            this.Mojod.Location = new System.Drawing.Point(4, 22);
            this.Mojod.Name = "Mojod";
            this.Mojod.Padding = new System.Windows.Forms.Padding(3);
            this.Mojod.Size = new System.Drawing.Size(499, 0);
            this.Mojod.TabIndex = 1;
            this.Mojod.Text = "موجود";
            this.Mojod.UseVisualStyleBackColor = true;
            this.Mojod.Click += new System.EventHandler(this.tabPageMojod_Click);
            // 
            // Bargashti
            // 
            this.Bargashti.Location = new System.Drawing.Point(4, 22);
            this.Bargashti.Name = "Bargashti";
            this.Bargashti.Padding = new System.Windows.Forms.Padding(3);
            this.Bargashti.Size = new System.Drawing.Size(499, 0);
            this.Bargashti.TabIndex = 2;
            this.Bargashti.Text = "برگشتی";
            this.Bargashti.UseVisualStyleBackColor = true;
            this.Bargashti.Click += new System.EventHandler(this.tabPageBargashti_Click);
            // 
            // kharj
            // 
            this.kharj.Location = new System.Drawing.Point(4, 22);
            this.kharj.Name = "kharj";
            this.kharj.Padding = new System.Windows.Forms.Padding(3);
            this.kharj.Size = new System.Drawing.Size(499, 0);
            this.kharj.TabIndex = 3;
            this.kharj.Text = "خرج شده";
            this.kharj.UseVisualStyleBackColor = true;
            // 
            // Vagozar
            // 
            this.Vagozar.Location = new System.Drawing.Point(4, 22);
            this.Vagozar.Name = "Vagozar";
            this.Vagozar.Padding = new System.Windows.Forms.Padding(3);
            this.Vagozar.Size = new System.Drawing.Size(499, 0);
            this.Vagozar.TabIndex = 4;
            this.Vagozar.Text = "واگذار شده";
            this.Vagozar.UseVisualStyleBackColor = true;
            // 
            // NaghdShode
            // 
            this.NaghdShode.Location = new System.Drawing.Point(4, 22);
            this.NaghdShode.Name = "NaghdShode";
            this.NaghdShode.Padding = new System.Windows.Forms.Padding(3);
            this.NaghdShode.Size = new System.Drawing.Size(499, 0);
            this.NaghdShode.TabIndex = 5;
            this.NaghdShode.Text = "نقد شده";
            this.NaghdShode.UseVisualStyleBackColor = true;
            // 
            // BatelShode
            // 
            this.BatelShode.Location = new System.Drawing.Point(4, 22);
            this.BatelShode.Name = "BatelShode";
            this.BatelShode.Padding = new System.Windows.Forms.Padding(3);
            this.BatelShode.Size = new System.Drawing.Size(499, 0);
            this.BatelShode.TabIndex = 6;
            this.BatelShode.Text = "باطل شده";
            this.BatelShode.UseVisualStyleBackColor = true;
            // 
            // VosolShode
            // 
            this.VosolShode.Location = new System.Drawing.Point(4, 22);
            this.VosolShode.Name = "VosolShode";
            this.VosolShode.Padding = new System.Windows.Forms.Padding(3);
            this.VosolShode.Size = new System.Drawing.Size(499, 0);
            this.VosolShode.TabIndex = 7;
            this.VosolShode.Text = "وصول شده";
            this.VosolShode.UseVisualStyleBackColor = true;
            // 
            // groupPanel2
            // 
            this.groupPanel2.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
            this.groupPanel2.BackColor = System.Drawing.Color.Transparent;
            this.groupPanel2.CanvasColor = System.Drawing.SystemColors.Control;
            this.groupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007;
            this.groupPanel2.Controls.Add(this.labelX1);
            this.groupPanel2.Controls.Add(this.TxtSearch);
            this.groupPanel2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.groupPanel2.Location = new System.Drawing.Point(3, 1);
            this.groupPanel2.Name = "groupPanel2";
            this.groupPanel2.Size = new System.Drawing.Size(943, 62);
            // 
            // 
            // 
            this.groupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.groupPanel2.Style.BackColorGradientAngle = 90;
            this.groupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.groupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel2.Style.BorderBottomWidth = 3;
            this.groupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.groupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel2.Style.BorderLeftWidth = 3;
            this.groupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel2.Style.BorderRightWidth = 3;
            this.groupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid;
            this.groupPanel2.Style.BorderTopWidth = 3;
            this.groupPanel2.Style.Class = "";
            this.groupPanel2.Style.CornerDiameter = 4;
            this.groupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded;
            this.groupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far;
            this.groupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.groupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near;
            // 
            // 
            // 
            this.groupPanel2.StyleMouseDown.Class = "";
            this.groupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            // 
            // 
            // 
            this.groupPanel2.StyleMouseOver.Class = "";
            this.groupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.groupPanel2.TabIndex = 0;
            this.groupPanel2.Text = "جسـتجـو ";
            this.groupPanel2.TitleImage = ((System.Drawing.Image)(resources.GetObject("groupPanel2.TitleImage")));
            // 
            // labelX1
            // 
            this.labelX1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.labelX1.BackColor = System.Drawing.Color.Transparent;
            // 
            // 
            // 
            this.labelX1.BackgroundStyle.Class = "";
            this.labelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.labelX1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText;
            this.labelX1.Location = new System.Drawing.Point(873, 3);
            this.labelX1.Name = "labelX1";
            this.labelX1.Size = new System.Drawing.Size(61, 23);
            this.labelX1.TabIndex = 5;
            this.labelX1.Text = "جستجو   :";
            // 
            // TxtSearch
            // 
            this.TxtSearch.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            // 
            // 
            // 
            this.TxtSearch.Border.Class = "TextBoxBorder";
            this.TxtSearch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.TxtSearch.Location = new System.Drawing.Point(3, 3);
            this.TxtSearch.Name = "TxtSearch";
            this.TxtSearch.Size = new System.Drawing.Size(867, 22);
            this.TxtSearch.TabIndex = 4;
            this.TxtSearch.KeyDown += new System.Windows.Forms.KeyEventHandler(this.TxtSearch_KeyDown);
            this.TxtSearch.TextChanged += new System.EventHandler(this.TxtSearch_TextChanged);
            this.TxtSearch.Enter += new System.EventHandler(this.TxtSearch_Enter);
            this.TxtSearch.Leave += new System.EventHandler(this.TxtSearch_Leave);
            // 
            // BTNVagozar2Mojod
            // 
            this.BTNVagozar2Mojod.BackColor = System.Drawing.Color.White;
            this.BTNVagozar2Mojod.Location = new System.Drawing.Point(3, 149);
            this.BTNVagozar2Mojod.Name = "BTNVagozar2Mojod";
            this.BTNVagozar2Mojod.Size = new System.Drawing.Size(120, 23);
            this.BTNVagozar2Mojod.TabIndex = 9;
            this.BTNVagozar2Mojod.Text = "واگذار به موجود";
            this.BTNVagozar2Mojod.UseVisualStyleBackColor = false;
            this.BTNVagozar2Mojod.Click += new System.EventHandler(this.BTNVagozar2Mojod_Click);
            // 
            // BTNVosol
            // 
            this.BTNVosol.BackColor = System.Drawing.Color.White;
            this.BTNVosol.Location = new System.Drawing.Point(3, 92);
            this.BTNVosol.Name = "BTNVosol";
            this.BTNVosol.Size = new System.Drawing.Size(120, 23);
            this.BTNVosol.TabIndex = 9;
            this.BTNVosol.Text = "وصول کردن";
            this.BTNVosol.UseVisualStyleBackColor = false;
            this.BTNVosol.Click += new System.EventHandler(this.BTNVosol_Click);
            // 
            // BtnBargashtDaryafti
            // 
            this.BtnBargashtDaryafti.BackColor = System.Drawing.Color.White;
            this.BtnBargashtDaryafti.Location = new System.Drawing.Point(3, 120);
            this.BtnBargashtDaryafti.Name = "BtnBargashtDaryafti";
            this.BtnBargashtDaryafti.Size = new System.Drawing.Size(120, 23);
            this.BtnBargashtDaryafti.TabIndex = 7;
            this.BtnBargashtDaryafti.Text = "برگشت زدن";
            this.BtnBargashtDaryafti.UseVisualStyleBackColor = false;
            this.BtnBargashtDaryafti.Click += new System.EventHandler(this.BtnBargashtDaryafti_Click);
            // 
            // BtnNaghdToMojod
            // 
            this.BtnNaghdToMojod.BackColor = System.Drawing.Color.White;
            this.BtnNaghdToMojod.Location = new System.Drawing.Point(3, 91);
            this.BtnNaghdToMojod.Name = "BtnNaghdToMojod";
            this.BtnNaghdToMojod.Size = new System.Drawing.Size(120, 23);
            this.BtnNaghdToMojod.TabIndex = 10;
            this.BtnNaghdToMojod.Text = "نقد شده به موجود";
            this.BtnNaghdToMojod.UseVisualStyleBackColor = false;
            this.BtnNaghdToMojod.Click += new System.EventHandler(this.BtnNaghdToMojod_Click);
            // 
            // BtnVosolToVagozar
            // 
            this.BtnVosolToVagozar.BackColor = System.Drawing.Color.White;
            this.BtnVosolToVagozar.Location = new System.Drawing.Point(3, 91);
            this.BtnVosolToVagozar.Name = "BtnVosolToVagozar";
            this.BtnVosolToVagozar.Size = new System.Drawing.Size(120, 23);
            this.BtnVosolToVagozar.TabIndex = 11;
            this.BtnVosolToVagozar.Text = "وصول شده به واگذار";
            this.BtnVosolToVagozar.UseVisualStyleBackColor = false;
            this.BtnVosolToVagozar.Click += new System.EventHandler(this.BtnVosolToVagozar_Click);
            // 
            // BtnBatelToMojod
            // 
            this.BtnBatelToMojod.BackColor = System.Drawing.Color.White;
            this.BtnBatelToMojod.Location = new System.Drawing.Point(3, 92);
            this.BtnBatelToMojod.Name = "BtnBatelToMojod";
            this.BtnBatelToMojod.Size = new System.Drawing.Size(120, 23);
            this.BtnBatelToMojod.TabIndex = 12;
            this.BtnBatelToMojod.Text = "باطل شده به موجود";
            this.BtnBatelToMojod.UseVisualStyleBackColor = false;
            this.BtnBatelToMojod.Click += new System.EventHandler(this.BtnBatelToMojod_Click);
            // 
            // BtnbargashttoGhabl
            // 
            this.BtnbargashttoGhabl.BackColor = System.Drawing.Color.White;
            this.BtnbargashttoGhabl.Location = new System.Drawing.Point(3, 91);
            this.BtnbargashttoGhabl.Name = "BtnbargashttoGhabl";
            this.BtnbargashttoGhabl.Size = new System.Drawing.Size(120, 34);
            this.BtnbargashttoGhabl.TabIndex = 11;
            this.BtnbargashttoGhabl.Text = "برگشتی به وضعیت قبل";
            this.BtnbargashttoGhabl.UseVisualStyleBackColor = false;
            this.BtnbargashttoGhabl.Click += new System.EventHandler(this.BtnbargashttoGhabl_Click);
            // 
            // BtnOdat
            // 
            this.BtnOdat.BackColor = System.Drawing.Color.White;
            this.BtnOdat.Location = new System.Drawing.Point(3, 91);
            this.BtnOdat.Name = "BtnOdat";
            this.BtnOdat.Size = new System.Drawing.Size(120, 23);
            this.BtnOdat.TabIndex = 10;
            this.BtnOdat.Text = "عودت کردن";
            this.BtnOdat.UseVisualStyleBackColor = false;
            this.BtnOdat.Click += new System.EventHandler(this.BtnOdat_Click);
            // 
            // BtnNaghd
            // 
            this.BtnNaghd.BackColor = System.Drawing.Color.White;
            this.BtnNaghd.Location = new System.Drawing.Point(3, 149);
            this.BtnNaghd.Name = "BtnNaghd";
            this.BtnNaghd.Size = new System.Drawing.Size(120, 23);
            this.BtnNaghd.TabIndex = 8;
            this.BtnNaghd.Text = "نــقــد کردن";
            this.BtnNaghd.UseVisualStyleBackColor = false;
            this.BtnNaghd.Click += new System.EventHandler(this.BtnNaghd_Click);
            // 
            // UCCheckDar
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.groupPanel1);
            this.Name = "UCCheckDar";
            this.Size = new System.Drawing.Size(955, 460);

            this.groupPanel1.ResumeLayout(false);
            this.groupPanel3.ResumeLayout(false);
            this.panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.DGridDaryaftani)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.checkMBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dS)).EndInit();
            this.TCCheckM.ResumeLayout(false);
            this.groupPanel2.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        #endregion
}
}
