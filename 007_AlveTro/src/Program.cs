using System;
using System.Windows.Forms;

namespace AlveTro
{
    static class Program
    {
        /// <summary>
        /// The tray program: Kontroller puts the icon in the tray and checks for new versions until "Avslutt".
        /// </summary>
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new Kontroller());
        }
    }
}
