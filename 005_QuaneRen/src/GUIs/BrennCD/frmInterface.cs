/*
 * Copies one main file and any extra files into a staging folder, calls SBBurn.Burn with the form
 * handle, and can eject the recorder drive. On load the form creates SBBurn and reads the drive
 * and staging paths from it; if any step fails, both the burn and eject buttons are disabled, so
 * the click handlers only run once both paths are set. Callers supply the files through SetFil and
 * AddFil before the user clicks burn.
 */
using System;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace QuaneRen.GUIs.BrennCD
{
    internal partial class frmInterface : Form
    {
        /// <summary>
        /// Assigned in the load handler; if its constructor throws, this stays null and the buttons
        /// that use it are disabled.
        /// </summary>
        private SBBurn _sbburn;

        #region Fields and properties

        /// <summary>
        /// Drive path read from SBBurn, e.g. "E:\"; the eject handler cuts it down to the bare
        /// letter.
        /// </summary>
        private string _cdDrive = "";
        /// <summary>
        /// File names are appended by plain concatenation, so "C:\Stage\" with "a.txt" gives
        /// "C:\Stage\a.txt"; the value needs a trailing separator for that to form a path inside
        /// the folder.
        /// </summary>
        private string _cdBurnPath = "";

        private string OppgFil = "";
        /// <summary>
        /// Duplicates are not filtered; every entry must exist before any copy starts.
        /// </summary>
        private List<string> ColOppgFil = new List<string>();

        /// <summary>
        /// Write-only; if never set, the path stays empty, File.Exists returns false, and burning
        /// stops at the first check.
        /// </summary>
        public string SetFil
        {
            set { OppgFil = value; }
        }

        public void AddFil(string value)
        {
            ColOppgFil.Add(value);
        }

        #endregion

        #region Constructor
        public frmInterface()
        {
            InitializeComponent();
        }
        #endregion

        #region Eventhandlers
        private void ButtonClose_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void ButtonEject_Click(object sender, EventArgs e)
        {
            string _DriveLetter = _cdDrive;
            // "E:\" becomes "E", the form the MCI commands below expect.
            _DriveLetter = _DriveLetter.Replace(@"\", "").Replace(":", "");
            OpenCdDoor(_DriveLetter);
        }

        private void ButtonBurn_Click(object sender, EventArgs e)
        {
            // All files are checked before anything is copied, so a missing file stops the burn
            // with nothing staged.
            if (!File.Exists(OppgFil))
            {
                LabelMelding.Text = "Oppgjørsfil (" + OppgFil + ") ikke funnet. Avbryter brenning.";
                LabelMelding.Visible = true;
                return;
            }
            foreach (string fil in ColOppgFil)
            {
                if (!File.Exists(fil))
                {
                    LabelMelding.Text = "Oppgjørsfil (" + fil + ") ikke funnet. Avbryter brenning.";
                    LabelMelding.Visible = true;
                    return;
                }
            }
            string _FilnavnNyDestinasjon = _cdBurnPath + Path.GetFileName(OppgFil);
            
            // Copy does not overwrite, so it throws if the staging area already holds a file of
            // the same name, including two extra files sharing a name; the message is shown.
            try
            {
                File.Copy(OppgFil, _FilnavnNyDestinasjon);

                foreach (string fil in ColOppgFil)
                {
                    string _FilnavnNyDestinasjon2 = _cdBurnPath + Path.GetFileName(fil);
                    File.Copy(fil, _FilnavnNyDestinasjon2);
                }

                // Burning runs only if the main file reached staging.
                if (File.Exists(_FilnavnNyDestinasjon))
                {
                    _sbburn.Burn(Handle);
                }
            }
            catch (Exception ex)
            {
                LabelMelding.Text = ex.Message;
                LabelMelding.Visible = true;
            }
            finally
            {
                // After Burn returns or a copy or burn fails, every file in the staging folder is
                // deleted, not only the ones copied here.
                var dir = new DirectoryInfo(_cdBurnPath);
                foreach (FileInfo fi in dir.GetFiles())
                {
                    File.Delete(fi.FullName);
                }
            }
        }


        /// <summary>
        /// Each failure branch returns early and leaves both burn and eject disabled; the no-drive
        /// branch reports on LabelStasjonFunnet instead of the message label.
        /// </summary>
        private void frmInterface_Load(object sender, EventArgs e)
        {
            lblVersjon.Text = @"Versjon " + Assembly.GetExecutingAssembly().GetName().Version;
            lblFramework.Text = @"Framework: " + Environment.Version;

            try
            {
                LabelCDstasjon.Text = "";
                _sbburn = new SBBurn();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
                LabelMelding.Text = ex.Message;
                LabelMelding.Visible = true;
                ButtonBurn.Enabled = false;
                ButtonEject.Enabled = false;
                return;
            }
            if (!_sbburn.SBHasRecordableDrive)
            {
                LabelStasjonFunnet.Text = @"CD-stasjon ikke funnet.";
                ButtonBurn.Enabled = false;
                ButtonEject.Enabled = false;
                return;
            }
            _cdDrive = _sbburn.SBRecorderDrivePath;
            LabelCDstasjon.Text = _cdDrive;
            if (_cdDrive.Trim().Length == 0)
            {
                LabelMelding.Text = "CD-stasjon ikke funnet. Avbryter brenning.";
                LabelMelding.Visible = true;
                ButtonBurn.Enabled = false;
                ButtonEject.Enabled = false;
                return;
            }
            // A null staging path becomes empty so the length check below catches it.
            _cdBurnPath = _sbburn.SbStageAreaFolderPath ?? "";
            if (_cdBurnPath.Trim().Length == 0)
            {
                LabelMelding.Text = "CD-stasjon brenneområde ikke funnet. Avbryter brenning.";
                LabelMelding.Visible = true;
                ButtonBurn.Enabled = false;
                ButtonEject.Enabled = false;
                return;
            }
        }
        #endregion


        [DllImport("winmm.dll", EntryPoint = "mciSendStringA")]
        private static extern int mciSendString(string lpstrCommand,
            string lpstrReturnString, int uReturnLength, Int32 hwndCallback);

        /// <summary>
        /// Uses the winmm MCI string interface: opens the drive under an alias built from the
        /// letter ("E" gives "cd_drive_E"), opens the door, then closes the alias. Return codes are
        /// ignored, so a failed eject reports nothing.
        /// </summary>
        private void OpenCdDoor(string _DriveLetter)
        {
            var _Cdrom = "cd_drive_" + _DriveLetter;
            mciSendString("open " + _DriveLetter + ": alias " + _Cdrom + " type cdaudio",
                                    null, 0, 0
                );
            mciSendString("Set " + _Cdrom + " Door Open", null, 0, 0);
            mciSendString("close " + _Cdrom, null, 0, 0);
        }
    }
}
