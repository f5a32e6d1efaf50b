using System;
using System.Drawing.Imaging;
using System.Linq;
using System.Text.RegularExpressions;

namespace QuaneRen.Extensions
{
    public static class StringExtensions
    {
        public static byte[] ToByteArray(this string hex)
        {
            return Enumerable.Range(0, hex.Length)
                .Where(x => x % 2 == 0)
                .Select(x => Convert.ToByte(hex.Substring(x, 2), 16))
                .ToArray();
        }

        /// <summary>
        /// Returns the value of the x leftmost characters in this instance.
        /// If the length x is greater than the length of this instance, this instance is returned.
        /// </summary>
        /// <param name="str">The source string.</param>
        /// <param name="length">The amount of characters returned.</param>
        /// <returns>The x number of leftmost characters.</returns>
        public static string Left(this string str, int length)
        {
            return str.Substring(0, Math.Min(length, str.Length));
        }

        /// <summary>
        /// Returns the value of the x rightmost characters in this instance.
        /// If the length x is greater than the length of this instance, this instance is returned.
        /// </summary>
        /// <param name="str">The source string.</param>
        /// <param name="length">The amount of characters returned.</param>
        /// <returns>The x number of rightmost characters.</returns>
        public static string Right(this string str, int length)
        {
            return str.Substring(str.Length - Math.Min(length, str.Length));
        }

        public static bool IsNumeric(this string strTextEntry)
        {
            Regex regex = new Regex("[^0-9]");

            if (regex.IsMatch(strTextEntry) || strTextEntry == "")
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// Indicates whether a specified string is null, empty, or consists only of white-space characters.
        /// </summary>
        /// <param name="str">The string is being extended.</param>
        /// <returns>True if the str parameter is null or System.String.Empty, or if str consists exclusively of white-space characters.</returns>
        public static bool IsNotSet(this string str)
        {
            return string.IsNullOrWhiteSpace(str);
        }

        /// <summary>
        /// Indicates whether a specified string is NOT null, empty, or consists only of white-space characters.
        /// </summary>
        /// <param name="str">The string is being extended.</param>
        /// <returns>False if the str parameter is null or System.String.Empty, or if str consists exclusively of white-space characters.</returns>
        public static bool IsSet(this string str)
        {
            return string.IsNullOrWhiteSpace(str) == false;
        }

        /// <summary>
        /// Truncates a string to a specific Length. Optionally adds in a cut-off string
        /// e.g. Original=2 SampleString is a Long String and so Is me. Truncated=15, CutOff=...; 
        /// Result=2...
        /// </summary>
        /// <param name="input">The input string</param>
        /// <param name="inputLimit">The input Limit</param>
        /// <param name="cutOfString">The cut Of String, default of "..."</param>
        /// <returns>Returns the truncated string. Returns the complete string if input is shorter than inputLimit.</returns>
        public static string Truncate(this string input, int inputLimit, string cutOfString = "...")
        {
            var retVal = input;
            if (input.IsNotSet())
            {
                return null;
            }

            int strLength = inputLimit - cutOfString.Length;

            if (retVal.Length > strLength && strLength > 0)
            {
                retVal = retVal.Substring(0, strLength);
                if (input.Substring(retVal.Length, 1) != " ")
                {
                    int lastSpace = retVal.LastIndexOf(" ");
                    if (lastSpace != -1)
                    {
                        retVal = retVal.Substring(0, lastSpace);
                    }
                }

                retVal = retVal + cutOfString;
            }

            return retVal;
        }

        /// <summary>
        /// Truncate the middle of a string.
        /// ex: "Je suis le shazam!".TruncateMiddle(15) ==> "Je sui...shazam!"
        /// </summary>
        /// <param name="input">the input string that has to be truncated</param>
        /// <param name="limit">the maximum number of characters to be rendered (the "..." is also counted)</param>
        /// <returns>the truncate string or null if the input is any of null, Empty or Whitespace</returns>
        public static string TruncateMiddle(this string input, int limit)
        {
            if (input.IsNotSet())
            {
                return null;
            }

            var retVal = input;
            if (retVal.Length > limit && limit > 0)
            {
                int left, right;
                left = (limit / 2) - ("...".Length / 2);
                right = limit - left - ("...".Length / 2);

                if (left + right + "...".Length < limit)
                {
                    right++;
                }
                else if (left + right + "...".Length > limit)
                {
                    right--;
                }

                retVal = input.Substring(0, left);
                retVal += "...";
                retVal += input.Substring(input.Length - right, right);
            }

            return retVal;
        }
    }
}
