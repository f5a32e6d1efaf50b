/*
 * Adds a Left extension that returns at most the first length characters, so "/c".Left(7) is "/c".
 */
using System;

namespace EldaLix.Utils
{
    public static class Utils
    {
        public static string Left(this string str, int length)
        {
            return str.Substring(0, Math.Min(length, str.Length));
        }
    }
}
