using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Windows.Forms;
using Microsoft.Win32;

namespace EldaLix.Instillinger
{
    static class RegClass
    {
        private const string OfficeNokkel = @"SOFTWARE\Microsoft\Office";

        internal static List<AccessProgr> HentAccessListe()
        {
            List<AccessProgr> accessListe = new List<AccessProgr>();
            try
            {
                using (RegistryKey officeKey = Registry.LocalMachine.OpenSubKey(OfficeNokkel))
                {
                    if (officeKey == null) { return (accessListe); }
                    foreach (string versjon in officeKey.GetSubKeyNames())
                    {
                        using (RegistryKey rotKey = officeKey.OpenSubKey(versjon + @"\Access\InstallRoot"))
                        {
                            object mappe = rotKey == null ? null : rotKey.GetValue("Path");
                            if (mappe == null) { continue; }
                            string accessFil = Path.Combine(mappe.ToString(), "MSACCESS.EXE");
                            if (File.Exists(accessFil))
                            {
                                accessListe.Add(new AccessProgr(versjon, accessFil));
                            }
                        }
                    }
                }
            }
            catch (Exception feil)
            {
                MessageBox.Show(feil.Message, "Hent Access Feil", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            return (accessListe);
        }

        internal static void DeaktiverSikkerhetsVarsel(string officeVersjon)
        {
            try
            {
                using (RegistryKey sikkerhetKey = Registry.CurrentUser.CreateSubKey(@"Software\Microsoft\Office\" + officeVersjon + @"\Access\Security"))
                {
                    // Access 2003 and older keep the macro security level in Level, Access 2007 and newer in VBAWarnings.
                    if (double.Parse(officeVersjon, CultureInfo.InvariantCulture) < 12)
                    {
                        sikkerhetKey.SetValue("Level", 1, RegistryValueKind.DWord);
                    }
                    else
                    {
                        sikkerhetKey.SetValue("VBAWarnings", 1, RegistryValueKind.DWord);
                    }
                }
            }
            catch (Exception feil)
            {
                MessageBox.Show(feil.Message, "Sikkerhetsvarsel Feil", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }
    }
}
