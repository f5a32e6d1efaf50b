/*
 * Entry point of a launcher that opens EldaLix.mde in a Microsoft Access runtime session. Main
 * chooses an action for each command-line argument: /config opens ConfigForm, /access=path stores
 * that path and launches, and anything else launches directly. StartAlraVio takes the Access
 * executable from EldaLix.ini or, failing that, from the single copy RegClass reports. It calls
 * RegClass.DeaktiverSikkerhetsVarsel with a version taken from that executable, checks that
 * EldaLix.mde and grp.bak are in the program folder, and starts the process with them.
 */
using System;
using EldaLix.Instillinger;
using System.IO;
using System.Diagnostics;
using System.Windows.Forms;
using System.Collections.Generic;

using System.Linq;
using EldaLix.Utils;

namespace EldaLix {
    static class Program 
    {
        /// <summary>
        /// The main entry point for the application.
        /// </summary>
        [STAThread]
        static void Main(string[] args)
        {
            // Each argument is handled in turn, so several arguments run several actions. Only the
            // first seven characters are compared, which lets /access=... match the /access case.
            // The comparison is case-sensitive, and shorter arguments go to the default.
            if (args != null && args.Count() > 0)
            {
                string testString;
                foreach (string kommandolinje in args)
                {
                    testString = kommandolinje;
                    if (testString.Length > 6) { testString = testString.Left(7); };
                    switch (testString)
                    {
                        case "/config":
                            Application.EnableVisualStyles();
                            Application.SetCompatibleTextRenderingDefault(false);
                            Application.Run(new ConfigForm());
                            break;
                        case "/access":
                            if (AlraVioInstClass.AnalyserAccessArg(kommandolinje))
                            {
                                StartAlraVio();
                            }
                            else
                            {
                                Application.EnableVisualStyles();
                                Application.SetCompatibleTextRenderingDefault(false);
                                Application.Run(new ConfigForm());
                            }
                            break;
                        default:
                            StartAlraVio();
                            break;
                    }
                }
            }
            else
            {
                StartAlraVio();
            }
        }

        /// <summary>
        /// Opens ConfigForm when no stored path names an existing file and RegClass does not report
        /// exactly one Access program. When it reports exactly one, that path is saved to
        /// EldaLix.ini so later starts skip this lookup.
        /// </summary>
        internal static void StartAlraVio()
        {
            string accessSti = InstillingerClass.Hent("EldaLix.ini", "access");
            if (accessSti.Length == 0 || !File.Exists(accessSti))
            {
                List<AccessProgr> AccessPrList = RegClass.HentAccessListe();
                if (AccessPrList.Count == 1)
                {
                    accessSti = AccessPrList[0].Kommandolinje;
                    InstillingerClass.Lagre("EldaLix.ini", "access", accessSti);
                }
                else
                {
                    Application.EnableVisualStyles();
                    Application.SetCompatibleTextRenderingDefault(false);
                    Application.Run(new ConfigForm());
                    return;
                }
            }

            FileVersionInfo DBVers = FileVersionInfo.GetVersionInfo(accessSti);
            string DBVersNr = DBVers.ProductVersion.Trim();

            // The first two characters of ProductVersion pick the version string. For example,
            // 14.0.7015.1000 gives 14 and passes 14.0, while 9.0.x gives "9." and passes 9.0. Any
            // other prefix, or a version of two characters or fewer, skips the call.
            if (DBVersNr.Length > 2)
            {
                switch (DBVersNr.Left(2))
                {
                    case "9.":
                        RegClass.DeaktiverSikkerhetsVarsel("9.0");
                        break;
                    case "10":
                        RegClass.DeaktiverSikkerhetsVarsel("10.0");
                        break;
                    case "11":
                        RegClass.DeaktiverSikkerhetsVarsel("11.0");
                        break;
                    case "12":
                        RegClass.DeaktiverSikkerhetsVarsel("12.0");
                        break;
                    case "14":
                        RegClass.DeaktiverSikkerhetsVarsel("14.0");
                        break;
                    case "15":
                        RegClass.DeaktiverSikkerhetsVarsel("15.0");
                        break;
                    default:
                        break;
                }
            }
            
            string mdeFil = AktivKatalog + "EldaLix.mde";

            if (!File.Exists(mdeFil))
            {
                MessageBox.Show("Kan ikke finne EldaLix.mde i gjeldende mappe.", "Fil feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            string mdwFil = AktivKatalog + "grp.bak";

            if (!File.Exists(mdwFil))
            {
                MessageBox.Show("Kan ikke finne grp.bak i gjeldende mappe.", "Fil feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }

            // Paths are quoted so folders containing spaces stay intact. /wrkgrp names grp.bak as
            // the workgroup file, followed by the /runtime, /user and /pwd switches.
            string parameterArg = "\"" + mdeFil + "\" /wrkgrp \"" + mdwFil + "\" /runtime /user ACCESS_USER /pwd ACCESS_PASSWORD";

            try
            {
                // If the process fails to start, the error is shown in a message box and the
                // method returns normally.
                Process.Start(accessSti, parameterArg);
            }
            catch (Exception feil)
            {
                MessageBox.Show(feil.Message, "Fil feil", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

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
