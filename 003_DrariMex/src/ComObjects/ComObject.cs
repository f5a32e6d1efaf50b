/*
 * Holds the login and server address that every service call reads.
 */
namespace DrariMex.ComObjects
{
    internal class ComObject
    {
        internal string Uid { get; set; }
        internal string Pwd { get; set; }
        internal string ServerAdress { get; set; }
    }
}
