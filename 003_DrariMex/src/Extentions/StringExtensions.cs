using System;
using System.Globalization;

namespace DrariMex.Extentions
{
    internal static class StringExtensions
    {
        internal static DateTime ToDateTime(this string str)
        {
            return DateTime.ParseExact(str, "ddMMyyyyHHmm", CultureInfo.InvariantCulture);
        }

        internal static string ToCustomString(this DateTime str)
        {
            string t = str.ToString("ddMMyyyyHHmm");
            return t;
        }
    }
}
