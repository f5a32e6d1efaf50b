/*
 * Thin static wrappers over System.IO for reading and writing whole files as byte arrays, and for
 * the temp folder path and the path separator character.
 */
using System.IO;

namespace QuaneRen.Utilities.IO
{
    internal class File
    {
        /// <summary>
        /// Creates the file, or overwrites it entirely if it already exists.
        /// </summary>
        public static void ByteArrayToFile(string fileName, byte[] byteArray)
        {
            System.IO.File.WriteAllBytes(fileName, byteArray); 
        }

        public static byte[] GetBytesFromFile(string fileName)
        {
            return System.IO.File.ReadAllBytes(fileName); 
        }
    }
    internal class Path
    {
        public static string TempPath()
        {
            return System.IO.Path.GetTempPath();
        }

        public static char PathSeparator()
        {
            return System.IO.Path.PathSeparator;
        }

    }
}
