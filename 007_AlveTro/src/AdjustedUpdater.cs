/*
 * Runs as a tray-icon application that watches for a newer program version. Kontroller builds the
 * icon and its menu, then starts a background thread that waits 30 seconds and afterwards polls at
 * the configured interval. Each poll uses Versjon to compare a version string downloaded from the
 * configured address with one read from versjon.txt beside the executable. When the remote version
 * is higher, a balloon tip is posted to the UI thread, and clicking it or the icon opens
 * MessageWindow. Saving settings restarts the polling thread, and exiting aborts it and joins it
 * before the application closes.
 */
using System;
using System.Diagnostics;
using Microsoft.Win32;
using System.IO;
using System.Net;
using System.Threading;
using System.Windows.Forms;
using System.Text;


namespace AlveTro
{
    static class Versjon
    {
	   
       /// <summary>
       /// Read on every access, so a changed address applies to the next download without a
       /// restart.
       /// </summary>
       static string getVersjonAPIAdress { get { return AlveTro.Properties.Settings.Default.VersjonAdresse; } }
       
       internal static bool NyVersjonTilgjengelig()
        {
            // The remote version is the first argument, so the result is true only when the remote
            // version is strictly higher. If both reads fail, each returns "5.16", they compare
            // equal, and no balloon appears.
            if (SammenlignDeler(HentVersjon(), HentLokalVersjon()) > 0)
            {
                return true;
            }

            return false;
        }

       /// <summary>
       /// Compares dotted versions numerically, part by part. The shorter list is padded with 0,
       /// and a part that fails to parse also counts as 0. For example, "5.9" against "5.16" gives
       /// 5=5 and then 9&lt;16, so the result is -1, while "5.16" against "5.16.0" gives 0.
       /// </summary>
       internal static int SammenlignDeler(string a, string b)
       {
           string[] x = a.Trim().Split('.');
           string[] y = b.Trim().Split('.');
           for (int i = 0; i < Math.Max(x.Length, y.Length); i++)
           {
               int p = 0, q = 0;
               if (i < x.Length) int.TryParse(x[i], out p);
               if (i < y.Length) int.TryParse(y[i], out q);
               // The first part that differs decides the result, and CompareTo supplies its sign.
               if (p != q) return p.CompareTo(q);
           }
           return 0;
       }

       internal static bool SammenlignVersjon(double versjon)
       {
           if (ConvVersjon(HentVersjon()) > versjon)
           {
               return true;
           }

           return false;
       }

       /// <summary>
       /// The whole string is parsed as one number, so "5.16" becomes 5.16 and is smaller than 5.9.
       /// A string with two dots, such as "5.16.1", fails to parse and gives 0.
       /// </summary>
       internal static double ConvVersjon(string ver)
       {
           double res = 0;
           // Fixes '.' as the decimal separator, whatever culture the machine uses.
           System.Globalization.CultureInfo us = new System.Globalization.CultureInfo("en-US", true);
           double.TryParse(ver, System.Globalization.NumberStyles.Any, us.NumberFormat, out res);

           return res;
       }

       internal static string HentVersjon()
       {
           // Returned unchanged when the download throws.
           string txt = "5.16";

           try
           {
               using (var net = new WebClient())
               {
                   net.Headers[HttpRequestHeader.ContentType] = "application/json";
                   net.Headers[HttpRequestHeader.ContentEncoding] = "utf-8";
                   net.Encoding = Encoding.UTF8;
                   // Strips quotes, so a JSON string body of "5.17" with quotes yields 5.17.
                   txt = net.DownloadString(getVersjonAPIAdress).Replace("\"", "").Trim();
               }
           }
           catch (WebException) { }
           catch (Exception ex)
           {
               // Network failures are swallowed silently above, while any other error shows a box.
               // Because this runs on the polling thread, that box is shown from there.
               MessageBox.Show("En feil oppsto (8): " + ex);
           }

           return txt;
       }

       internal static string HentLokalVersjon()
       {
           string txt = "5.16";

           try
           {
               // Trailing separators are trimmed so that exactly one separator joins the folder
               // and the file name.
               string alravioBin = Path.GetDirectoryName(Application.ExecutablePath).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar);
               string file = alravioBin + Path.DirectorySeparatorChar + "versjon.txt";

               if (File.Exists(file))
               {
                   string fileText = File.ReadAllText(file);
                   // Removes every space and every lowercase 'v', so "v 5.16" becomes "5.16".
                   txt = fileText.Replace(" ", "").Replace("v", "");
               }
           }
           catch (Exception ex)
           {
               MessageBox.Show("En feil oppsto (9): " + ex.Message);
           }

           return txt;
       }

    }

    /// <summary>
    /// Keeps the process running without a main form, with the tray icon as the only visible entry
    /// point.
    /// </summary>
    class Kontroller : ApplicationContext
    {
        /// <summary>
        /// Replaced when settings are saved with OK, and aborted on exit.
        /// </summary>
        private Thread _thread;
        // Mono: a balloon is a window of the thread that shows it, drawn and clicked only where a message loop runs
        // (on Windows the shell draws it); Notify shows it on the thread that runs Application.Run.
        private SynchronizationContext ui = new WindowsFormsSynchronizationContext();
		private NotifyIcon notifyIcon = new NotifyIcon();
		private Configuration configWindow = new Configuration();
		private MessageWindow messageWindow = new MessageWindow();

        public Kontroller() 
        {
			MenuItem settingsItem = new MenuItem("Innstillinger", new EventHandler(ShowConfig));
			MenuItem updateItem = new MenuItem("Last ned siste versjon", new EventHandler(ShowMessage));
			MenuItem fjernHjelp = new MenuItem("Fjernhjelp", new EventHandler(ShowFjernhjelp));
			MenuItem killAccess = new MenuItem("Steng MSACCESS", new EventHandler(KillAccess));
			MenuItem split1 = new MenuItem("-");
			MenuItem split2 = new MenuItem("-");
			MenuItem exitItem = new MenuItem("Avslutt", new EventHandler(Exit));
            // Replaces the instance created by the field initializer.
            messageWindow = new MessageWindow();
            messageWindow.Visible = false;
			notifyIcon.Icon = AlveTro.Properties.Resources.a1;
			notifyIcon.DoubleClick += ShowMessage;
			notifyIcon.Click += ShowMessage;
			notifyIcon.BalloonTipClicked += ShowMessage;
            notifyIcon.ContextMenu = new ContextMenu(new MenuItem[]{ settingsItem, updateItem, fjernHjelp, split1, killAccess, split2, exitItem});
            notifyIcon.Visible = true;
            notifyIcon.Text = "AlraVio";
            // Polling on a separate thread keeps its sleeps and downloads off the message loop.
            _thread = new Thread(Notify);
            _thread.Start();
        }

        private void Notify()
        {
            try
            {
                System.Threading.Thread.Sleep(30000);

                while (true)
                {
                    // Skips the check while checking is switched off, while the message window has
                    // been disposed, is held open, or is downloading.
                    if (AlveTro.Properties.Settings.Default.Sjekk && !messageWindow.IsDisposed && !messageWindow.DoNotClose && !messageWindow.LasterNed)
                    {
                        if (Versjon.NyVersjonTilgjengelig())
                        {
                            // A second request, made only to put the version number in the balloon
                            // title.
                            string versjon = Versjon.HentVersjon();

                            notifyIcon.BalloonTipText = "En ny versjon av AlraVio Terapeut ligger klar til nedlasting. Trykk her for å laste denne ned.";
                            notifyIcon.BalloonTipTitle = "AlraVio Terapeut versjon " + versjon + ".";
                            // The balloon text is set from this thread, but showing the balloon is
                            // posted to the Application.Run thread.
                            ui.Post(delegate { notifyIcon.ShowBalloonTip(25000); }, null);
                        }
                    }

                    // Intervall is measured in seconds.
                    System.Threading.Thread.Sleep(AlveTro.Properties.Settings.Default.Intervall * 1000);
                }
            }
            catch (ThreadAbortException) { }
            catch (Exception ex)
            {
                MessageBox.Show("En feil oppsto (2): " + ex);
            }
        }

        /// <summary>
        /// Three cases: a visible window is only brought forward; a disposed window is replaced by
        /// a new one; a hidden window is made visible again. The last two cases also hand the
        /// window the tray icon.
        /// </summary>
        public void ShowMessage(object sender, EventArgs e) 
        {
            if (messageWindow.Visible)
            {
                messageWindow.Focus();
                messageWindow.ShowMe();
                return;
            }
            else if (messageWindow.IsDisposed)
            {
                messageWindow = new MessageWindow();
                messageWindow.Show();
            }
            else
            {
                messageWindow.Visible = true;
            }


            messageWindow.notifyIcon = notifyIcon;
            messageWindow.Focus();
            messageWindow.ShowMe();            
		}

        private void ShowConfig(object sender, EventArgs e) 
        { 
			if (configWindow.Visible)
			{
				configWindow.Focus();
			}
			else
			{
				// Blocks until the dialog closes, so the DialogResult check below sees the
				// dialog's outcome.
				configWindow.ShowDialog();
			}

            if (configWindow.DialogResult == DialogResult.OK)
            {
                // Restarting the thread applies the new Sjekk and Intervall values, and it also
                // restarts the initial 30-second wait.
                if (_thread.IsAlive)
                {
                    _thread.Abort();
                }

                _thread = new Thread(Notify);
                _thread.Start();
            }
		}

        private void ShowFjernhjelp(object sender, EventArgs e)
        {
            // The executable is expected in the TVQS subfolder of the program folder; if starting
            // it fails, an error box is shown.
            string start = Path.GetDirectoryName(Application.ExecutablePath).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) + Path.DirectorySeparatorChar + "TVQS" + Path.DirectorySeparatorChar + "TeamViewerQS_no.exe";
            
            try
            {
                Process.Start(start);
            }
            catch (Exception ex)
            {
                MessageBox.Show("En feil oppsto (1): " + ex.Message);
            }
        }

        private void Exit(object sender, EventArgs e) 
        {
			// The icon is hidden first so that it does not linger in the tray after exit.
			notifyIcon.Visible = false;

			if (!messageWindow.IsDisposed)
			{
				messageWindow.Dispose();
			}


			if (_thread != null)
			{
				_thread.Abort();
				// Join waits for the aborted polling thread to end before the message loop is shut
				// down.
				_thread.Join();
			}
			Application.Exit();
		}

        /// <summary>
        /// Runs only after the user confirms. It then kills every process whose name matches
        /// exactly, and the first exception stops the loop, so later matches are left running.
        /// </summary>
        private void KillAccess(object sender, EventArgs e)
        {
            if (MessageBox.Show("Dette vil avslutte alle åpne instanser av MSACCESS. Du vil ikke få en forespørsel om å lagre de siste endringer." + Environment.NewLine + Environment.NewLine + "Er du sikker på at du ønsker å avslutte MSACCESS?", "Avslutte MSACCESS?", MessageBoxButtons.OKCancel) == DialogResult.OK)
            {
                try
                {
                    foreach (Process proc in Process.GetProcesses())
                    {
                        if (proc.ProcessName == "MSACCESS")
                        {
                            proc.Kill();
                        }
                    }
                }
                catch (Exception ex)
                {
                    MessageBox.Show("En feil oppsto (5): " + ex.Message);
                }
            }
        }
    }
}
