namespace QuaneRen.Common
{
    internal static class ConnectionStrings
    {
        public static string DataFile { get; set; }
        public static string SystemFile { get; set; }
        public static string PostFile { get; set; }
        public static string RegningFile { get; set; }
        public static string AT3Connectionstring()
        {
            return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + ConnectionStrings.DataFile + "';Password=YOUR_PASSWORD;" + "Jet OLEDB:System Database='" + ConnectionStrings.SystemFile + "';Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD;User ID=YOUR_USER_ID;";
        }
        public static string RegningConnectionString()
        {
            return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + RegningFile + ";Jet OLEDB:Database Password=YOUR_REGNING_PASSWORD;";
        }
        public static string PostkontorConnectionString()
        {
            return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + ConnectionStrings.PostFile + ";Jet OLEDB:Database Password=YOUR_POSTKONTOR_PASSWORD;";
        }
    }


}
