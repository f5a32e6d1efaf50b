/*
 * Wraps a COM disc-burning object. The constructor creates the COM object, asks whether a
 * recordable drive exists, reads its drive letter only in that case, and looks up the shell's CD
 * burn staging folder. These results are exposed through read-only properties. Burn passes a
 * window handle to the COM object and casts its numeric result to ImapiErrorValues, and Dispose
 * releases the COM object once.
 */
namespace QuaneRen.GUIs.BrennCD {
    using System;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;

    internal class SBBurn {
        /// <summary>
        /// Created by CreateInterface; Dispose releases it and sets it to null.
        /// </summary>
        private ICDBurn SBICDBurn;

        /// <summary>
        /// Set by Dispose so that a repeated call returns at once.
        /// </summary>
        private bool SBDisposedVal;

        private bool SBRecordableDrive;

        /// <summary>
        /// Stays null when no recordable drive was reported.
        /// </summary>
        private string SBriveLetter;

        private string SBStageFolder;

        [System.Runtime.InteropServices.DllImport("shell32.dll", EntryPoint = "SHGetFolderPathW", CallingConvention = System.Runtime.InteropServices.CallingConvention.StdCall)]
        private static extern bool SHGetFolderPath(
        int hWnd, 
        int nFolder, 
        int nToken, 
        int dwFlags, 
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)] string lpszPath);

        /// <summary>
        /// The interface must exist first, because SBRecorderAvailable returns false when it is
        /// null. SBRecordableDrive must be set before SBGetDriveLetter runs, because that method
        /// reads it through SBHasRecordableDrive.
        /// </summary>
        public SBBurn() {
            if (!this.CreateInterface()) {
                throw new System.Exception("Cannot Create ICDBurn Interface");
            }

            this.SBRecordableDrive = this.SBRecorderAvailable();
            if (this.SBRecordableDrive) {
                this.SBriveLetter = this.SBGetDriveLetter();
            }

            this.SBStageFolder = this.GetBurnStagingAreaFolder();
        }

        /// <summary>
        /// When disposing is false, the COM object is not released and only the flag is set.
        /// </summary>
        private protected void Dispose(bool disposing) {
            if (this.SBDisposedVal)
                return;
            if (disposing) {
                if (this.SBICDBurn != null) {
                    // Lowers the runtime callable wrapper's reference count to zero instead of
                    // decrementing it once.
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(this.SBICDBurn);
                    this.SBICDBurn = null;
                }
            }

            this.SBDisposedVal = true;
        }

        public bool SBHasRecordableDrive { get { return this.SBRecordableDrive; } }

        public string SBRecorderDrivePath { get { return this.SBriveLetter; } } 

        public string SbStageAreaFolderPath { get { return this.SBStageFolder; } }

        public ImapiErrorValues Burn(System.IntPtr h) {
            return (ImapiErrorValues)this.SBICDBurn.SBBurn(h);
        }

        private bool CreateInterface() {
            Guid CLSID_MsftDiscMaster2 = new Guid("FBEB8A05-BEEE-4442-804e-409d6c4515e9");
            Guid CLSID_MsftDiscRecorder2 = new Guid("3d73a659-e5d0-4d42-afc0-5121ba425c8d");

            // The COM class is looked up by CLSID, and a null type raises an exception before any
            // instance is created.
            Type tbursttype = Type.GetTypeFromCLSID(CLSID_MsftDiscMaster2);
            if (tbursttype == null) {
                throw new System.Exception("Operating System Not Supported");
            }
            object bursttypeobject = null;
            bursttypeobject = System.Activator.CreateInstance(tbursttype);
            this.SBICDBurn = (ICDBurn)bursttypeobject;
            bursttypeobject = null;
            if (this.SBICDBurn != null) {
                return true;
            }

            MessageBox.Show("Cannot Create Interface");
            return false;
        }

        public bool SBRecorderAvailable() {
            if (this.SBICDBurn == null)
                return false;
            int recavailable = 0;
            int result;

            // The COM call writes the flag through the ref argument, and any non-zero value is
            // returned as true.
            this.SBICDBurn.SBRecordableDrivePresent(ref recavailable);

            result = Convert.ToInt32(recavailable);

            return Convert.ToBoolean(result);
        }

        private string SBGetDriveLetter() {
            string retval;
            // A four-character buffer is passed with the length 4.
            retval = "    ";
            uint result;

            if (!this.SBHasRecordableDrive) {
                retval = "No Available Drive";
                return retval;
            }
            if (this.SBICDBurn == null) {
                throw new System.Exception("ICDBurn is nothing!");
            }
            result = this.SBICDBurn.GetRecorderDriveLetter(retval, 4);
            // Any non-zero result is treated as an error, and its ImapiErrorValues name is put in
            // the exception message.
            if (result != 0) {
                ImapiErrorValues err = (ImapiErrorValues)result;
                throw new System.Exception("Error Returned By IMAPI " + err.ToString());
            }
            // new char[1] holds a single '\0', so trailing NUL characters are trimmed.
            retval = retval.TrimEnd(new char[1]);
            return retval;
        }

        private string GetBurnStagingAreaFolder() {
            OperatingSystem osInfo = Environment.OSVersion;
            // Pads a single space to 260 characters, the Windows MAX_PATH length, to serve as the
            // path buffer.
            string retval = string.Format("{0,260}", " ");
            if (osInfo.Platform != PlatformID.Win32NT & osInfo.Version.Major < 5 & osInfo.Version.Minor < 1) {
                throw new System.Exception("Unsupported Operating System");
            } else {
                if (!SBBurn.SHGetFolderPath(0, SBTypes.CSIDL_CDBURN_AREA, 0, SBTypes.SHGFP_TYPE_CURRENT, retval)) {
                    // Removes the padding, drops the last character, and appends a backslash to
                    // form the folder path.
                    retval = retval.Trim();
                    retval = retval.Substring(0, retval.Length - 1);
                    this.SBStageFolder = retval + @"\";
                }
            }
            // Returns null when the branch above does not assign SBStageFolder.
            return this.SBStageFolder;
        }
    }

    internal static class SBTypes {
        /// <summary>
        /// CSIDL_CDBURN_AREA is the shell folder id of the CD burn staging area, and
        /// SHGFP_TYPE_CURRENT asks SHGetFolderPath for the folder's current path.
        /// </summary>
        internal const int CSIDL_CDBURN_AREA = 0x3B;
        internal const int SHGFP_TYPE_CURRENT = 0;
    }
}
