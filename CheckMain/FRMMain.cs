/*
 * Runs the main window of a check-management program. A ribbon and a side bar of buttons either
 * change which embedded list panel fills the central area or open modal dialogs for data entry,
 * form design and printing. Panel switching goes through HideAll, which shows one panel and hides
 * the rest of the seven, so after each call at most one of those seven is visible. FRMMain_KeyDown
 * reads that Visible state to send Insert, Delete and F7 to the panel on screen, and Escape clears
 * it back to ucMain1. The constructor and timer1_Tick share the index field so that a reminder
 * dialog appears once, on the first timer tick after start-up.
 */
using System;
using System.Windows.Forms;

using DevComponents.DotNetBar;
using CheckMain.Bussinesse;

using CheckMain.Classes;

using CheckMain.FORMS;
using CheckMain.FORMS.Checks;
using CheckMain.UI;
using CheckPrinter;
using CheckRPT.Forms;



namespace CheckMain
{
    public partial class FRMMain : Form
    {
        public FRMMain()
        {
            // Must come first: ucStatuse1 and the panels used below only exist once
            // InitializeComponent has created them.
            InitializeComponent();
            CheckMain.Classes.Language.Changelanguage("FA");
            // Loads the account whose id is held in the static ClsUser.SelectedUserID and puts its
            // NameUser into the status bar label.
            ClsUser User = new ClsUser(ClsUser.SelectedUserID);
            ucStatuse1.tssuser.Text = User.NameUser;
            // Raises index from 0 to 1, arming the one-time reminder in timer1_Tick. The designer
            // enables timer1 with a 1000 ms interval, so the reminder opens about a second after
            // the message loop starts.
            index++;

        }
        /// <summary>
        /// Switches the central area to one panel. The passed control is shown, raised to the top
        /// of the z-order so it covers ucMain1 at roughly the same bounds, and focused. Any
        /// exception from those steps is swallowed so the hide pass below still runs. Each of the
        /// seven panels is then matched by type: the matching one reloads through LoadData and
        /// every other one is hidden. Passing null hides all seven and reloads none.
        /// </summary>
        void HideAll(System.Windows.Forms.Control except)
        {
            try
            {
                if (except != null)
                {
                    except.Show();
                    except.BringToFront();
                    except.Visible = true;
                    except.Focus();
                }
            }
            catch (Exception)
            {

            }

            // Matching is by runtime type, so a panel reloads every time it is chosen, even if it
            // was already visible. LoadData runs after Show, while the panel is on screen.
            if (except is UCBankMain)
                ucBankMain1.LoadData();
            else
            {
                ucBankMain1.Hide();
                ucBankMain1.Visible = false;
            }
            if (except is UCCheckDar)
                ucCheckDar1.LoadData();
            else
            {
                ucCheckDar1.Hide();
                ucCheckDar1.Visible = false;
            }
            if (except is UCCheckPar)
                ucCheckPar1.LoadData();
            else
            {
                ucCheckPar1.Hide();
                ucCheckPar1.Visible = false;
            }
            if (except is UCDasteCheckMain)
                ucDasteCheckMain1.LoadData();
            else
            {
                ucDasteCheckMain1.Hide();
                ucDasteCheckMain1.Visible = false;
            }
            if (except is UCMokhatabMain)
                ucMokhatabMain1.LoadData();
            else
            {
                ucMokhatabMain1.Hide();
                ucMokhatabMain1.Visible = false;
            }
            if (except is UCNote)
                ucNote1.LoadData();
            else
            {
                ucNote1.Hide();
                ucNote1.Visible = false;
            }
            if (except is UCUsers)
                ucUsers1.LoadData();
            else
            {
                ucUsers1.Hide();
                ucUsers1.Visible = false;
            }

        }

        /// <summary>
        /// Shows ucMokhatabMain1 through HideAll, as BtnPersons1_Click and btnlistperson_Click also
        /// do.
        /// </summary>
        private void BtnPerson_Click(object sender, EventArgs e)
        {
            HideAll(ucMokhatabMain1);
        }

        private void BtnBank_Click(object sender, EventArgs e)
        {
            HideAll(ucBankMain1);
        }

        private void BtnCheckDaryaftani_Click(object sender, EventArgs e)
        {
            HideAll(ucCheckDar1);
        }

        private void BtnCheckPardakhtani_Click(object sender, EventArgs e)
        {
            HideAll(ucCheckPar1);
        }

        private void BtnDastecheck_Click(object sender, EventArgs e)
        {
            HideAll(ucDasteCheckMain1);
        }

        private void BtnNote_Click(object sender, EventArgs e)
        {
            HideAll(ucNote1);
        }

        /// <summary>
        /// A form shown with ShowDialog is not disposed when it closes, so every handler of this
        /// shape disposes the form itself once ShowDialog returns.
        /// </summary>
        private void BtnAboutUs_Click(object sender, EventArgs e)
        {
            FRMAboutUs form = new FRMAboutUs();
            form.ShowDialog();
            form.Dispose();
        }

        private void BtnPersons_Click(object sender, EventArgs e)
        {
            FRMPerson form = new FRMPerson();
            form.ShowDialog();
            form.Dispose();

        }

        private void BtnBanks_Click(object sender, EventArgs e)
        {
            FRMBank form = new FRMBank();
            form.ShowDialog();
            form.Dispose();
        }

        /// <summary>
        /// FRMDesignCheck is also opened by buttonItem6_Click and BtnDesignCheck_Click, and
        /// FRMSelectCheck by buttonItem7_Click and BtnPrintCh2_Click.
        /// </summary>
        private void BtnTarahiCheck_Click(object sender, EventArgs e)
        {
            FRMDesignCheck form = new FRMDesignCheck();
            form.ShowDialog();
            form.Dispose();
        }

        private void BtnCheckPrint_Click(object sender, EventArgs e)
        {
            FRMSelectCheck form = new FRMSelectCheck();
            form.ShowDialog();
            form.Dispose();
        }

        /// <summary>
        /// Opens the entry dialog only. The ucCheckDar1 list is not reloaded afterwards, so it
        /// shows new rows on its next HideAll call.
        /// </summary>
        private void BtnDaryaftani_Click(object sender, EventArgs e)
        {
            FRMCheckDaryaftani form = new FRMCheckDaryaftani();
            form.ShowDialog();
            form.Dispose();
        }

        private void buttonItem7_Click(object sender, EventArgs e)
        {
            FRMSelectCheck form = new FRMSelectCheck();
            form.ShowDialog();
            form.Dispose();
        }

        private void buttonItem6_Click(object sender, EventArgs e)
        {
            FRMDesignCheck form = new FRMDesignCheck();
            form.ShowDialog();
            form.Dispose();
        }


        /// <summary>
        /// BtnDCheck, BtnDastecheck and BtnDCh all show ucDasteCheckMain1 through HideAll.
        /// </summary>
        private void BtnDCheck_Click(object sender, EventArgs e)
        {
            HideAll(ucDasteCheckMain1);
        }

        private void BtnPardakhtani_Click(object sender, EventArgs e)
        {
            FRMCheckPardakhtani form = new FRMCheckPardakhtani();
            form.ShowDialog();
            form.Dispose();
        }

        private void BtnPersons1_Click(object sender, EventArgs e)
        {
            HideAll(ucMokhatabMain1);
        }

        private void BtnBanks1_Click(object sender, EventArgs e)
        {
            HideAll(ucBankMain1);
        }

        /// <summary>
        /// Passes TypeForm.FormVagozari, the same value printFormVagozari_Click passes, so both
        /// buttons open an identical FRMSelect.
        /// </summary>
        private void BtnPrintCh1_Click(object sender, EventArgs e)
        {
            FRMSelect form = new FRMSelect(CheckPrinter.TypeForm.FormVagozari);
            form.ShowDialog();
            form.Dispose();
        }

        private void BtnDesignCh1_Click(object sender, EventArgs e)
        {
            FRMDesignChMain form = new FRMDesignChMain();
            form.ShowDialog();
            form.Dispose();
        }

        private void btnnote1_Click(object sender, EventArgs e)
        {
            HideAll(ucNote1);
        }

        private void BtnSetting_Click(object sender, EventArgs e)
        {
            FRMSetting form = new FRMSetting();
            form.ShowDialog();
            form.Dispose();
        }

        private void BtnaboutUs1_Click(object sender, EventArgs e)
        {
            FRMAboutUs form = new FRMAboutUs();
            form.ShowDialog();
            form.Dispose();
        }

        /// <summary>
        /// BtnDesignVagozari, BtnDesignBardasht and BtnDesignVariz each create FRMDesignChMain with
        /// no argument, so all three open an identical dialog.
        /// </summary>
        private void BtnDesignVagozari_Click(object sender, EventArgs e)
        {
            FRMDesignChMain fm = new FRMDesignChMain();
            fm.ShowDialog();
            fm.Dispose();

        }

        private void BtnDesignBardasht_Click(object sender, EventArgs e)
        {
            FRMDesignChMain fm = new FRMDesignChMain();
            fm.ShowDialog();
            fm.Dispose();
        }

        private void BtnDesignVariz_Click(object sender, EventArgs e)
        {
            FRMDesignChMain fm = new FRMDesignChMain();
            fm.ShowDialog();
            fm.Dispose();
        }

        private void printFormVagozari_Click(object sender, EventArgs e)
        {
            FRMSelect form = new FRMSelect(CheckPrinter.TypeForm.FormVagozari);
            form.ShowDialog();
            form.Dispose();
        }

        /// <summary>
        /// The three print-form buttons differ only in the TypeForm value handed to FRMSelect.
        /// </summary>
        private void BtnPrintBardashtNaghd_Click(object sender, EventArgs e)
        {
            FRMSelect form = new FRMSelect(CheckPrinter.TypeForm.FormBardasht);
            form.ShowDialog();
            form.Dispose();
        }

        private void BtnPrintVarizNaghd_Click(object sender, EventArgs e)
        {
            FRMSelect form = new FRMSelect(CheckPrinter.TypeForm.FormVariz);
            form.ShowDialog();
            form.Dispose();
        }

        /// <summary>
        /// Receives keys before the focused child because the designer sets KeyPreview on the form.
        /// Each shortcut checks the panels in a fixed order and acts on the first visible one. The
        /// break inside each if leaves the whole switch, so at most one panel gets the call.
        /// HideAll leaves only one visible, so the order matters only if several panels were made
        /// visible some other way.
        /// </summary>
        private void FRMMain_KeyDown(object sender, KeyEventArgs e)
        {
            Keys pressedKey = e.KeyCode;
            switch (pressedKey)
            {
                // Insert calls the visible panel's add handler directly, passing this form's
                // sender and key arguments in place of a button click's.
                case Keys.Insert:
                    {
                        if (ucMokhatabMain1.Visible == true)
                        {
                            ucMokhatabMain1.BtnAdd_Click_1(sender, e);
                            break;
                        }
                        if (ucBankMain1.Visible == true)
                        {
                            ucBankMain1.BtnAdd_Click_2(sender, e);
                            break;
                        }
                       
                        if (ucCheckDar1.Visible == true)
                        {
                            ucCheckDar1.BtnAdd_Click(sender, e);
                            break;
                        }
                        if (ucCheckPar1.Visible == true)
                        {
                            ucCheckPar1.BtnAddp_Click(sender, e);
                            break;
                        }
                        if (ucNote1.Visible == true)
                        {
                            ucNote1.BtnAdd_Click(sender, e);
                            break;
                        }
                        if (ucDasteCheckMain1.Visible == true)
                        {
                            ucDasteCheckMain1.BtnAdd_Click(sender, e);
                            break;
                        }
                        if (ucUsers1.Visible == true)
                        {
                            ucUsers1.BtnAdd_Click(sender, e);
                            break;
                        }


                        break;
                    }
                // Delete covers only five panels. With ucCheckDar1 or ucCheckPar1 on screen, no if
                // matches, the key reaches the final break and nothing happens.
                case Keys.Delete:
                    {
                        if (ucMokhatabMain1.Visible == true)
                        {
                            ucMokhatabMain1.BtnDelete_Click(sender, e);
                            break;
                        }
                        if (ucBankMain1.Visible == true)
                        {
                            ucBankMain1.BtnDelete_Click(sender, e);
                            break;
                        }
                        if (ucNote1.Visible == true)
                        {
                            ucNote1.BtnDelete_Click(sender, e);
                            break;
                        }
                        if (ucDasteCheckMain1.Visible == true)
                        {
                            ucDasteCheckMain1.BtnDelete_Click(sender, e);
                            break;
                        }
                        if (ucUsers1.Visible == true)
                        {
                            ucUsers1.BtnDelete_Click(sender, e);
                            break;
                        }


                        break;
                    }
                // F7 calls the edit handler of the visible panel and covers the same seven panels
                // as Insert.
                case Keys.F7:
                    {
                        if (ucMokhatabMain1.Visible == true)
                        {
                            ucMokhatabMain1.btnEdit_Click(sender, e);
                            break;
                        }
                        if (ucBankMain1.Visible == true)
                        {
                            ucBankMain1.btnEdit_Click(sender, e);
                            break;
                        }
                        if (ucCheckDar1.Visible )
                        {
                            ucCheckDar1.BtnEdit_Click(sender, e);
                            break;
                        }
                        if (ucCheckPar1.Visible ==true)
                        {
                            ucCheckPar1.btnEditP_Click(sender, e);
                            break;
                        }
                        if (ucNote1.Visible == true)
                        {
                            ucNote1.btnEdit_Click(sender, e);
                            break;
                        }
                        if (ucDasteCheckMain1.Visible == true)
                        {
                            ucDasteCheckMain1.btnEdit_Click(sender, e);
                            break;
                        }
                        if (ucUsers1.Visible == true)
                        {
                            ucUsers1.btnEdit_Click(sender, e);
                            break;
                        }

                        break;
                    }
                // Escape returns to the home panel by hiding all seven list panels directly rather
                // than through HideAll, so no LoadData runs, and then makes ucMain1 visible.
                case Keys.Escape:
                    {
                        ucBankMain1.Visible = false;
                        ucCheckDar1.Visible = false;
                        ucCheckPar1.Visible = false;
                        ucDasteCheckMain1.Visible = false;
                        ucMokhatabMain1.Visible = false;
                        ucNote1.Visible = false;
                        ucUsers1.Visible = false;

                        ucMain1.Visible = true;
                        break;
                    }
                // F1 reuses the ribbon's about handler, so it opens the same modal dialog.
                case Keys.F1:
                    {
                        BtnaboutUs1_Click(sender,e);
                        break;
                    }
            }
        }

        private void BtnDesignCheck_Click(object sender, EventArgs e)
        {
            FRMDesignCheck fm = new FRMDesignCheck();
            fm.ShowDialog();
            fm.Dispose();
        }

        private void BtnPrintCh2_Click(object sender, EventArgs e)
        {
            FRMSelectCheck fm = new FRMSelectCheck();
            fm.ShowDialog();
            fm.Dispose();

        }

        /// <summary>
        /// BtnUsers_Click and BtnListUsers_Click both show ucUsers1, one from the ribbon and one
        /// from the side bar.
        /// </summary>
        private void BtnUsers_Click(object sender, EventArgs e)
        {
            HideAll(ucUsers1);
        }



        private void BtnCalculator1_Click(object sender, EventArgs e)
        {
            Calc.Show();
        }
        /// <summary>
        /// One-shot flag shared by the constructor, which sets it to 1, and timer1_Tick, which
        /// clears it to 0.
        /// </summary>
        int index;

        private void timer1_Tick(object sender, EventArgs e)
        {
            // index is cleared before ShowDialog because the modal dialog runs its own message
            // loop, in which timer1 keeps ticking every second. If the reset came after
            // ShowDialog, each of those ticks would open another reminder. Later ticks find 0 and
            // do nothing, although the timer stays enabled.
            if (index == 1)
            {
                index = 0;
                FRMYadAvari ypadavari = new FRMYadAvari();
                ypadavari.ShowDialog();
                ypadavari.Dispose();
            }


        }

        private void ucMain1_Load(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Opens FRMUsers as a modal dialog. The ucUsers1 list is refreshed only when BtnUsers or
        /// BtnListUsers shows it again.
        /// </summary>
        private void buttonItem4_Click_2(object sender, EventArgs e)
        {
            FRMUsers User = new FRMUsers();
            User.ShowDialog();
            User.Dispose();
        }

        private void BtnListUsers_Click(object sender, EventArgs e)
        {
            HideAll(ucUsers1);
        }

        /// <summary>
        /// The side-bar list buttons from here on each map to one panel, like their ribbon
        /// counterparts, and reload it through HideAll.
        /// </summary>
        private void btnlistd_Click(object sender, EventArgs e)
        {
            HideAll(ucCheckDar1);
        }

        private void BtnlistP_Click(object sender, EventArgs e)
        {
            HideAll(ucCheckPar1);
        }

        private void BtnDCh_Click(object sender, EventArgs e)
        {
            HideAll(ucDasteCheckMain1);
        }

        private void btnlistbank_Click(object sender, EventArgs e)
        {
            HideAll(ucBankMain1);
        }

        private void btnlistperson_Click(object sender, EventArgs e)
        {
            HideAll(ucMokhatabMain1);
        }
    }
}
