// Stand-in for the Jet OLE DB provider and the Access database engine, which are not to be had here (under Mono,
// System.Data.OleDb throws NotImplementedException). An Access file is an SQLite file under the Access file's name;
// this core runs Jet SQL on it through Mono.Data.Sqlite, and OleDb.cs / OleDb.vb declare the System.Data.OleDb types
// the code names on top of it. Jet behaviour kept: Data Source (quoted or not) names the file and the other keys are
// ignored; opening a missing file fails; ? parameters bind in order; [bracketed names]; SELECT @@IDENTITY gives the
// last id inserted on the connection; integer columns read as Int32 (Jet has no 64-bit integer); Yes/No is
// True = -1, also for true/false written in the SQL; #date# literals.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace Jet
{
    public static class Motor
    {
        private const string DatoFormat = "yyyy-MM-dd HH:mm:ss";

        /// <summary>Opens the database file that the connection string's Data Source names.</summary>
        public static SqliteConnection Apne(string connectionString)
        {
            string fil = DataSource(connectionString);
            if (fil == null || !File.Exists(fil))
            {
                throw new DataException("Finner ikke filen " + fil + ".");
            }
            SqliteConnection tilkobling = new SqliteConnection("Data Source=" + fil);
            tilkobling.Open();
            return tilkobling;
        }

        public static string DataSource(string connectionString)
        {
            foreach (Match m in Regex.Matches(connectionString ?? "", "([^;=]+)=\\s*('[^']*'|\"[^\"]*\"|[^;]*)"))
            {
                if (string.Equals(m.Groups[1].Value.Trim(), "Data Source", StringComparison.OrdinalIgnoreCase))
                {
                    return m.Groups[2].Value.Trim().Trim('\'', '"');
                }
            }
            return null;
        }

        /// <summary>Runs a statement with its ? values in order; a query gives its rows in Jet's types.</summary>
        public static DataTable Kjor(SqliteConnection tilkobling, SqliteTransaction transaksjon, string jetSql, IList<object> verdier, out int endret)
        {
            using (SqliteCommand kommando = Kommando(tilkobling, transaksjon, jetSql, verdier))
            using (SqliteDataReader leser = kommando.ExecuteReader())
            {
                DataTable tabell = Les(leser);
                endret = leser.RecordsAffected;
                return tabell;
            }
        }

        /// <summary>The base table, base column and AutoNumber flag of each column of a query, for a command builder.</summary>
        public static DataTable Skjema(SqliteConnection tilkobling, string jetSql)
        {
            using (SqliteCommand kommando = Kommando(tilkobling, null, jetSql, new object[0]))
            using (SqliteDataReader leser = kommando.ExecuteReader(CommandBehavior.KeyInfo | CommandBehavior.SchemaOnly))
            {
                return leser.GetSchemaTable();
            }
        }

        private static SqliteCommand Kommando(SqliteConnection tilkobling, SqliteTransaction transaksjon, string jetSql, IList<object> verdier)
        {
            SqliteCommand kommando = tilkobling.CreateCommand();
            kommando.Transaction = transaksjon;
            kommando.CommandText = Oversett(jetSql);
            for (int i = 0; i < verdier.Count; i++)
            {
                kommando.Parameters.Add(new SqliteParameter("@p" + (i + 1), Lagret(verdier[i])));
            }
            return kommando;
        }

        /// <summary>Jet SQL to SQLite: ? to numbered parameters, @@IDENTITY, true/false as -1/0, #date# literals.</summary>
        public static string Oversett(string jetSql)
        {
            StringBuilder sql = new StringBuilder();
            int parameter = 0;
            foreach (Match m in Regex.Matches(jetSql, "'(?:[^']|'')*'|\"(?:[^\"]|\"\")*\"|\\[[^\\]]*\\]|#[^#]+#|@@IDENTITY|\\?|\\b(?:true|false)\\b|[^'\"\\[#@?a-zA-Z]+|[a-zA-Z_]\\w*|.",
              RegexOptions.IgnoreCase | RegexOptions.Singleline))
            {
                string del = m.Value;
                if (del == "?") { sql.Append("@p").Append(++parameter); }
                else if (del.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase)) { sql.Append("last_insert_rowid()"); }
                else if (del.Equals("true", StringComparison.OrdinalIgnoreCase)) { sql.Append("-1"); }
                else if (del.Equals("false", StringComparison.OrdinalIgnoreCase)) { sql.Append("0"); }
                else if (del.StartsWith("#") && del.Length > 2)
                {
                    sql.Append('\'').Append(DateTime.Parse(del.Trim('#'), CultureInfo.InvariantCulture).ToString(DatoFormat, CultureInfo.InvariantCulture)).Append('\'');
                }
                else if (del.StartsWith("\"")) { sql.Append('\'').Append(del.Substring(1, del.Length - 2).Replace("\"\"", "\"").Replace("'", "''")).Append('\''); }
                else { sql.Append(del); }
            }
            return sql.ToString();
        }

        /// <summary>A value as the Access file keeps it: Yes/No as -1/0, dates as text that sorts.</summary>
        public static object Lagret(object verdi)
        {
            if (verdi == null || verdi == DBNull.Value) { return DBNull.Value; }
            if (verdi is bool) { return (bool)verdi ? -1 : 0; }
            if (verdi is DateTime) { return ((DateTime)verdi).ToString(DatoFormat, CultureInfo.InvariantCulture); }
            if (verdi is decimal) { return (double)(decimal)verdi; }
            if (verdi is Guid) { return verdi.ToString(); }
            return verdi;
        }

        private static DataTable Les(SqliteDataReader leser)
        {
            DataTable tabell = new DataTable();
            if (leser.FieldCount == 0) { return tabell; }
            Type[] typer = new Type[leser.FieldCount];
            for (int i = 0; i < leser.FieldCount; i++)
            {
                typer[i] = JetType(leser.GetDataTypeName(i));
                string navn = leser.GetName(i);
                while (tabell.Columns.Contains(navn)) { navn += "1"; }
                tabell.Columns.Add(navn, typeof(object));
            }
            while (leser.Read())
            {
                object[] rad = new object[leser.FieldCount];
                for (int i = 0; i < rad.Length; i++)
                {
                    rad[i] = leser.IsDBNull(i) ? DBNull.Value : leser.GetValue(i);
                    if (typer[i] == null && rad[i] != DBNull.Value) { typer[i] = rad[i] is long ? typeof(int) : rad[i].GetType(); }
                }
                tabell.Rows.Add(rad);
            }
            // Each column gets its Jet type; the rows move over with their values converted.
            DataTable jetTabell = tabell.Clone();
            for (int i = 0; i < typer.Length; i++) { jetTabell.Columns[i].DataType = typer[i] ?? typeof(string); }
            foreach (DataRow rad in tabell.Rows)
            {
                object[] verdier = rad.ItemArray;
                for (int i = 0; i < verdier.Length; i++) { verdier[i] = Verdi(verdier[i], jetTabell.Columns[i].DataType); }
                jetTabell.Rows.Add(verdier);
            }
            jetTabell.AcceptChanges();
            return jetTabell;
        }

        private static Type JetType(string deklarert)
        {
            string type = (deklarert ?? "").ToUpperInvariant();
            if (type.Length == 0) { return null; }
            if (type.Contains("YESNO") || type.Contains("BIT") || type.Contains("BOOL")) { return typeof(bool); }
            if (type.Contains("BYTE") || type.Contains("TINYINT")) { return typeof(byte); }
            if (type.Contains("SMALLINT") || type.Contains("SHORT")) { return typeof(short); }
            if (type.Contains("INT") || type.Contains("LONG") || type.Contains("COUNTER")) { return typeof(int); }
            if (type.Contains("DATE") || type.Contains("TIME")) { return typeof(DateTime); }
            if (type.Contains("CURRENCY") || type.Contains("MONEY") || type.Contains("DECIMAL") || type.Contains("NUMERIC")) { return typeof(decimal); }
            if (type.Contains("SINGLE")) { return typeof(float); }
            if (type.Contains("DOUBLE") || type.Contains("REAL") || type.Contains("FLOAT")) { return typeof(double); }
            return typeof(string);
        }

        private static object Verdi(object verdi, Type type)
        {
            if (verdi == DBNull.Value || type.IsInstanceOfType(verdi)) { return verdi; }
            if (type == typeof(bool)) { return Convert.ToDouble(verdi, CultureInfo.InvariantCulture) != 0; }
            if (type == typeof(DateTime)) { return DateTime.Parse(verdi.ToString(), CultureInfo.InvariantCulture); }
            if (type == typeof(string)) { return Convert.ToString(verdi, CultureInfo.InvariantCulture); }
            return Convert.ChangeType(verdi, type, CultureInfo.InvariantCulture);
        }
    }
}
