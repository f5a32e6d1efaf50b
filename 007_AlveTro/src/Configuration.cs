using System;
using System.Windows.Forms;
using Microsoft.Win32;

namespace AlveTro
{
    /// <summary>
    /// Innstillinger: whether and how often to look for a new version, and whether to start with Windows (the user's
    /// Run key). Kontroller keeps one instance and shows it again; "Lagre" saves and answers OK.
    /// </summary>
    public partial class Configuration : Form
    {
        const string runNokkel = @"Software\Microsoft\Windows\CurrentVersion\Run";
        const string runNavn = "AlveTro";

        public Configuration()
        {
            InitializeComponent();
        }

        protected override void OnVisibleChanged(EventArgs e)
        {
            if (Visible)
            {
                chkSjekk.Checked = Properties.Settings.Default.Sjekk;
                numIntervall.Value = Math.Max(numIntervall.Minimum, Math.Min(numIntervall.Maximum, Properties.Settings.Default.Intervall));
                chkStartMedWindows.Checked = Properties.Settings.Default.StartMedWindows;
            }
            base.OnVisibleChanged(e);
        }

        private void btnLagre_Click(object sender, EventArgs e)
        {
            Properties.Settings.Default.Sjekk = chkSjekk.Checked;
            Properties.Settings.Default.Intervall = (int)numIntervall.Value;
            Properties.Settings.Default.StartMedWindows = chkStartMedWindows.Checked;
            Properties.Settings.Default.Save();

            try
            {
                using (RegistryKey run = Registry.CurrentUser.CreateSubKey(runNokkel))
                {
                    if (chkStartMedWindows.Checked)
                    {
                        run.SetValue(runNavn, "\"" + Application.ExecutablePath + "\"");
                    }
                    else
                    {
                        run.DeleteValue(runNavn, false);
                    }
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("En feil oppsto (6): " + ex.Message);
            }

            DialogResult = DialogResult.OK;
        }
    }
}
