// Part of the Jet stand-in (see Motor.cs): the ADO.NET classes that the System.Data.OleDb types of OleDb.cs and
// OleDb.vb stand on. They hold the work; the OleDb types add the names and typed members the code calls.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Globalization;
using System.Linq;
using Mono.Data.Sqlite;

namespace Jet
{
    public abstract class JetConnection : DbConnection
    {
        private SqliteConnection sqlite;

        public override string ConnectionString { get; set; }
        public override string Database { get { return string.Empty; } }
        public override string DataSource { get { return Motor.DataSource(ConnectionString); } }
        public override string ServerVersion { get { return "04.00.0000"; } }
        public override ConnectionState State { get { return sqlite == null ? ConnectionState.Closed : ConnectionState.Open; } }

        public override void Open()
        {
            if (sqlite != null) { throw new InvalidOperationException("Tilkoblingen er allerede åpen."); }
            sqlite = Motor.Apne(ConnectionString);
        }

        public override void Close()
        {
            if (sqlite != null) { sqlite.Dispose(); sqlite = null; }
        }

        public override void ChangeDatabase(string databaseName) { throw new NotSupportedException(); }

        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            JetTransaction transaksjon = NyTransaksjon();
            transaksjon.Start(this, Sqlite.BeginTransaction());
            return transaksjon;
        }

        protected abstract JetTransaction NyTransaksjon();

        internal SqliteConnection Sqlite
        {
            get
            {
                if (sqlite == null) { throw new InvalidOperationException("Tilkoblingen er ikke åpen."); }
                return sqlite;
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) { Close(); }
            base.Dispose(disposing);
        }
    }

    public abstract class JetTransaction : DbTransaction
    {
        private JetConnection tilkobling;

        internal SqliteTransaction Sqlite { get; private set; }

        internal void Start(JetConnection tilkobling, SqliteTransaction sqlite)
        {
            this.tilkobling = tilkobling;
            Sqlite = sqlite;
        }

        protected override DbConnection DbConnection { get { return tilkobling; } }
        public override IsolationLevel IsolationLevel { get { return IsolationLevel.ReadCommitted; } }
        public override void Commit() { Sqlite.Commit(); }
        public override void Rollback() { Sqlite.Rollback(); }
    }

    public abstract class JetCommand : DbCommand
    {
        private readonly JetParameterCollection parametere;

        protected JetCommand(JetParameterCollection parametere)
        {
            this.parametere = parametere;
            CommandType = CommandType.Text;
            UpdatedRowSource = UpdateRowSource.Both;
        }

        public override string CommandText { get; set; }
        public override int CommandTimeout { get; set; }
        public override CommandType CommandType { get; set; }
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; }
        protected override DbConnection DbConnection { get; set; }
        protected override DbTransaction DbTransaction { get; set; }
        protected override DbParameterCollection DbParameterCollection { get { return parametere; } }

        public override void Cancel() { }
        public override void Prepare() { }

        public override int ExecuteNonQuery()
        {
            int endret;
            Kjor(out endret);
            return endret;
        }

        public override object ExecuteScalar()
        {
            int endret;
            DataTable tabell = Kjor(out endret);
            return tabell.Rows.Count > 0 && tabell.Columns.Count > 0 ? tabell.Rows[0][0] : null;
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior)
        {
            int endret;
            DataTable tabell = Kjor(out endret);
            if ((behavior & CommandBehavior.CloseConnection) != 0) { Connection.Close(); }
            return NyLeser(tabell, endret);
        }

        protected abstract JetDataReader NyLeser(DataTable tabell, int endret);

        private DataTable Kjor(out int endret)
        {
            JetConnection tilkobling = Connection as JetConnection;
            if (tilkobling == null) { throw new InvalidOperationException("Kommandoen har ingen tilkobling."); }
            JetTransaction transaksjon = Transaction as JetTransaction;
            List<object> verdier = parametere.Cast<JetParameter>().Select(p => p.JetVerdi()).ToList();
            return Motor.Kjor(tilkobling.Sqlite, transaksjon == null ? null : transaksjon.Sqlite, CommandText, verdier, out endret);
        }

        /// <summary>INSERT for the base table of a query: every base column but the AutoNumber, ? for each, in order.</summary>
        protected static string InsertSql(JetCommand sporring, string prefiks, string suffiks, List<string> kildekolonner)
        {
            JetConnection tilkobling = (JetConnection)sporring.Connection;
            bool lukket = tilkobling.State == ConnectionState.Closed;
            if (lukket) { tilkobling.Open(); }
            try
            {
                string tabell = null;
                List<string> kolonner = new List<string>();
                foreach (DataRow kolonne in Motor.Skjema(tilkobling.Sqlite, sporring.CommandText).Rows)
                {
                    string basetabell = kolonne["BaseTableName"] as string;
                    string basekolonne = kolonne["BaseColumnName"] as string;
                    if (string.IsNullOrEmpty(basekolonne) || true.Equals(kolonne["IsAutoIncrement"])) { continue; }
                    if (tabell == null) { tabell = basetabell; }
                    if (!string.Equals(tabell, basetabell, StringComparison.OrdinalIgnoreCase)) { continue; }
                    kolonner.Add(prefiks + basekolonne + suffiks);
                    kildekolonner.Add((string)kolonne["ColumnName"]);
                }
                return "INSERT INTO " + prefiks + tabell + suffiks + " (" + string.Join(", ", kolonner) + ") VALUES (" +
                  string.Join(", ", kolonner.Select(k => "?")) + ")";
            }
            finally
            {
                if (lukket) { tilkobling.Close(); }
            }
        }
    }

    public abstract class JetParameter : DbParameter
    {
        protected JetParameter()
        {
            SourceVersion = DataRowVersion.Current;
            Direction = ParameterDirection.Input;
        }

        public override DbType DbType { get; set; }
        public override ParameterDirection Direction { get; set; }
        public override bool IsNullable { get; set; }
        public override string ParameterName { get; set; }
        public override int Size { get; set; }
        public override string SourceColumn { get; set; }
        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; }
        public override object Value { get; set; }
        public override void ResetDbType() { }

        /// <summary>Whether the parameter is of a date type (OleDbType Date, DBDate, DBTimeStamp).</summary>
        protected abstract bool ErDato { get; }

        internal object JetVerdi()
        {
            // Jet turns text given for a date parameter into a date, by the user's settings.
            if (ErDato && Value is string) { return DateTime.Parse((string)Value, CultureInfo.CurrentCulture); }
            return Value;
        }
    }

    public abstract class JetParameterCollection : DbParameterCollection
    {
        private readonly List<DbParameter> liste = new List<DbParameter>();

        public override int Count { get { return liste.Count; } }
        public override object SyncRoot { get { return liste; } }
        public override int Add(object value) { liste.Add((DbParameter)value); return liste.Count - 1; }
        public override void AddRange(Array values) { foreach (object p in values) { Add(p); } }
        public override void Clear() { liste.Clear(); }
        public override bool Contains(object value) { return liste.Contains((DbParameter)value); }
        public override bool Contains(string value) { return IndexOf(value) >= 0; }
        public override void CopyTo(Array array, int index) { ((ICollection)liste).CopyTo(array, index); }
        public override IEnumerator GetEnumerator() { return liste.GetEnumerator(); }
        protected override DbParameter GetParameter(int index) { return liste[index]; }
        protected override DbParameter GetParameter(string parameterName) { return liste[IndexOf(parameterName)]; }
        public override int IndexOf(object value) { return liste.IndexOf((DbParameter)value); }
        public override int IndexOf(string parameterName) { return liste.FindIndex(p => p.ParameterName == parameterName); }
        public override void Insert(int index, object value) { liste.Insert(index, (DbParameter)value); }
        public override void Remove(object value) { liste.Remove((DbParameter)value); }
        public override void RemoveAt(int index) { liste.RemoveAt(index); }
        public override void RemoveAt(string parameterName) { liste.RemoveAt(IndexOf(parameterName)); }
        protected override void SetParameter(int index, DbParameter value) { liste[index] = value; }
        protected override void SetParameter(string parameterName, DbParameter value) { liste[IndexOf(parameterName)] = value; }
    }

    /// <summary>The rows of a query, read from memory.</summary>
    public abstract class JetDataReader : DbDataReader
    {
        private readonly DataTableReader leser;
        private readonly int endret;

        protected JetDataReader(DataTable tabell, int endret)
        {
            leser = tabell.CreateDataReader();
            this.endret = endret;
        }

        public override int RecordsAffected { get { return endret; } }
        public override object this[int ordinal] { get { return leser[ordinal]; } }
        public override object this[string name] { get { return leser[name]; } }
        public override int Depth { get { return 0; } }
        public override int FieldCount { get { return leser.FieldCount; } }
        public override bool HasRows { get { return leser.HasRows; } }
        public override bool IsClosed { get { return leser.IsClosed; } }
        public override bool GetBoolean(int ordinal) { return leser.GetBoolean(ordinal); }
        public override byte GetByte(int ordinal) { return leser.GetByte(ordinal); }
        public override long GetBytes(int ordinal, long dataOffset, byte[] buffer, int bufferOffset, int length) { return leser.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length); }
        public override char GetChar(int ordinal) { return leser.GetChar(ordinal); }
        public override long GetChars(int ordinal, long dataOffset, char[] buffer, int bufferOffset, int length) { return leser.GetChars(ordinal, dataOffset, buffer, bufferOffset, length); }
        public override string GetDataTypeName(int ordinal) { return leser.GetDataTypeName(ordinal); }
        public override DateTime GetDateTime(int ordinal) { return leser.GetDateTime(ordinal); }
        public override decimal GetDecimal(int ordinal) { return leser.GetDecimal(ordinal); }
        public override double GetDouble(int ordinal) { return leser.GetDouble(ordinal); }
        public override IEnumerator GetEnumerator() { return leser.GetEnumerator(); }
        public override Type GetFieldType(int ordinal) { return leser.GetFieldType(ordinal); }
        public override float GetFloat(int ordinal) { return leser.GetFloat(ordinal); }
        public override Guid GetGuid(int ordinal) { return leser.GetGuid(ordinal); }
        public override short GetInt16(int ordinal) { return leser.GetInt16(ordinal); }
        public override int GetInt32(int ordinal) { return leser.GetInt32(ordinal); }
        public override long GetInt64(int ordinal) { return leser.GetInt64(ordinal); }
        public override string GetName(int ordinal) { return leser.GetName(ordinal); }
        public override int GetOrdinal(string name) { return leser.GetOrdinal(name); }
        public override DataTable GetSchemaTable() { return leser.GetSchemaTable(); }
        public override string GetString(int ordinal) { return leser.GetString(ordinal); }
        public override object GetValue(int ordinal) { return leser.GetValue(ordinal); }
        public override int GetValues(object[] values) { return leser.GetValues(values); }
        public override bool IsDBNull(int ordinal) { return leser.IsDBNull(ordinal); }
        public override bool NextResult() { return leser.NextResult(); }
        public override bool Read() { return leser.Read(); }
        public override void Close() { leser.Close(); }
    }
}
