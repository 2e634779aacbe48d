/*
 * Stores check report templates, each a name, a saved Stimulsoft layout string, an optional
 * picture and a form type, in one typed data set shared through the static DS property. The set is
 * loaded on first use from CheckPrintNew.Data in the startup folder, which is first written from
 * an embedded resource if absent. Add, Edit and Delete change rows in the cached set, then assign
 * DS to itself, which writes the whole set back to the file. getInfo and GetAll copy rows into new
 * instances, while GetType and GetTypeN return filtered views.
 */
using System;
using System.Collections.Generic;
using CheckPrinter;
using System.Data;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using CurrencyTextBox;

namespace CheckRPT
{
    public class ClsRPTForms
    {
        int _ID;
        string _Name = "";
        string _RPT = "";
        byte[] _pic;
        TypeForm _Type ;

        static DS _ds;

        public ClsRPTForms()
        {
            
        }
        public ClsRPTForms(int ID)
        {
            getInfo(ID);
        }
        public ClsRPTForms(string Name,string RPT,byte[] Pic,TypeForm Type)
        {
            this.Name = Name;
            this.RPT = RPT;
            this.Pic = Pic;
            this.Type = Type;
        }
        /// <summary>
        /// Read-only; getInfo and GetAll set it from the stored row.
        /// </summary>
        public int ID
        {
            get { return _ID; }
        }
        public string Name
        {
            set { _Name = value.FixString(); }
            get { return _Name; }
        }
        public string RPT
        {
            set { _RPT = value.FixString(); }
            get { return _RPT; }
        }
        public byte[] Pic
        {
            set { _pic = value; }
            get { return _pic; }
        }
        /// <summary>
        /// Decodes Pic into a new Image on every read; the MemoryStream is not disposed, since GDI+
        /// needs the stream for the image's lifetime. A null Pic makes the MemoryStream constructor
        /// throw.
        /// </summary>
        public Image IMG
        {
            get
            {
                return Image.FromStream(new MemoryStream(this.Pic));
            }
        }
        public TypeForm Type
        {
            set { _Type = value; }
            get { return _Type; }
        }
        /// <summary>
        /// Each read loads a fresh report from RPT, so changes to the returned object last only if
        /// it is assigned back, which saves it through the RPT setter.
        /// </summary>
        public Stimulsoft.Report.StiReport StiReport
        {
            get
            {
                Stimulsoft.Report.StiReport res = new Stimulsoft.Report.StiReport();
                res.LoadFromString(RPT);
                return res;
            }
            set
            {
                RPT = value.SaveToString();
            }
        }
        /// <summary>
        /// The first read copies the built-in default file if none exists, then loads it. Any
        /// failure clears the cache and is rethrown, so no empty data set is kept.
        /// </summary>
        public static DS DS
        {
            get 
            {
                if (_ds == null)
                {
                    _ds = new DS();
                    try
                    {
                        if (!File.Exists(Application.StartupPath + @"\CheckPrintNew.Data"))
                        {
                            File.WriteAllBytes(Application.StartupPath + @"\CheckPrintNew.Data", Properties.Resources.CheckPrintNew);
                        }
                        _ds.ReadXml(Application.StartupPath + @"\CheckPrintNew.Data");
                    }
                    catch (Exception)
                    {
                        _ds = null;
                        throw;
                    }
                }
                return _ds; 
            }
            // Writing replaces the cache and rewrites the whole data file, so assigning the
            // current set to itself is how changes are saved.
            set 
            {
                _ds = value;
                _ds.WriteXml(Application.StartupPath + @"\CheckPrintNew.Data");
            }
        }
        public static int Add(string Rpt, string Name, byte[] Pic, TypeForm Type)
        {
            // Rows.Add with no values appends a row of column defaults, so the last row is the new
            // one.
            DS.CheckTemplate.Rows.Add();
            DS.CheckTemplateRow NewRow = DS.CheckTemplate[DS.CheckTemplate.Rows.Count - 1];
            NewRow.RPT = Rpt;
            NewRow.Name = Name;
            NewRow.Pic = Pic;
            NewRow.Type = (int)Type;
            DS=DS;
            return 0;
        }
        public static ClsRPTForms getInfo(int ID)
        {
            ClsRPTForms res = new ClsRPTForms();
            DataView dv = new DataView();
            dv.Table = DS.CheckTemplate;
            dv.RowFilter = "ID=" + ID;
            if (dv.Count == 1)
            {
                res._ID = ID;
                res.Name = dv[0]["Name"].ToString();
                // A null Pic reads as DBNull, whose text is empty, so it is skipped and Pic stays
                // null; a byte array's text is its type name, which passes the check.
                if (dv[0]["Pic"].ToString().Trim() != "")
                    res.Pic = (byte[])dv[0]["Pic"];
                res.RPT = dv[0]["RPT"].ToString();
                res.Type = (TypeForm)dv[0]["Type"];
            }
            else
            {
                // With no match, or more than one, a message is shown and a blank instance with ID
                // 0 and empty Name and RPT is returned instead of throwing.
                MessageBox.Show("خطا، هیچ گزارش چاپ چکی با شماره مورد نظر یافت نشد");
            }
            return res;
        }
        public static bool Edit(int ID, string Rpt, string Name, byte[] Pic, TypeForm Type)
        {
            DS ds = DS;
            // Linear search; only the first row with the ID is changed, and an empty table or no
            // match returns false without saving.
            for (int i = 0; i <= ds.CheckTemplate.Rows.Count - 1; i++)
            {
                if (ds.CheckTemplate[i].ID == ID)
                {
                    ds.CheckTemplate[i].Name = Name;
                    ds.CheckTemplate[i].RPT = Rpt;
                    ds.CheckTemplate[i].Pic = Pic;
                    ds.CheckTemplate[i].Type = (int)Type;
                    DS = ds;
                    return true;
                }
            }
            return false;
        }
        public static bool Delete(int ID)
        {
            DS ds = DS;
            for (int i = 0; i <= ds.CheckTemplate.Rows.Count - 1; i++)
            {
                if (ds.CheckTemplate[i].ID == ID)
                {
                    // Delete marks a stored row as deleted (a row added in this session goes at
                    // once), and AcceptChanges removes it from the table, so later loops over the
                    // rows and the save that follows no longer meet it.
                    ds.CheckTemplate[i].Delete();
                    // AcceptChanges commits every pending change in the table, not only this
                    // deletion.
                    ds.CheckTemplate.AcceptChanges();
                    DS = ds;
                    return true;
                }
            }
            return false;
        }
        public static byte[] IMGToBinary(string fileName)
        {
            // A missing file gives null rather than an exception.
            if (!File.Exists(fileName))
                return null;
            else
            {
                FileStream fs = new FileStream(fileName, FileMode.Open, FileAccess.Read);
                BinaryReader br = new BinaryReader(fs);
                // Reads the whole file into memory; a length above int.MaxValue makes
                // Convert.ToInt32 throw OverflowException.
                return br.ReadBytes(Convert.ToInt32(br.BaseStream.Length));

            }
        }

        /// <summary>
        /// Reloads the cache from the data file, creating the file from the resource if absent;
        /// unsaved edits in the old set are dropped and later DS reads see the file's content.
        /// </summary>
        public void Reset()
        {
            if (!File.Exists(Application.StartupPath + @"\CheckPrintNew.Data"))
            {
                File.WriteAllBytes(Application.StartupPath + @"\CheckPrintNew.Data", Properties.Resources.CheckPrintNew);
            }
            _ds = new DS();
            _ds.Tables.Clear();
            _ds.Dispose();
            _ds = new DS();
            _ds.ReadXml(Application.StartupPath + @"\CheckPrintNew.Data");
        }
        public static List<ClsRPTForms> GetAll(int Type)
        {
            List<ClsRPTForms> res = new List<ClsRPTForms>();
            // Null columns keep the defaults of a new instance.
            for (int i = 0; i <= DS.CheckTemplate.Rows.Count - 1; i++)
            {
                // The int argument is compared with the stored Type, so callers pass TypeForm
                // values cast to int.
                if (DS.CheckTemplate[i].Type == Type)
                {
                    ClsRPTForms inf = new ClsRPTForms();
                    inf._ID = DS.CheckTemplate[i].ID;
                    if (!DS.CheckTemplate[i].IsNameNull())
                        inf.Name = DS.CheckTemplate[i].Name;
                    if (!DS.CheckTemplate[i].IsPicNull())
                        inf.Pic = DS.CheckTemplate[i].Pic;
                    if (!DS.CheckTemplate[i].IsRPTNull())
                        inf.RPT = DS.CheckTemplate[i].RPT;
                    if (!DS.CheckTemplate[i].IsTypeNull())
                        inf.Type = (TypeForm)(DS.CheckTemplate[i].Type);
                    res.Add(inf);
                }
            }
            return res;
        }
        public static DataView GetTypeN(string Name, int Type)
        {
            DataView res = new DataView(DS.CheckTemplate);
            // Single quotes in the name are doubled, so A'B becomes 'A''B' in the filter, and a
            // null name matches only rows whose name is empty.
            res.RowFilter = "Type=" + Type + @" and Name='" + (Name ?? "").Replace("'", "''") + "'";
            return res;
        }
        public static DataView GetType(int Type)
        {
            // The view stays bound to the table, so rows added or edited later appear in it when
            // they match.
            DataView res = new DataView(DS.CheckTemplate);
            res.RowFilter = "Type=" + Type;
            return res;
        }
    }
}
