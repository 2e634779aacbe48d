// Stand-in for Stimulsoft Reports, a third-party report engine that no registry serves. It renders
// nothing: it holds a template as text and the data registered for it, shows both in plain
// windows, and writes a line to standard output for each copy it is asked to print. Only the
// members this project calls.
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;

namespace Stimulsoft.Report
{
    public class StiReport
    {
        private string _template = "";
        private readonly Dictionary<string, DataSet> _data = new Dictionary<string, DataSet>();

        public void Load(string path) => _template = File.ReadAllText(path);

        public void Save(string path) => File.WriteAllText(path, _template);

        public void LoadFromString(string template) => _template = template ?? "";

        public string SaveToString() => _template;

        public void RegData(DataSet dataSet) => RegData(dataSet.DataSetName, dataSet);

        public void RegData(string name, DataSet dataSet) => _data[name] = dataSet;

        /// <summary>Writes one line per copy: the template's first line and the rows of each registered table.</summary>
        public void Print(bool showPrintDialog, short copies)
        {
            string firstLine = _template.Split('\n')[0].Trim();
            string rows = string.Join("; ", Tables().Select(t =>
                t.TableName + ": " + string.Join(" | ", t.Rows.Cast<DataRow>().Select(r => string.Join(", ", r.ItemArray)))));
            for (int copy = 1; copy <= copies; copy++)
                Console.WriteLine("StiReport print, copy " + copy + " of " + copies + ": " + firstLine + " :: " + rows);
        }

        /// <summary>A plain preview: the template's text above one grid per registered table.</summary>
        public void Show(bool modal)
        {
            var form = new Form { Text = "Report preview", Size = new Size(800, 600), StartPosition = FormStartPosition.CenterScreen };
            var tabs = new TabControl { Dock = DockStyle.Fill };
            foreach (DataTable table in Tables())
            {
                var page = new TabPage(table.TableName);
                page.Controls.Add(new DataGridView { Dock = DockStyle.Fill, DataSource = table, ReadOnly = true, AllowUserToAddRows = false });
                tabs.TabPages.Add(page);
            }
            form.Controls.Add(tabs);
            form.Controls.Add(new TextBox { Dock = DockStyle.Top, Height = 200, Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, Text = _template });
            var close = new Button { Text = "Close", Dock = DockStyle.Bottom };
            close.Click += (s, e) => form.Close();
            form.Controls.Add(close);
            form.CancelButton = close;
            if (modal)
            {
                form.ShowDialog();
                form.Dispose();
            }
            else
                form.Show();
        }

        /// <summary>A plain designer: the template's text in an editable box; OK keeps the edited text.</summary>
        public void Design()
        {
            using (var form = new Form { Text = "Report designer", Size = new Size(800, 600), StartPosition = FormStartPosition.CenterScreen })
            {
                var text = new TextBox { Dock = DockStyle.Fill, Multiline = true, AcceptsReturn = true, AcceptsTab = true, ScrollBars = ScrollBars.Both, Text = _template };
                var buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, Height = 36, FlowDirection = FlowDirection.RightToLeft };
                var cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel };
                var ok = new Button { Text = "OK", DialogResult = DialogResult.OK };
                buttons.Controls.AddRange(new Control[] { cancel, ok });
                form.Controls.Add(text);
                form.Controls.Add(buttons);
                form.CancelButton = cancel;
                if (form.ShowDialog() == DialogResult.OK)
                    _template = text.Text;
            }
        }

        private IEnumerable<DataTable> Tables() => _data.Values.SelectMany(d => d.Tables.Cast<DataTable>());
    }
}
