// Stand-in for TeamViewer QuickSupport (TVQS/TeamViewerQS_no.exe beside the tray program), the remote-control
// program a supporter connects through; it is for Windows only and not to be had here. It shows a window saying
// that remote help was started, and prints the same.
using System;
using System.Windows.Forms;

namespace TeamViewer
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Console.WriteLine("TeamViewer QuickSupport startet");
            Form vindu = new Form { Text = "TeamViewer QuickSupport", Width = 320, Height = 120 };
            vindu.Controls.Add(new Label { Text = "Fjernhjelp er startet (stand-in).", Dock = DockStyle.Fill, TextAlign = System.Drawing.ContentAlignment.MiddleCenter });
            Application.Run(vindu);
        }
    }
}
