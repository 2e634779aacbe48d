/*
 * Tests ClsRPTForms, the report template store kept in CheckPrintNew.Data beside the program, and
 * the printing and form code that reads it. Each test deletes that file and calls Reset, then adds
 * templates and looks them up by name and type through IdOf. Printing is checked by capturing the
 * console or, where a preview window opens, through PreviewOf, which reads and closes the first
 * modal window. TwoCheques and Header give every print test the same sample cheques and bank
 * header.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using CheckPrinter;
using CheckRPT;
using Xunit;

namespace CheckRPT.Tests
{
    public class CheckRPTTests : IDisposable
    {
        static readonly string DataFile = Application.StartupPath + @"\CheckPrintNew.Data";

        /// <summary>Starts every test on the built-in empty store.</summary>
        public CheckRPTTests()
        {
            // The file is deleted before Reset, so the reload finds no file.
            File.Delete(DataFile);
            new ClsRPTForms().Reset();
        }

        public void Dispose()
        {
            // Deletes the file again so no templates remain after the test.
            File.Delete(DataFile);
        }

        static int IdOf(string name, TypeForm type)
        {
            // Takes the ID of the first row that GetTypeN returns for this name within this type.
            return Convert.ToInt32(ClsRPTForms.GetTypeN(name, (int)type)[0]["ID"]);
        }

        static List<CheckInfo> TwoCheques()
        {
            return new List<CheckInfo>
            {
                new CheckInfo("111222", "4455", "1403/05/01", "ملت", "", "", 1500000m),
                new CheckInfo("333444", "4455", "1403/06/15", "ملت", "", "", 2750000m),
            };
        }

        static BankInfo Header()
        {
            return new BankInfo("0101-77", "جاری", "رضا کریمی", "مرکزی", "120", "1403/04/20", "رضا کریمی", "0912", "0012345678", "11369");
        }

        /// <summary>
        /// Runs act and closes the first dialog it opens; gives the report preview's text, or null
        /// when another dialog opened, so a wrong turn fails instead of waiting.
        /// </summary>
        static string PreviewOf(Action act)
        {
            string shown = null;
            // A Windows Forms timer ticks on the UI thread only while messages are pumped, so its
            // ticks come from inside the modal loop that act opens; every 200 ms it checks again
            // until a modal form shows.
            using (Timer timer = new Timer { Interval = 200 })
            {
                timer.Tick += (s, e) =>
                {
                    Form opened = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Modal);
                    if (opened == null) return;
                    // Stopped before closing, so only the first dialog is handled.
                    timer.Stop();
                    if (opened.Text == "Report preview")
                        shown = string.Join("\n", opened.Controls.Cast<Control>().Select(c => c.Text));
                    opened.Close();
                };
                timer.Start();
                act();
            }
            // Stays null when act returns without opening a modal window.
            return shown;
        }

        [Fact]
        public void Store_AddGetInfoEditDelete_RoundTripsThroughTheFile()
        {
            ClsRPTForms.Add("RPT-1", "بانک ملی", null, TypeForm.FormVagozari);
            int id = IdOf("بانک ملی", TypeForm.FormVagozari);

            ClsRPTForms got = ClsRPTForms.getInfo(id);
            Assert.Equal(id, got.ID);
            Assert.Equal("RPT-1", got.RPT);
            Assert.Equal(TypeForm.FormVagozari, got.Type);
            // GetAll for this type returns just this template.
            Assert.Equal(id, ClsRPTForms.GetAll((int)TypeForm.FormVagozari).Single().ID);

            // Edit changes every field, including type and picture. Reset then reloads from the
            // file, so the reads below show what was stored there, not what is held in memory.
            Assert.True(ClsRPTForms.Edit(got.ID, "RPT-2", "واریز", new byte[] { 1, 2 }, TypeForm.FormVariz));
            new ClsRPTForms().Reset();
            got = ClsRPTForms.getInfo(id);
            Assert.Equal(new object[] { "RPT-2", "واریز", TypeForm.FormVariz }, new object[] { got.RPT, got.Name, got.Type });
            Assert.Equal(new byte[] { 1, 2 }, got.Pic);

            Assert.True(ClsRPTForms.Delete(got.ID));
            new ClsRPTForms().Reset();
            // After Delete and a reload, no FormVariz template remains, and deleting the same ID
            // again returns false.
            Assert.Empty(ClsRPTForms.GetAll((int)TypeForm.FormVariz));
            Assert.False(ClsRPTForms.Delete(id));
        }

        [Fact]
        public void GetTypeAndGetTypeN_ListOnlyTheGivenType()
        {
            foreach (TypeForm type in Enum.GetValues(typeof(TypeForm)))
            {
                // Every type gets the same name with an apostrophe plus one name of its own, so
                // each type holds exactly two templates and the shared name is found once per
                // type.
                ClsRPTForms.Add("R", "O'Neil", null, type);
                ClsRPTForms.Add("R", "دیگر " + type, null, type);
            }
            foreach (TypeForm type in Enum.GetValues(typeof(TypeForm)))
            {
                Assert.Equal(2, ClsRPTForms.GetType((int)type).Count);
                Assert.All(ClsRPTForms.GetType((int)type).Cast<System.Data.DataRowView>(), r => Assert.Equal((int)type, r["Type"]));
                // GetTypeN must return the single O'Neil row of this type, even though every type
                // has one.
                Assert.Equal((int)type, Assert.Single(ClsRPTForms.GetTypeN("O'Neil", (int)type).Cast<System.Data.DataRowView>())["Type"]);
            }
        }

        [Fact]
        public void ChVagozar_HandsChequesAndHeaderToTheReport()
        {
            // The template text holds a newline; only its first line is checked.
            ClsRPTForms.Add("FORM-V\nbody", "فرم", null, TypeForm.FormVagozari);
            StringWriter output = new StringWriter();
            TextWriter old = Console.Out;
            Console.SetOut(output);
            try
            {
                // Print is expected to write the template, each cheque number and the header's
                // account number and name to the console.
                new ChVagozar(TwoCheques(), Header(), IdOf("فرم", TypeForm.FormVagozari)).Print();
            }
            finally
            {
                Console.SetOut(old);
            }
            string printed = output.ToString();
            Assert.Contains("FORM-V", printed);
            Assert.Contains("111222", printed);
            Assert.Contains("333444", printed);
            Assert.Contains("0101-77", printed);
            Assert.Contains("رضا کریمی", printed);
        }

        [Fact]
        public void PrintCheckVagozar_PreviewsTheTemplateNamedAfterTheBank()
        {
            // Two templates share the name بانک ملی but differ in type, and a third has another
            // bank's name.
            ClsRPTForms.Add("MELLAT-FORM", "بانک ملت", null, TypeForm.FormVagozari);
            ClsRPTForms.Add("MELLI-VARIZ", "بانک ملی", null, TypeForm.FormVariz);
            ClsRPTForms.Add("MELLI-FORM", "بانک ملی", null, TypeForm.FormVagozari);
            // The name passed spells the bank with Arabic kaf and yeh, while the stored names use
            // the Persian letters, so the lookup must treat them alike; of the two matching names,
            // only the FormVagozari one should be previewed.
            string shown = PreviewOf(() => CheckRPT.Classes.ReportGenerator.PrintCheckVagozar(TwoCheques(), Header(), "بانك ملي"));
            Assert.Contains("MELLI-FORM", shown);
        }

        [Fact]
        public void FRMDesignChMain_ListsEachTemplateUnderItsTypeKeyedByID()
        {
            ClsRPTForms.Add("R", "ملت", null, TypeForm.FormVagozari);
            ClsRPTForms.Add("R", "ملی", null, TypeForm.FormVariz);
            using (Form form = new CheckRPT.Forms.FRMDesignChMain())
            {
                form.Show();
                TreeView tv = (TreeView)form.Controls.Find("TV", true)[0];
                // Root nodes carry their TypeForm in Tag. Under FormVagozari only the ملت template
                // appears, with the template ID as the node's Name.
                TreeNode branch = tv.Nodes.Cast<TreeNode>().Single(n => (TypeForm)n.Tag == TypeForm.FormVagozari);
                TreeNode node = Assert.Single(branch.Nodes.Cast<TreeNode>());
                Assert.Equal("ملت", node.Text);
                Assert.Equal(IdOf("ملت", TypeForm.FormVagozari).ToString(), node.Name);
            }
        }

        [Fact]
        public void FRMSelect_SearchesWithinItsTypeAndPreviewsTheChoice()
        {
            ClsRPTForms.Add("VAGOZARI-MELLAT", "فرم ملت", null, TypeForm.FormVagozari);
            ClsRPTForms.Add("VAGOZARI-MELLI", "فرم ملی", null, TypeForm.FormVagozari);
            ClsRPTForms.Add("VARIZ-MELLI", "فرم ملی", null, TypeForm.FormVariz);
            // LastRowIndex is kept in the registry, so the user's value is saved here and put back
            // in finally.
            int saved = CheckSettings.CLSSettings.LastRowIndex;
            CheckSettings.CLSSettings.LastRowIndex = 0;
            try
            {
                using (Form form = new CheckRPT.Forms.FRMSelect(TypeForm.FormVagozari))
                {
                    form.Show();
                    DataGridView grid = (DataGridView)form.Controls.Find("DGrid", true)[0];
                    // Two of the three templates are FormVagozari.
                    Assert.Equal(2, grid.RowCount);
                    // The search text uses Arabic yeh yet matches the stored فرم ملی, leaving one
                    // row.
                    form.Controls.Find("TXTSearch", true)[0].Text = "ملي";
                    Assert.Equal(1, grid.RowCount);
                    string shown = PreviewOf(() => ((Button)form.Controls.Find("BTNPreview", true)[0]).PerformClick());
                    // The previewed template is the one left by the search; it was added second of
                    // the two FormVagozari rows, hence index 1 below.
                    Assert.Contains("VAGOZARI-MELLI", shown);
                    // The choice is remembered by its place in the unsearched list.
                    Assert.Equal(1, CheckSettings.CLSSettings.LastRowIndex);
                }
            }
            finally
            {
                CheckSettings.CLSSettings.LastRowIndex = saved;
            }
        }
    }
}
