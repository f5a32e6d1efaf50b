/*
 * Decodes a byte array as UTF-8 text.
 */
using System.Text;

namespace QuaneRen.Extensions {
    internal static class ByteExtentions
    {
        public static string ToStringFromBytes(this byte[] bytes)
        {
            return Encoding.UTF8.GetString(bytes);
        }
    }
}
