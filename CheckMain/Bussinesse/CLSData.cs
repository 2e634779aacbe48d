/*
 * Loads lookup tables from an OLE DB database into one shared typed dataset, and reads files into
 * byte arrays. Each Load method empties its table in GlobalDS and fills it through a data adapter
 * on the connection from CheckSettings.Connection.OLEDBCN(). On any error it shows the message in
 * a message box and returns normally, so callers cannot tell a failed load from an empty one. Four
 * of the queries keep only rows whose ST column is true, while BankSuggest, CheckPrint and
 * Property are loaded whole. ImageToBinary does not touch the dataset.
 */
using System;

namespace CheckMain.Bussinesse
{
    public class CLSData
    {
        /// <summary>
        /// Single dataset shared by the whole program; every Load method writes into one of its
        /// tables, so any code reading it sees the most recent load.
        /// </summary>
        public static DS GlobalDS=new DS();
        public static void LoadPhonebook_GroupData()
        {
            try
            {
                // Clearing first keeps repeated loads from adding to the rows already in the
                // table; if the query then fails, the table stays empty.
                CLSData.GlobalDS.PhoneBookGRP.Clear();
                // Only rows with ST true are read; Fill opens and closes the connection itself
                // when it is passed a closed one.
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from PhonebookGRP where ["+"ST"+"]=true", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.PhoneBookGRP);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        public static void LoadPhonebook_Data()
        {
            try
            {
                CLSData.GlobalDS.PhoneBook.Clear();
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from PhoneBook where ["+"ST"+"]=true", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.PhoneBook);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        
        public static void LoadPhonebook_Title()
        {
            try
            {
                CLSData.GlobalDS.PhoneBookTitle.Clear();
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from PhoneBookTitle where ["+"ST"+"]=true", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.PhoneBookTitle);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        public static void LoadDataBank()
        {
            try
            {
                CLSData.GlobalDS.Bank.Clear();
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from Bank where ["+"ST"+"]=true", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.Bank);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        public static void LoadDataBankSuggest()
        {
            try
            {
                CLSData.GlobalDS.BankSuggest.Clear();
                // No ST filter here, unlike the Phonebook and Bank tables: every row is loaded.
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from BankSuggest", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.BankSuggest);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        public static void LoadDataCheckPrint()
        {
            try
            {
                CLSData.GlobalDS.CheckPrint.Clear();
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from CheckPrint", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.CheckPrint);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        public static void LoadDataCheckPrint1Row(int ID)
        {
        	try
            {
                // Replaces the whole CheckPrint table with at most one row, so code expecting the
                // full list must call LoadDataCheckPrint again afterwards.
                CLSData.GlobalDS.CheckPrint.Clear();
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from CheckPrint where id=?", CheckSettings.Connection.OLEDBCN());
                // OLE DB binds parameters by position, not by name, so this single value fills the
                // one placeholder.
                adapter.SelectCommand.Parameters.AddWithValue("?", ID);
                adapter.Fill(CLSData.GlobalDS.CheckPrint);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        public static void LoadDataProperty()
        {
            try
            {
                CLSData.GlobalDS.Property.Clear();
                System.Data.OleDb.OleDbDataAdapter adapter = new System.Data.OleDb.OleDbDataAdapter("select * from Property", CheckSettings.Connection.OLEDBCN());
                adapter.Fill(CLSData.GlobalDS.Property);
                return;
            }
            catch (Exception exception)
            {
                System.Windows.Forms.MessageBox.Show(exception.Message, "پیغام سیستم");
                return;
            }
        }
        /// <summary>
        /// Returns null rather than throwing when the file is missing; other I/O errors are not
        /// caught here and reach the caller.
        /// </summary>
        public static byte[] ImageToBinary(string FileName)
        {
            if (System.IO.File.Exists(FileName) == false)
            {
                return null;
            }
            using (System.IO.FileStream input = new System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read))
            {
                System.IO.BinaryReader reader = new System.IO.BinaryReader(input);
                // Reads the whole file in one call; a file longer than Int32.MaxValue bytes makes
                // Convert.ToInt32 throw OverflowException.
                return reader.ReadBytes(Convert.ToInt32(reader.BaseStream.Length));
            }
        }
    }
}
