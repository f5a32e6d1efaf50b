/*
 * Brings the windows of running processes to the top of the Z order through the user32
 * SetWindowPos call, finding them by process name or by process ID. Both methods return "" on
 * success and the exception message plus inner exception text on failure.
 */
using System;
using System.Diagnostics;
using System.Runtime.InteropServices;

namespace QuaneRen.Utilities.Application
{
    public class Focus
    {
        /// <summary>
        /// Bruker Windows API for å flytte applikasjonen øverst i applikasjons bildet.
        /// Applikasjonen flyttes bare til forgrunnen. Ikke til et bestemt punkt av skjermen.
        /// 
        /// ProcessName er applikasjonsnavnet uten .exe tillegg.
        /// </summary>
        public static string GiveAppTheFocus(string processName)
        {  
            string retur = "";
            try
            {
                foreach (Process prc in Process.GetProcessesByName(processName))
                {
                    // A zero insert-after handle places the window at the top, while the
                    // NOSIZE|NOMOVE flags keep its size and position. Each process with the name
                    // is handled in turn, and when no process matches, nothing happens and "" is
                    // returned.
                    SetWindowPos(prc.MainWindowHandle, new IntPtr(0), 0, 0, 0, 0, 0x0001 | 0x0002);
                }
            }
            catch (Exception e)
            {
                retur = e.Message + Environment.NewLine + e.InnerException;
            }
            return retur;
        }

        private const UInt32 SWP_NOSIZE = 0x0001;
        private const UInt32 SWP_NOMOVE = 0x0002;

        [DllImport("user32.dll")]
        static extern bool SetWindowPos(IntPtr hWnd, IntPtr hWndInsertAfter, int x, int y, int cx, int cy, UInt32 uFlags);

        public static string GiveSpecifiedAppTheFocus(int processID)
        {
            string retur = "";
            try
            {
                // GetProcessById throws for an unknown or exited ID, and that exception is caught
                // below and returned as text.
                Process process = Process.GetProcessById(processID);
                SetWindowPos(process.MainWindowHandle, new IntPtr(0), 0, 0, 0, 0, SWP_NOMOVE | SWP_NOSIZE);
            }
            catch (Exception e)
            {
                retur = e.Message + Environment.NewLine + e.InnerException;
            }
            return retur;
        }
    }
}
