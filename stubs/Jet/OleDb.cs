// Part of the Jet stand-in (see Motor.cs): the System.Data.OleDb types the C# code names, on top of the Jet core.
// Compiled into each C# project that uses OleDb; C# takes these over System.Data's own (warning CS0436).
using System.ComponentModel;
using System.Data.Common;
using System.Collections.Generic;

namespace System.Data.OleDb
{
    public enum OleDbType
    {
        SmallInt = 2, Integer = 3, Currency = 6, Date = 7, Boolean = 11, DBDate = 133, DBTimeStamp = 135, VarWChar = 202
    }

    public sealed class OleDbConnection : Jet.JetConnection
    {
        public OleDbConnection() { }
        public OleDbConnection(string connectionString) { ConnectionString = connectionString; }
        public static void ReleaseObjectPool() { }
        public new OleDbTransaction BeginTransaction() { return (OleDbTransaction)base.BeginTransaction(); }
        protected override Jet.JetTransaction NyTransaksjon() { return new OleDbTransaction(); }
        protected override DbCommand CreateDbCommand() { return new OleDbCommand(null, this); }
    }

    public sealed class OleDbTransaction : Jet.JetTransaction { }

    public sealed class OleDbCommand : Jet.JetCommand
    {
        public OleDbCommand() : base(new OleDbParameterCollection()) { }
        public OleDbCommand(string cmdText, OleDbConnection connection) : this() { CommandText = cmdText; Connection = connection; }
        public new OleDbConnection Connection { get { return (OleDbConnection)base.Connection; } set { base.Connection = value; } }
        public new OleDbTransaction Transaction { get { return (OleDbTransaction)base.Transaction; } set { base.Transaction = value; } }
        public new OleDbParameterCollection Parameters { get { return (OleDbParameterCollection)base.Parameters; } }
        public new OleDbDataReader ExecuteReader() { return (OleDbDataReader)base.ExecuteReader(); }
        protected override DbParameter CreateDbParameter() { return new OleDbParameter(); }
        protected override Jet.JetDataReader NyLeser(DataTable tabell, int endret) { return new OleDbDataReader(tabell, endret); }

        internal static string InsertSql(OleDbCommand sporring, string prefiks, string suffiks, List<string> kildekolonner)
        {
            return Jet.JetCommand.InsertSql(sporring, prefiks, suffiks, kildekolonner);
        }
    }

    public sealed class OleDbDataReader : Jet.JetDataReader
    {
        internal OleDbDataReader(DataTable tabell, int endret) : base(tabell, endret) { }
    }

    public sealed class OleDbParameter : Jet.JetParameter
    {
        public OleDbParameter() { }
        public OleDbParameter(string name, object value) { ParameterName = name; Value = value; }
        public OleDbParameter(string name, OleDbType dataType, int size, ParameterDirection direction, byte precision, byte scale,
          string sourceColumn, DataRowVersion sourceVersion, bool sourceColumnNullMapping, object value)
        {
            ParameterName = name; OleDbType = dataType; Size = size; Direction = direction; SourceColumn = sourceColumn;
            SourceVersion = sourceVersion; SourceColumnNullMapping = sourceColumnNullMapping; Value = value;
        }
        public OleDbType OleDbType { get; set; }
        protected override bool ErDato { get { return OleDbType == OleDbType.Date || OleDbType == OleDbType.DBDate || OleDbType == OleDbType.DBTimeStamp; } }
    }

    public sealed class OleDbParameterCollection : Jet.JetParameterCollection
    {
        public OleDbParameter Add(OleDbParameter value) { base.Add(value); return value; }
        public OleDbParameter AddWithValue(string parameterName, object value) { return Add(new OleDbParameter(parameterName, value)); }
    }

    public sealed class OleDbDataAdapter : DbDataAdapter
    {
        public OleDbDataAdapter() { }
        public OleDbDataAdapter(OleDbCommand selectCommand) { SelectCommand = selectCommand; }
        public OleDbDataAdapter(string selectCommandText, OleDbConnection selectConnection) : this(new OleDbCommand(selectCommandText, selectConnection)) { }
        public new OleDbCommand SelectCommand { get { return (OleDbCommand)base.SelectCommand; } set { base.SelectCommand = value; } }
        public new OleDbCommand InsertCommand { get { return (OleDbCommand)base.InsertCommand; } set { base.InsertCommand = value; } }
        public new OleDbCommand UpdateCommand { get { return (OleDbCommand)base.UpdateCommand; } set { base.UpdateCommand = value; } }
        public new OleDbCommand DeleteCommand { get { return (OleDbCommand)base.DeleteCommand; } set { base.DeleteCommand = value; } }
        public event OleDbRowUpdatedEventHandler RowUpdated;
        protected override RowUpdatedEventArgs CreateRowUpdatedEvent(DataRow dataRow, IDbCommand command, StatementType statementType, DataTableMapping tableMapping)
        {
            return new OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping);
        }
        protected override void OnRowUpdated(RowUpdatedEventArgs value)
        {
            if (RowUpdated != null) { RowUpdated(this, (OleDbRowUpdatedEventArgs)value); }
        }
    }

    public sealed class OleDbRowUpdatedEventArgs : RowUpdatedEventArgs
    {
        public OleDbRowUpdatedEventArgs(DataRow dataRow, IDbCommand command, StatementType statementType, DataTableMapping tableMapping)
          : base(dataRow, command, statementType, tableMapping) { }
    }

    public delegate void OleDbRowUpdatedEventHandler(object sender, OleDbRowUpdatedEventArgs e);

    public sealed class OleDbCommandBuilder : Component
    {
        private readonly OleDbDataAdapter adapter;

        public OleDbCommandBuilder(OleDbDataAdapter adapter) { this.adapter = adapter; }
        public string QuotePrefix { get; set; }
        public string QuoteSuffix { get; set; }

        public OleDbCommand GetInsertCommand()
        {
            List<string> kildekolonner = new List<string>();
            OleDbCommand kommando = new OleDbCommand(OleDbCommand.InsertSql(adapter.SelectCommand, QuotePrefix, QuoteSuffix, kildekolonner), adapter.SelectCommand.Connection);
            foreach (string kolonne in kildekolonner) { kommando.Parameters.Add(new OleDbParameter { ParameterName = "@" + kolonne, SourceColumn = kolonne }); }
            return kommando;
        }
    }
}
