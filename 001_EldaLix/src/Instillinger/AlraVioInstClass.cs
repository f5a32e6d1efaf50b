/*
 * Manages start-up settings kept beside the executable. It makes sure a settings file exists by
 * copying a template, checks and stores a program path passed on the command line, and reads or
 * replaces the data-file path held in a Jet (.mdb) table. HentDataFil and LagreDataFil each open
 * their own OLE DB connection to the same table, so the path LagreDataFil writes is the one
 * HentDataFil later returns. Every member resolves file names against AktivKatalog, and failures
 * are shown in a message box instead of being thrown.
 */
using System;
using System.Data.OleDb;
using System.Data;
using System.IO;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace EldaLix.Instillinger
{
    static class AlraVioInstClass
    {
        /// <summary>
        /// Returns true when the file already exists in the program folder or when the template
        /// malFil was copied to it. Returns false when neither file exists or a file operation
        /// throws, in which case the error is shown first.
        /// </summary>
        internal static bool EksistererFil(string fil, string malFil)
        {
            try
            {
                string iniSti = AktivKatalog + fil;
                if (!File.Exists(iniSti))
                {
                    string iniSti2 = AktivKatalog + malFil;
                    if (File.Exists(iniSti2))
                    {
                        // Copies without overwrite, because the target was just found to be
                        // absent.
                        File.Copy(iniSti2, iniSti);
                        return (true);
                    }
                    else
                    {
                        return (false);
                    }
                }
                else
                {
                    return (true);
                }
            }
            catch (Exception feil)
            {
                MessageBox.Show(feil.Message, "Eksisterer Instillingsfil Feil", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            return (false);
        }

        /// <summary>
        /// Expects an argument such as /access=C:\Path\prog.exe. The piece after the first '=' must
        /// name an existing file, and that file is stored under the key access in EldaLix.ini. With
        /// no '=' or no such file the method returns false, which makes Main open ConfigForm
        /// instead.
        /// </summary>
        internal static bool AnalyserAccessArg(string arg)
        {
            string[] argSplit = Regex.Split(arg, "=");
            if (argSplit.Length > 1)
            {
                string accessProg = argSplit[1];
                try
                {
                    if (File.Exists(accessProg))
                    {
                        InstillingerClass.Lagre("EldaLix.ini", "access", accessProg);
                        return (true);
                    }
                }
                catch (Exception feil)
                {
                    MessageBox.Show(feil.Message, "Access fil finnes ikke", MessageBoxButtons.OK, MessageBoxIcon.Error);
                }
            }
            return (false);
        }

        /// <summary>
        /// Reads the path from the first row of tbl_DataBaseFil in the .mdb named by fil. Returns
        /// string.Empty when the connection or the query fails. Falls back to a default path when
        /// the table has no rows or the stored value is blank.
        /// </summary>
        internal static string HentDataFil(string fil)
        {
            string filSti = AktivKatalog + fil;
            DataSet ds = new DataSet();
            string SQLstring = string.Empty;
            string dbFil = string.Empty;
            OleDbConnection objConn = null;
            try
            {
                // Share Deny None keeps other processes from being locked out of the file while
                // this connection is open.
                objConn = new OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;User ID=Admin;Data Source=" + filSti +
                  ";Mode=Share Deny None;" +
                  "Extended Properties='';" +
                  "Jet OLEDB:System database='';" +
                  "Jet OLEDB:Registry Path='';" +
                  "Jet OLEDB:Engine Type=4;" +
                  "Jet OLEDB:Database Locking Mode=0;" +
                  "Jet OLEDB:Global Partial Bulk Ops=2;" +
                  "Jet OLEDB:Global Bulk Transactions=1;" +
                  "Jet OLEDB:Create System Database=False;" +
                  "Jet OLEDB:Encrypt Database=False;" +
                  "Jet OLEDB:Don't Copy Locale on Compact=False;" +
                  "Jet OLEDB:Compact Without Replica Repair=False;" +
                  "Jet OLEDB:SFP=False");
            }
            catch (Exception feil)
            {
                MessageBox.Show("Failed to create a database connection. " + feil.Message, "Hent datafil Feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return (string.Empty);
            }
            try
            {
                SQLstring = "SELECT DataFilSti FROM tbl_DataBaseFil";
                OleDbCommand objCmdSelect = new OleDbCommand(SQLstring, objConn);
                OleDbDataAdapter objAdapter1 = new OleDbDataAdapter(objCmdSelect);
                objConn.Open();
                objAdapter1.Fill(ds, "tbl_DataBaseFil");                               
            }
            catch (Exception feil)
            {
                MessageBox.Show("Failed to retrieve the required data from the DataBase. " + feil.Message, "Hent datafil Feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return (string.Empty);            
            }
            finally
            {
                // Runs on both success and failure. objConn cannot be null here, because a failed
                // constructor has already returned.
                objConn.Close();
            }
            if (ds.Tables["tbl_DataBaseFil"].Rows.Count > 0)
            {
                DataRow dr = ds.Tables["tbl_DataBaseFil"].Rows[0];
                object raderObjekt = dr[0];
                // A DBNull value becomes an empty string through ToString, so it reaches the
                // fallback below just like a missing row.
                if (raderObjekt != null)
                {
                    dbFil = raderObjekt.ToString();
                }
            }
            if (dbFil.Length==0)
            {
                // Example: with the executable in C:\App this gives C:\App\Data\EldaLix_Data3.mdb.
                dbFil = AktivKatalog + @"Data" + Path.DirectorySeparatorChar + "EldaLix_Data3.mdb";
            }
            return (dbFil);
        }
        /// <summary>
        /// Replaces the rows of tbl_DataBaseFil with a single row holding dataFil, which is the row
        /// HentDataFil reads. A null dataFil is stored as DBNull, and HentDataFil then swaps it for
        /// its default path.
        /// </summary>
        internal static void LagreDataFil(string fil, string dataFil)
        {
            string filSti = AktivKatalog + fil;
            DataSet ds = new DataSet();
            string SQLstring = string.Empty;
            OleDbConnection objConn = null;
            try
            {
                objConn = new OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;User ID=Admin;Data Source=" + filSti +
                  ";Mode=Share Deny None;" +
                  "Extended Properties='';" +
                  "Jet OLEDB:System database='';" +
                  "Jet OLEDB:Registry Path='';" +
                  "Jet OLEDB:Engine Type=4;" +
                  "Jet OLEDB:Database Locking Mode=0;" +
                  "Jet OLEDB:Global Partial Bulk Ops=2;" +
                  "Jet OLEDB:Global Bulk Transactions=1;" +
                  "Jet OLEDB:Create System Database=False;" +
                  "Jet OLEDB:Encrypt Database=False;" +
                  "Jet OLEDB:Don't Copy Locale on Compact=False;" +
                  "Jet OLEDB:Compact Without Replica Repair=False;" +
                  "Jet OLEDB:SFP=False");
            }
            catch (Exception feil)
            {
                MessageBox.Show("Failed to create a database connection. " + feil.Message, "Hent datafil Feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }
            try
            {
                SQLstring = "SELECT DataFilSti FROM tbl_DataBaseFil";
                OleDbCommand objCmdSelect = new OleDbCommand(SQLstring, objConn);
                OleDbDataAdapter objAdapter1 = new OleDbDataAdapter(objCmdSelect);
                OleDbCommandBuilder objCommandBuilder = new OleDbCommandBuilder(objAdapter1);
                objConn.Open();
                // The fill only checks whether any rows exist. The same command object is then
                // reused on the open connection for the delete and for the insert.
                objAdapter1.Fill(ds, "tbl_DataBaseFil");                
                if (ds.Tables["tbl_DataBaseFil"].Rows.Count > 0)
                {
                    objCmdSelect.CommandType = CommandType.Text;
                    objCmdSelect.CommandText = "delete from tbl_DataBaseFil";
                    objCmdSelect.ExecuteNonQuery();
                }
                objCmdSelect.CommandType = CommandType.Text;
                // OLE DB binds parameters to ? by position, not by name. The parameter is added
                // only after the delete has run, so the delete statement carries none.
                objCmdSelect.CommandText = "insert into tbl_DataBaseFil (DataFilSti) values (?)";
                objCmdSelect.Parameters.AddWithValue("@DataFilSti", (object)dataFil ?? DBNull.Value);
                objCmdSelect.ExecuteNonQuery();
            }
            catch (Exception feil)
            {
                MessageBox.Show("Failed to retrieve the required data from the DataBase. " + feil.Message, "Hent datafil Feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }
            finally
            {
                objConn.Close();
            }
        }
        /// <summary>
        /// Gives the program folder with exactly one trailing separator, so a bare file name can be
        /// appended directly: C:\App becomes C:\App\.
        /// </summary>
        private static string AktivKatalog
        {
            get
            {
                return Path.GetDirectoryName(Application.ExecutablePath).TrimEnd(Path.DirectorySeparatorChar,
                  Path.AltDirectorySeparatorChar) + Path.DirectorySeparatorChar;
            }
        }
    }
    
}
