/*
 * Reads and writes key=value settings in a text file in the program folder. Hent and Lagre both
 * load the whole file through FilInnhold. Lagre then rewrites the file in full with the text
 * SetKeyValue builds, and keys are matched without regard to case.
 */
using System;
using System.IO;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace EldaLix.Instillinger
{
    static class InstillingerClass
    {
        internal static string Hent(string filNavn, string key)
        {
            string fil = AktivKatalog + filNavn;
            string innhold = FilInnhold(fil);
            return (HentKeyValue(innhold, key));
        }

        /// <summary>
        /// A missing file reads as empty, so the first save creates the file holding only this key.
        /// </summary>
        internal static void Lagre(string filNavn, string key, string value)
        {
            string fil = AktivKatalog + filNavn;
            string innhold = FilInnhold(fil);
            string nyInnhold = SetKeyValue(innhold, key, value);
            try
            {
                StreamWriter sw = new StreamWriter(fil, false);
                sw.WriteLine(nyInnhold);
                sw.Close();
            }
            catch (Exception feil)
            {
                MessageBox.Show(feil.Message, "Lagre Instilling Feil", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

        private static string HentKeyValue(string innhold, string key)
        {
            string[] tekst = Regex.Split(innhold, Environment.NewLine);
            foreach (string line in tekst)
            {
                string[] keyLine = Regex.Split(line, "=");
                // An empty key never matches, so in that case the method returns string.Empty.
                if (keyLine[0].ToLower() == key.ToLower() && key.Length > 0)
                {
                    return keyLine[1];
                }
            }
            return (string.Empty);
        }

        /// <summary>
        /// Example: "Access=a" + NewLine + "x=1" with key access and value b gives "access=b" +
        /// NewLine + "x=1". Every matching line is rewritten using the caller's spelling of the
        /// key, and a key that is absent is appended at the end. Empty content splits into a single
        /// empty line, which adds nothing, so the result is just key=value.
        /// </summary>
        private static string SetKeyValue(string innhold, string key, string value)
        {
            string nyInnhold = string.Empty;
            bool nokkelFinnes = false;
            string[] tekst = Regex.Split(innhold, Environment.NewLine);
            foreach (string line in tekst)
            {
                string[] keyLine = Regex.Split(line, "=");
                if (keyLine[0].ToLower() == key.ToLower() && key.Length > 0)
                {
                    if (nyInnhold.Length > 0) { nyInnhold += Environment.NewLine; }
                    nyInnhold += key + "=" + value;
                    nokkelFinnes = true;
                }
                else
                {
                    if (nyInnhold.Length > 0) { nyInnhold += Environment.NewLine; }
                    nyInnhold += line;
                }
            }
            if (!nokkelFinnes)
            {
                if (nyInnhold.Length > 0) { nyInnhold += Environment.NewLine; }
                nyInnhold += key + "=" + value;
            }
            return nyInnhold;
        }

        /// <summary>
        /// Returns an empty string when the file is missing or cannot be read, after showing the
        /// error.
        /// </summary>
        private static string FilInnhold(string fil)
        {
            string innhold = string.Empty;
            try
            {
                if (File.Exists(fil))
                {
                    StreamReader sr = new StreamReader(fil);
                    innhold = sr.ReadToEnd();
                    sr.Close();
                }
            }
            catch (Exception feil)
            {
                MessageBox.Show(feil.Message, "Laste Instilling Feil", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            return (innhold);
        }

        /// <summary>
        /// Uses the same folder rule as the other classes: the executable's directory plus one
        /// separator.
        /// </summary>
        private static string AktivKatalog
        {
            get
            {
                return Path.GetDirectoryName(Application.ExecutablePath).TrimEnd(Path.DirectorySeparatorChar,
                  Path.AltDirectorySeparatorChar) + Path.DirectorySeparatorChar;
            }
        }
    }
}
