/*
 * Parses a string into a decimal, tolerating spaces and different number formats.
 */
namespace QuaneRen.Extensions.Converters {
    using System;

    internal static class MyConverters {
        /// <summary>
        /// Null or blank input returns 0. Otherwise spaces are removed and the string is parsed
        /// with the current culture, then with en-US, then with nb-NO, moving on each time the
        /// result is still 0. A parse error counts as 0, so invalid input and "0" both return 0.
        /// </summary>
        public static decimal ToDecimal(this string value) {
            if (string.IsNullOrWhiteSpace(value)) {
                return 0;
            }

            decimal retVal;
            string newStr = value.Replace(" ", "").Trim();

            try {
                retVal = Convert.ToDecimal(newStr);
            } catch (Exception) {
                retVal = 0;
            }

            try {
                if (retVal == 0) {
                    retVal = Convert.ToDecimal(newStr, new System.Globalization.CultureInfo("en-US"));
                }
            } catch (Exception) {
                retVal = 0;
            }

            try {
                if (retVal == 0) {
                    retVal = Convert.ToDecimal(newStr, new System.Globalization.CultureInfo("nb-NO"));
                }
            } catch (Exception) {
                retVal = 0;
            }

            return retVal;
        }
    }
}
