/*
 * Gathers check-printing options from a dialog and passes them to a ClsPrint object, which is
 * saved when the user accepts. The constructor sets the date control to today, loads the address
 * book, binds the payee combo to it and stores the check ID on _cls, in that order. Every checkbox
 * change re-runs StateRBTN, which enables or disables the date, amount and payee inputs. On
 * accept, GetData copies the control values and visibility flags into _cls, then Save runs; any
 * exception is shown as a message. With KeyPreview on, Escape cancels the dialog and Enter moves
 * focus to the next control.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using CurrencyTextBox;
using CheckMain.Bussinesse;
using System.Data.SqlClient;
using DevComponents.DotNetBar;
using Calendar;

namespace CheckMain.FORMS.Checks
{
    public class FRMPrintField : System.Windows.Forms.Form
    {
        /// <summary>
        /// Created once per form and reused on every accept, so each click overwrites the values
        /// from the previous click before saving.
        /// </summary>
        private Bussinesse.ClsPrint _cls;




        private System.ComponentModel.IContainer components;
        private PanelEx panelEx1;
        private LabelX lblDate;
        private LabelX LblDarVajhe;
        private PanelEx panelExSarresid;
        private PanelEx panelMablagh;
        private PanelEx panelDarVajh;
        private ButtonX BtnCancel;
        private ButtonX BtnAccept;
        private ButtonItem BtnPreview;
        private ButtonItem BtnReport;
        private CurrencyTextBox.FarsiDate farsiDate1;
        private DevComponents.DotNetBar.Controls.ComboBoxEx CmbDarVajhe;
        private LabelX LblMablagh;
        private CurrencyTextBox.CurrencyTextBox TXTMablagh;
        private DS dS;
        private BindingSource phoneBookBindingSource;
        private DevComponents.DotNetBar.Controls.CheckBoxX ChbSarresid;
        private DevComponents.DotNetBar.Controls.CheckBoxX ChbPerferaj;
        private DevComponents.DotNetBar.Controls.CheckBoxX Chbdarvajhe;
        private DevComponents.DotNetBar.Controls.CheckBoxX ChbMablagh;
        private DevComponents.DotNetBar.Controls.CheckBoxX ChbDayweek;

        /// <summary>
        /// ID is only stored on _cls as CheckPrintID. It is not checked here.
        /// </summary>
        public FRMPrintField(int ID)
        {
            // Required for Windows Form Designer support
            InitializeComponent();
            _cls = new ClsPrint();
            farsiDate1.Focus(); farsiDate1.Today(); 
            // Must run before binding so the combo lists the current address book. The designer's
            // FullName and ID members must exist in this table.
            CheckMain.Bussinesse.CLSData.LoadPhonebook_Data();
            // Replaces the designer's binding source, which pointed at the form's own dS instance.
            // Nothing in this form fills dS, so without this line the combo would have no entries.
            CmbDarVajhe.DataSource = Bussinesse.CLSData.GlobalDS.PhoneBook;
            _cls.CheckPrintID = ID;
            // Syncs the enabled inputs with the checkbox defaults set in the designer.
            StateRBTN();
        }




        /// <summary>
        /// The payee, date and user are read whether or not their checkboxes are ticked. Unchecked
        /// boxes only clear the matching visibility flag. MiladiDate must be set before TxtDate,
        /// because TxtDate is converted from it.
        /// </summary>
        private void GetData()
        {
            _cls.TxtDarVajhe = CmbDarVajhe.Text;
            _cls.UserID = CheckMain.Bussinesse.ClsUser.SelectedUserID;
            // Throws when no address-book entry is selected, which the caller reports as a
            // message.
            _cls.PhoneBookID = int.Parse(CmbDarVajhe.SelectedValue.ToString());
            _cls.MiladiDate = CurrencyTextBox.CLSCalendar.ShamsiToMiladi(farsiDate1.Text);
            // Converts the parsed Gregorian date back to Shamsi, so TxtDate holds the date in the
            // converter's own format rather than the raw typed text.
            _cls.TxtDate = new Calendar.CLSCalendar().Miladi2ShamsiFarsi(_cls.MiladiDate);
            // Parsed only when ChbMablagh is checked. TXTMablagh allows empty text, so an empty
            // or non-numeric amount throws here and Save is skipped.
            if (ChbMablagh.Checked)
                _cls.NumberPrice = decimal.Parse(TXTMablagh.Text);
            // Built from two _cls properties that GetData never assigns, so its value depends only
            // on ClsPrint.
            _cls.TxtPriceCompelete = _cls.TxtPriceRial+ _cls.TxtPriceToman;
            // Each of these four flags follows its checkbox directly. Unchecked gives false even
            // though the underlying value was still filled in above.
            if (Chbdarvajhe.Checked)
                _cls.TxtDarVajheVisible = true;
            else
                _cls.TxtDarVajheVisible = false;

            if (ChbDayweek.Checked)
                _cls.WeekDayVisible = true;
            else
                _cls.WeekDayVisible = false;

            if (ChbMablagh.Checked)
                _cls.TxtPriceVisible = true;
            else
                _cls.TxtPriceVisible = false;

            if (ChbPerferaj.Checked)
                _cls.PerferajVisible = true;
            else
                _cls.PerferajVisible = false;

        }
        /// <summary>
        /// Only the due-date, amount and payee checkboxes gate inputs. ChbDayweek and ChbPerferaj
        /// are only read in GetData.
        /// </summary>
        private void StateRBTN()
        {
            // ChbSarresid gates only whether the date input is enabled. GetData still parses
            // farsiDate1 when it is unchecked.
            if (ChbSarresid.Checked)
            {
                lblDate.Enabled = true;
                farsiDate1.Enabled = true;
            }
            else
            {
                lblDate.Enabled = false;
                farsiDate1.Enabled = false;
            }
            if (ChbMablagh.Checked)
            {
                LblMablagh.Enabled = true;
                TXTMablagh.Enabled = true;
            }
            else
            {
                LblMablagh.Enabled = false;
                TXTMablagh.Enabled = false;
            }

            if (Chbdarvajhe.Checked)
            {
                LblDarVajhe.Enabled = true;
                CmbDarVajhe.Enabled = true;
            }
            else
            {
                LblDarVajhe.Enabled = false;
                CmbDarVajhe.Enabled = false;
            }

        }


        /// <summary>
        /// Sets Cancel explicitly because this button is not the form's CancelButton.
        /// </summary>
        private void BtnCancel_Click(object sender, System.EventArgs e)
        {
            this.DialogResult = DialogResult.Cancel;
            this.Close();
        }

        private void BtnAccept_Click(object sender, System.EventArgs e)
        {
            // Skips the click while the button is disabled or hidden.
            if (BtnAccept.Enabled == false || BtnAccept.Visible == false) return;
            try
            {
                GetData();
                // Runs only if GetData succeeded. Any exception from either step is shown as a
                // message, and the dialog stays open. A successful save sets no DialogResult
                // either, so the form does not close.
                _cls.Save();
            }
            catch (Exception ee)
            {
                MessageBox.Show(ee.Message, "پیغام سیستم");
            }
        }
        /// <summary>
        /// The five wired CheckedChanged handlers all re-run the whole state sync rather than
        /// toggling one input, so the order in which boxes change does not matter.
        /// </summary>
        private void ChbSarresid_CheckedChanged(object sender, EventArgs e)
        {
            StateRBTN();
        }

        private void ChbMablagh_CheckedChanged(object sender, EventArgs e)
        {
            StateRBTN();
        }

        private void Chbdarvajhe_CheckedChanged(object sender, EventArgs e)
        {
            StateRBTN();
        }

        private void ChbDayweek_CheckedChanged(object sender, EventArgs e)
        {
            StateRBTN();
        }

        private void ChbPerferaj_CheckedChanged(object sender, EventArgs e)
        {
            StateRBTN();
        }

        private void Chbfaghedposht_CheckedChanged(object sender, EventArgs e)
        {
            StateRBTN();
        }

        /// <summary>
        /// Shared by farsiDate1 and TXTMablagh. The sender must derive from TextBox or the cast
        /// throws.
        /// </summary>
        private void farsiDate1_Enter_1(object sender, EventArgs e)
        {
            ((TextBox)sender).BackColor = Color.Yellow;
        }

        /// <summary>
        /// Paired with the Enter handler and wired to the same two controls, with the same TextBox
        /// cast requirement.
        /// </summary>
        private void farsiDate1_Leave_1(object sender, EventArgs e)
        {
            ((TextBox)sender).BackColor = Color.White;
        }

        /// <summary>
        /// KeyPreview is on, so this sees keys before the focused control. Enter moves focus like
        /// Tab, and Escape cancels.
        /// </summary>
        private void FRMPrintField_KeyDown(object sender, KeyEventArgs e)
        {
            // Any key other than Escape or Enter is left unhandled and reaches the focused control
            // as usual.
            switch (e.KeyCode)
            {
                case Keys.Escape:
                    this.DialogResult = DialogResult.Cancel;
                    this.Close();
                    return;
                case Keys.Return:
                    // Marking the key handled stops Enter from reaching the focused control. The
                    // queued Tab then moves focus by TabIndex order.
                    e.Handled = true;
                    SendKeys.Send("{tab}");
                    return;
            }
        }


        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                if (components != null)
                {
                    components.Dispose();
                }
            }
            base.Dispose(disposing);
        }


        /// <summary>
        /// By default the due-date, amount and payee boxes start checked, and the weekday and
        /// perforation-amount boxes start unchecked. The constructor's StateRBTN call relies on
        /// these defaults. BtnPreview and BtnReport are added as sub-items of BtnAccept, but no
        /// click handlers are attached to them here.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FRMPrintField));
            this.panelEx1 = new DevComponents.DotNetBar.PanelEx();
            this.ChbPerferaj = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.BtnCancel = new DevComponents.DotNetBar.ButtonX();
            this.BtnAccept = new DevComponents.DotNetBar.ButtonX();
            this.BtnPreview = new DevComponents.DotNetBar.ButtonItem();
            this.BtnReport = new DevComponents.DotNetBar.ButtonItem();
            this.panelDarVajh = new DevComponents.DotNetBar.PanelEx();
            this.Chbdarvajhe = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.CmbDarVajhe = new DevComponents.DotNetBar.Controls.ComboBoxEx();
            this.phoneBookBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.dS = new DS();
            this.LblDarVajhe = new DevComponents.DotNetBar.LabelX();
            this.panelMablagh = new DevComponents.DotNetBar.PanelEx();
            this.ChbMablagh = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.TXTMablagh = new CurrencyTextBox.CurrencyTextBox();
            this.LblMablagh = new DevComponents.DotNetBar.LabelX();
            this.panelExSarresid = new DevComponents.DotNetBar.PanelEx();
            this.ChbSarresid = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.farsiDate1 = new CurrencyTextBox.FarsiDate();
            this.lblDate = new DevComponents.DotNetBar.LabelX();
            this.ChbDayweek = new DevComponents.DotNetBar.Controls.CheckBoxX();
            this.panelEx1.SuspendLayout();
            this.panelDarVajh.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.phoneBookBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dS)).BeginInit();
            this.panelMablagh.SuspendLayout();
            this.panelExSarresid.SuspendLayout();
            this.SuspendLayout();
            // panelEx1
            this.panelEx1.CanvasColor = System.Drawing.SystemColors.Control;
            this.panelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.panelEx1.Controls.Add(this.BtnCancel);
            this.panelEx1.Controls.Add(this.BtnAccept);
            this.panelEx1.Controls.Add(this.panelDarVajh);
            this.panelEx1.Controls.Add(this.panelMablagh);
            this.panelEx1.Controls.Add(this.panelExSarresid);
            this.panelEx1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panelEx1.Location = new System.Drawing.Point(0, 0);
            this.panelEx1.Name = "panelEx1";
            this.panelEx1.Size = new System.Drawing.Size(546, 210);
            this.panelEx1.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.panelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.panelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.panelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine;
            this.panelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.panelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.panelEx1.Style.GradientAngle = 90;
            this.panelEx1.TabIndex = 0;
            // ChbPerferaj
            this.ChbPerferaj.BackgroundStyle.Class = "";
            this.ChbPerferaj.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ChbPerferaj.Location = new System.Drawing.Point(284, 8);
            this.ChbPerferaj.Name = "ChbPerferaj";
            this.ChbPerferaj.Size = new System.Drawing.Size(79, 23);
            this.ChbPerferaj.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.ChbPerferaj.TabIndex = 1;
            this.ChbPerferaj.Text = "مبلغ پرفراژ";
            this.ChbPerferaj.CheckedChanged += new System.EventHandler(this.ChbPerferaj_CheckedChanged);
            // BtnCancel
            this.BtnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnCancel.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.BtnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb;
            this.BtnCancel.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.BtnCancel.Image = ((System.Drawing.Image)(resources.GetObject("BtnCancel.Image")));
            this.BtnCancel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right;
            this.BtnCancel.Location = new System.Drawing.Point(3, 165);
            this.BtnCancel.Name = "BtnCancel";
            this.BtnCancel.Size = new System.Drawing.Size(43, 42);
            this.BtnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.BtnCancel.TabIndex = 0;
            this.BtnCancel.TabStop = false;
            this.BtnCancel.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left;
            this.BtnCancel.Tooltip = "خروج";
            this.BtnCancel.Click += new System.EventHandler(this.BtnCancel_Click);
            // BtnAccept
            this.BtnAccept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.BtnAccept.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.BtnAccept.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb;
            this.BtnAccept.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.BtnAccept.Image = ((System.Drawing.Image)(resources.GetObject("BtnAccept.Image")));
            this.BtnAccept.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right;
            this.BtnAccept.Location = new System.Drawing.Point(52, 165);
            this.BtnAccept.Name = "BtnAccept";
            this.BtnAccept.Size = new System.Drawing.Size(157, 42);
            this.BtnAccept.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.BtnAccept.SubItems.AddRange(new DevComponents.DotNetBar.BaseItem[] {
            this.BtnPreview,
            this.BtnReport});
            this.BtnAccept.TabIndex = 4;
            this.BtnAccept.Text = "چاپ";
            this.BtnAccept.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left;
            this.BtnAccept.Click += new System.EventHandler(this.BtnAccept_Click);
            // BtnPreview
            this.BtnPreview.Name = "BtnPreview";
            this.BtnPreview.Text = "پیش نمایش چاپ";
            // BtnReport
            this.BtnReport.Name = "BtnReport";
            this.BtnReport.Text = "ارسال گزارش به پرینتر";
            // panelDarVajh
            this.panelDarVajh.CanvasColor = System.Drawing.SystemColors.Control;
            this.panelDarVajh.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.panelDarVajh.Controls.Add(this.Chbdarvajhe);
            this.panelDarVajh.Controls.Add(this.CmbDarVajhe);
            this.panelDarVajh.Controls.Add(this.LblDarVajhe);
            this.panelDarVajh.Location = new System.Drawing.Point(5, 62);
            this.panelDarVajh.Name = "panelDarVajh";
            this.panelDarVajh.Size = new System.Drawing.Size(534, 44);
            this.panelDarVajh.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.panelDarVajh.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.panelDarVajh.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.panelDarVajh.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine;
            this.panelDarVajh.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.panelDarVajh.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.panelDarVajh.Style.GradientAngle = 90;
            this.panelDarVajh.TabIndex = 2;
            // Chbdarvajhe
            this.Chbdarvajhe.BackgroundStyle.Class = "";
            this.Chbdarvajhe.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.Chbdarvajhe.Checked = true;
            this.Chbdarvajhe.CheckState = System.Windows.Forms.CheckState.Checked;
            this.Chbdarvajhe.CheckValue = "Y";
            this.Chbdarvajhe.Location = new System.Drawing.Point(411, 8);
            this.Chbdarvajhe.Name = "Chbdarvajhe";
            this.Chbdarvajhe.Size = new System.Drawing.Size(118, 23);
            this.Chbdarvajhe.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.Chbdarvajhe.TabIndex = 0;
            this.Chbdarvajhe.Text = "در وجه / بابت";
            this.Chbdarvajhe.CheckedChanged += new System.EventHandler(this.Chbdarvajhe_CheckedChanged);
            // CmbDarVajhe
            this.CmbDarVajhe.DataSource = this.phoneBookBindingSource;
            this.CmbDarVajhe.DisplayMember = "FullName";
            this.CmbDarVajhe.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed;
            this.CmbDarVajhe.FormattingEnabled = true;
            this.CmbDarVajhe.ItemHeight = 15;
            this.CmbDarVajhe.Location = new System.Drawing.Point(5, 8);
            this.CmbDarVajhe.Name = "CmbDarVajhe";
            this.CmbDarVajhe.Size = new System.Drawing.Size(230, 21);
            this.CmbDarVajhe.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.CmbDarVajhe.TabIndex = 2;
            this.CmbDarVajhe.ValueMember = "ID";
            // phoneBookBindingSource
            this.phoneBookBindingSource.DataMember = "PhoneBook";
            this.phoneBookBindingSource.DataSource = this.dS;
            // dS
            this.dS.DataSetName = "DS";
            this.dS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // LblDarVajhe
            this.LblDarVajhe.BackgroundStyle.Class = "";
            this.LblDarVajhe.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LblDarVajhe.Location = new System.Drawing.Point(239, 8);
            this.LblDarVajhe.Name = "LblDarVajhe";
            this.LblDarVajhe.Size = new System.Drawing.Size(50, 23);
            this.LblDarVajhe.TabIndex = 1;
            this.LblDarVajhe.Text = "در وجه :";
            this.LblDarVajhe.TextAlignment = System.Drawing.StringAlignment.Far;
            // panelMablagh
            this.panelMablagh.CanvasColor = System.Drawing.SystemColors.Control;
            this.panelMablagh.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.panelMablagh.Controls.Add(this.ChbPerferaj);
            this.panelMablagh.Controls.Add(this.ChbMablagh);
            this.panelMablagh.Controls.Add(this.TXTMablagh);
            this.panelMablagh.Controls.Add(this.LblMablagh);
            this.panelMablagh.Location = new System.Drawing.Point(5, 112);
            this.panelMablagh.Name = "panelMablagh";
            this.panelMablagh.Size = new System.Drawing.Size(534, 44);
            this.panelMablagh.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.panelMablagh.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.panelMablagh.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.panelMablagh.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine;
            this.panelMablagh.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.panelMablagh.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.panelMablagh.Style.GradientAngle = 90;
            this.panelMablagh.TabIndex = 3;
            // ChbMablagh
            this.ChbMablagh.BackgroundStyle.Class = "";
            this.ChbMablagh.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ChbMablagh.Checked = true;
            this.ChbMablagh.CheckState = System.Windows.Forms.CheckState.Checked;
            this.ChbMablagh.CheckValue = "Y";
            this.ChbMablagh.Location = new System.Drawing.Point(411, 8);
            this.ChbMablagh.Name = "ChbMablagh";
            this.ChbMablagh.Size = new System.Drawing.Size(118, 23);
            this.ChbMablagh.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.ChbMablagh.TabIndex = 0;
            this.ChbMablagh.Text = "مبلغ";
            this.ChbMablagh.CheckedChanged += new System.EventHandler(this.ChbMablagh_CheckedChanged);
            // TXTMablagh
            this.TXTMablagh.AllowEmpty = true;
            this.TXTMablagh.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.TXTMablagh.BackColorTextBoxWhenFocus = System.Drawing.Color.Yellow;
            this.TXTMablagh.BackColorTextBoxWhenLostFocus = System.Drawing.Color.White;
            this.TXTMablagh.BackcolorTooltip = System.Drawing.Color.Red;
            this.TXTMablagh.CurrencyFormat = "";
            this.TXTMablagh.ForeColorTooltip = System.Drawing.Color.Black;
            this.TXTMablagh.GetColoresFromSettingDLL = true;
            this.TXTMablagh.HandleKeydown = true;
            this.TXTMablagh.Location = new System.Drawing.Point(5, 8);
            this.TXTMablagh.MaxLength = 19;
            this.TXTMablagh.Name = "TXTMablagh";
            this.TXTMablagh.SendShiftTabAfterDown = true;
            this.TXTMablagh.SendShiftTabAfterEnter = true;
            this.TXTMablagh.SendTabAfterEnter = true;
            this.TXTMablagh.SendTabAfterUP = true;
            this.TXTMablagh.ShowHorofi = CurrencyTextBox.CurrencyTextBox.ENShowHorofi.Toman;
            this.TXTMablagh.ShowToolTipText = true;
            this.TXTMablagh.Size = new System.Drawing.Size(230, 21);
            this.TXTMablagh.TabIndex = 3;
            this.TXTMablagh.ToolTipDelay = 1000;
            this.TXTMablagh.Value = "";
            this.TXTMablagh.Enter += new System.EventHandler(this.farsiDate1_Enter_1);
            this.TXTMablagh.Leave += new System.EventHandler(this.farsiDate1_Leave_1);
            // LblMablagh
            this.LblMablagh.BackgroundStyle.Class = "";
            this.LblMablagh.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.LblMablagh.Location = new System.Drawing.Point(239, 8);
            this.LblMablagh.Name = "LblMablagh";
            this.LblMablagh.Size = new System.Drawing.Size(33, 23);
            this.LblMablagh.TabIndex = 2;
            this.LblMablagh.Text = "مبلغ :";
            this.LblMablagh.TextAlignment = System.Drawing.StringAlignment.Far;
            // panelExSarresid
            this.panelExSarresid.CanvasColor = System.Drawing.SystemColors.Control;
            this.panelExSarresid.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.panelExSarresid.Controls.Add(this.ChbDayweek);
            this.panelExSarresid.Controls.Add(this.ChbSarresid);
            this.panelExSarresid.Controls.Add(this.farsiDate1);
            this.panelExSarresid.Controls.Add(this.lblDate);
            this.panelExSarresid.Location = new System.Drawing.Point(5, 12);
            this.panelExSarresid.Name = "panelExSarresid";
            this.panelExSarresid.Size = new System.Drawing.Size(534, 44);
            this.panelExSarresid.Style.Alignment = System.Drawing.StringAlignment.Center;
            this.panelExSarresid.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground;
            this.panelExSarresid.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2;
            this.panelExSarresid.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine;
            this.panelExSarresid.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder;
            this.panelExSarresid.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText;
            this.panelExSarresid.Style.GradientAngle = 90;
            this.panelExSarresid.TabIndex = 1;
            // ChbSarresid
            this.ChbSarresid.BackgroundStyle.Class = "";
            this.ChbSarresid.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ChbSarresid.Checked = true;
            this.ChbSarresid.CheckState = System.Windows.Forms.CheckState.Checked;
            this.ChbSarresid.CheckValue = "Y";
            this.ChbSarresid.Location = new System.Drawing.Point(411, 10);
            this.ChbSarresid.Name = "ChbSarresid";
            this.ChbSarresid.Size = new System.Drawing.Size(118, 23);
            this.ChbSarresid.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.ChbSarresid.TabIndex = 0;
            this.ChbSarresid.Text = "سررسید";
            this.ChbSarresid.CheckedChanged += new System.EventHandler(this.ChbSarresid_CheckedChanged);
            // farsiDate1
            this.farsiDate1.AllowNull = false;
            this.farsiDate1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.farsiDate1.BackcolorTooltip = System.Drawing.Color.Red;
            this.farsiDate1.Day = ((short)(14));
            this.farsiDate1.FarsyDateStyle = CurrencyTextBox.FarsiDate.ENFarsyDateStyle.Persian;
            this.farsiDate1.Location = new System.Drawing.Point(96, 10);
            this.farsiDate1.MiladiDate = new System.DateTime(2012, 8, 4, 1, 1, 1, 0);
            this.farsiDate1.Month = ((short)(5));
            this.farsiDate1.Name = "farsiDate1";
            this.farsiDate1.ShamsiDate = "1391/05/14";
            this.farsiDate1.Size = new System.Drawing.Size(139, 21);
            this.farsiDate1.TabIndex = 3;
            this.farsiDate1.Text = "1391/05/14";
            this.farsiDate1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            this.farsiDate1.ToolTipDelay = 500;
            this.farsiDate1.year = ((short)(1391));
            this.farsiDate1.Leave += new System.EventHandler(this.farsiDate1_Leave_1);
            this.farsiDate1.Enter += new System.EventHandler(this.farsiDate1_Enter_1);
            // lblDate
            this.lblDate.BackgroundStyle.Class = "";
            this.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.lblDate.Location = new System.Drawing.Point(239, 10);
            this.lblDate.Name = "lblDate";
            this.lblDate.Size = new System.Drawing.Size(39, 23);
            this.lblDate.TabIndex = 2;
            this.lblDate.Text = "تاریخ :";
            this.lblDate.TextAlignment = System.Drawing.StringAlignment.Far;
            // ChbDayweek
            this.ChbDayweek.BackgroundStyle.Class = "";
            this.ChbDayweek.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square;
            this.ChbDayweek.Location = new System.Drawing.Point(290, 10);
            this.ChbDayweek.Name = "ChbDayweek";
            this.ChbDayweek.Size = new System.Drawing.Size(73, 23);
            this.ChbDayweek.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7;
            this.ChbDayweek.TabIndex = 1;
            this.ChbDayweek.Text = "روز هفته";
            this.ChbDayweek.CheckedChanged += new System.EventHandler(this.ChbDayweek_CheckedChanged);
            // FRMPrintField
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(546, 210);
            this.Controls.Add(this.panelEx1);
            this.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ForeColor = System.Drawing.Color.Black;
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.KeyPreview = true;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FRMPrintField";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.ShowIcon = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "پرینت";
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.FRMPrintField_KeyDown);
            this.panelEx1.ResumeLayout(false);
            this.panelDarVajh.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.phoneBookBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dS)).EndInit();
            this.panelMablagh.ResumeLayout(false);
            this.panelMablagh.PerformLayout();
            this.panelExSarresid.ResumeLayout(false);
            this.panelExSarresid.PerformLayout();
            this.ResumeLayout(false);

        }


    }
}
