/*
 * Builds Jet OLE DB connection strings from four static database paths. Each builder reads the
 * path properties when it is called, so DataFile and SystemFile, RegningFile or PostFile must be
 * set before the matching builder is used.
 */
namespace AlraVio.Oppgj.Felles
{
    static class Locals
    {
        internal static string DataFile { get; set; }
        internal static string SystemFile { get; set; }
        internal static string PostFile { get; set; }
        internal static string RegningFile { get; set; }

        /// <summary>
        /// Puts both paths in single quotes, and adds a workgroup system database, a user ID and an
        /// account password on top of the database password.
        /// </summary>
        internal static string AT3Connectionstring()
        {
            string cS;
            cS = "Provider=Microsoft.Jet.OLEDB.4.0;";
            cS += "Data Source=" + "'" + DataFile + "'" + ";";
            cS += "Password=" + "<workgroup-password>" + ";";
            cS += "Jet OLEDB:System Database=" + "'" + SystemFile + "'" + ";";
            cS += "Jet OLEDB:Database Password=" + "<database-password>" + ";";
            cS += "User ID=" + "<user-id>" + ";";
            return cS;
        }

        internal static string RegningConnectionString()
        {
            string ConnectionString;
            ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;";
            // Unlike the first builder, this one and PostkontorConnectionString leave the path
            // unquoted.
            ConnectionString += "Data Source=" + RegningFile + ";";
            ConnectionString += "Jet OLEDB:Database Password=" + "<regning-password>" + ";";
            return ConnectionString;
        }
        internal static string PostkontorConnectionString()
        {
            string ConnectionString;
            ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;";
            ConnectionString += "Data Source=" + PostFile + ";";
            ConnectionString += "Jet OLEDB:Database Password=" + "<postkontor-password>" + ";";
            return ConnectionString;
        }

    }
}
