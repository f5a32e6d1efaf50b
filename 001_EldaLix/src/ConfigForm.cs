using System;
using System.IO;
using System.Windows.Forms;
using EldaLix.Instillinger;

namespace EldaLix
{
    public partial class ConfigForm : Form
    {
        private const string InstillingerFil = "AlraVio Terapeut_Instillinger.mdb";
        private const string InstillingerMal = "AlraVio Terapeut_Instillinger_Mal.mdb";

        public ConfigForm()
        {
            InitializeComponent();
        }

        private void ConfigForm_Load(object sender, EventArgs e)
        {
            listBoxAccess.Items.AddRange(RegClass.HentAccessListe().ToArray());
            textBoxAccess.Text = InstillingerClass.Hent("EldaLix.ini", "access");
            if (AlraVioInstClass.EksistererFil(InstillingerFil, InstillingerMal))
            {
                textBoxDataFil.Text = AlraVioInstClass.HentDataFil(InstillingerFil);
            }
            else
            {
                textBoxDataFil.Enabled = false;
                buttonBlaDataFil.Enabled = false;
            }
        }

        private void listBoxAccess_SelectedIndexChanged(object sender, EventArgs e)
        {
            AccessProgr accessProgr = listBoxAccess.SelectedItem as AccessProgr;
            if (accessProgr != null)
            {
                textBoxAccess.Text = accessProgr.Kommandolinje;
            }
        }

        private void buttonBla_Click(object sender, EventArgs e)
        {
            if (openFileDialogAccess.ShowDialog(this) == DialogResult.OK)
            {
                textBoxAccess.Text = openFileDialogAccess.FileName;
            }
        }

        private void buttonBlaDataFil_Click(object sender, EventArgs e)
        {
            if (openFileDialogDataFil.ShowDialog(this) == DialogResult.OK)
            {
                textBoxDataFil.Text = openFileDialogDataFil.FileName;
            }
        }

        private void buttonStart_Click(object sender, EventArgs e)
        {
            string accessSti = textBoxAccess.Text.Trim();
            if (!File.Exists(accessSti))
            {
                MessageBox.Show("Kan ikke finne Access-programmet " + accessSti + ".", "Fil feil",
                  MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }
            InstillingerClass.Lagre("EldaLix.ini", "access", accessSti);
            if (textBoxDataFil.Enabled)
            {
                AlraVioInstClass.LagreDataFil(InstillingerFil, textBoxDataFil.Text.Trim());
            }
            Hide();
            Program.StartAlraVio();
            Close();
        }

        private void buttonAvbryt_Click(object sender, EventArgs e)
        {
            Close();
        }
    }
}
