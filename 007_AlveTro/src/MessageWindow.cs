using System;
using System.ComponentModel;
using System.IO;
using System.Net;
using System.Windows.Forms;

namespace AlveTro
{
    /// <summary>
    /// "Last ned siste versjon": shows the installed version and the newest one, and downloads the newest version's
    /// installer from the same host as the version (the version address and "/installasjon") into the user's Downloads
    /// folder. While it is shown (DoNotClose) or downloading (LasterNed) Kontroller shows no balloon; closing it hides it.
    /// </summary>
    public partial class MessageWindow : Form
    {
        public NotifyIcon notifyIcon;
        public bool DoNotClose;
        public bool LasterNed;
        private string sisteVersjon;

        public MessageWindow()
        {
            InitializeComponent();
        }

        public void ShowMe()
        {
            string lokalVersjon = Versjon.HentLokalVersjon();
            sisteVersjon = Versjon.HentVersjon();
            lblInstallert.Text = "Installert versjon: " + lokalVersjon;
            lblSiste.Text = "Siste versjon: " + sisteVersjon;

            bool nyVersjon = Versjon.SammenlignDeler(sisteVersjon, lokalVersjon) > 0;
            if (!LasterNed)
            {
                lblStatus.Text = nyVersjon ? "En ny versjon av AlraVio Terapeut ligger klar til nedlasting." : "Du har siste versjon av AlraVio Terapeut.";
            }
            btnLastNed.Enabled = nyVersjon && !LasterNed;

            DoNotClose = true;
            Show();
            Activate();
        }

        private void btnLastNed_Click(object sender, EventArgs e)
        {
            string mappe = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads");
            string fil = Path.Combine(mappe, "AlraVioTerapeut_" + sisteVersjon + ".exe");
            string adresse = Properties.Settings.Default.VersjonAdresse.TrimEnd('/') + "/installasjon";

            LasterNed = true;
            btnLastNed.Enabled = false;
            lblStatus.Text = "Laster ned versjon " + sisteVersjon + "...";

            try
            {
                Directory.CreateDirectory(mappe);
                WebClient net = new WebClient();
                net.DownloadFileCompleted += delegate(object s, AsyncCompletedEventArgs ev)
                {
                    net.Dispose();
                    LasterNed = false;
                    if (ev.Error != null)
                    {
                        lblStatus.Text = "En feil oppsto (3): " + ev.Error.Message;
                        btnLastNed.Enabled = true;
                        return;
                    }

                    lblStatus.Text = "Lastet ned til " + fil;
                    if (notifyIcon != null)
                    {
                        notifyIcon.ShowBalloonTip(10000, "AlraVio Terapeut versjon " + sisteVersjon + ".", "Lastet ned til " + fil, ToolTipIcon.Info);
                    }
                };
                net.DownloadFileAsync(new Uri(adresse), fil);
            }
            catch (Exception ex)
            {
                LasterNed = false;
                lblStatus.Text = "En feil oppsto (3): " + ex.Message;
            }
        }

        private void btnLukk_Click(object sender, EventArgs e)
        {
            Close();
        }

        protected override void OnFormClosing(FormClosingEventArgs e)
        {
            if (e.CloseReason == CloseReason.UserClosing)
            {
                e.Cancel = true;
                if (!LasterNed)
                {
                    DoNotClose = false;
                    Hide();
                }
            }
            base.OnFormClosing(e);
        }
    }
}
