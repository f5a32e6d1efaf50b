// Stand-in for the Exor exercise program (Exor 3, and ExorLive's web wrapper, which are started the same way),
// which is not to be had here. Started with the path of input.xml, it shows whose exercise programs it was asked
// for; the user writes the patient's programs, one a line as "id;name", and "Lagre" writes output.xml beside
// input.xml in Exor's format (exoroutput / programs / program with id, name and regdate), then closes.
using System;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;

namespace Exor
{
    static class Program
    {
        [STAThread]
        static void Main(string[] args)
        {
            // The caller joins folder and file with a backslash.
            string input = args.Length > 0 ? args[0].Replace('\\', '/') : "input.xml";
            XElement pasient = XDocument.Load(input).Root;
            Func<string, string> verdi = navn => (string)pasient.Element(navn) ?? "";
            Console.WriteLine("Exor: treningsprogrammer for " + verdi("firstname") + " (" + verdi("source_customerno") + ") fra " + verdi("source_user"));

            Form vindu = new Form { Text = "Exor - treningsprogrammer", ClientSize = new Size(420, 260), StartPosition = FormStartPosition.CenterScreen };
            Label hvem = new Label { Text = "Treningsprogrammer for " + verdi("firstname") + " (id;navn, ett i hver linje):", Location = new Point(10, 10), AutoSize = true };
            TextBox programmer = new TextBox { Multiline = true, Location = new Point(10, 35), Size = new Size(400, 180), Name = "programmer" };
            if (verdi("program_id").Length > 0) { programmer.Text = verdi("program_id") + ";" + verdi("program_name"); }
            Button lagre = new Button { Text = "Lagre", Location = new Point(330, 225), Size = new Size(80, 25) };
            lagre.Click += (s, e) =>
            {
                XElement ut = new XElement("exoroutput",
                  new XElement("source", "Exor"),
                  new XElement("source_customerno", verdi("source_customerno")),
                  new XElement("programs", programmer.Lines.Where(l => l.Contains(";")).Select(l => new XElement("program",
                    new XElement("id", l.Split(';')[0].Trim()),
                    new XElement("name", l.Substring(l.IndexOf(';') + 1).Trim()),
                    new XElement("regdate", DateTime.Today.ToString("yyyy-MM-dd"))))));
                new XDocument(ut).Save(Path.Combine(Path.GetDirectoryName(Path.GetFullPath(input)), "output.xml"));
                Console.WriteLine("Exor: lagret " + programmer.Lines.Count(l => l.Contains(";")) + " programmer");
                vindu.Close();
            };
            vindu.Controls.AddRange(new Control[] { hvem, programmer, lagre });
            Application.Run(vindu);
        }
    }
}
