using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading;
using Xunit;

namespace AlraVio.Tests
{
    /// <summary>A fresh install folder (with a space in its name, as on a customer's PC) holding copies of programs from bin/.</summary>
    public sealed class Installasjon : IDisposable
    {
        public static readonly string Bin = FinnBin();
        public static readonly string Db = Path.Combine(Path.GetDirectoryName(Bin), "db");

        public readonly string Rot = Path.Combine(Path.GetTempPath(), "alravio-" + Guid.NewGuid().ToString("N"));
        public readonly string Mappe;

        /// <summary>With no programs named, the folder gets every assembly of bin/.</summary>
        public Installasjon(params string[] programmer)
        {
            Mappe = Path.Combine(Rot, "AlraVio Terapeut");
            Directory.CreateDirectory(Mappe);
            if (programmer.Length == 0)
            {
                programmer = Array.ConvertAll(Directory.GetFiles(Bin, "*.*"), Path.GetFileName);
                programmer = Array.FindAll(programmer, p => p.EndsWith(".dll") || p.EndsWith(".exe"));
            }
            foreach (string program in programmer) { File.Copy(Path.Combine(Bin, program), Path.Combine(Mappe, program)); }
        }

        public string Sti(string fil) { return Path.Combine(Mappe, fil); }

        /// <summary>A folder put first on the PATH of the programs the folder starts.</summary>
        public string Programsti { get; set; }

        /// <summary>Starts a program of the folder under Mono, with its own registry (HOME and MONO_REGISTRY_PATH in the root).</summary>
        public Process Start(string program, params string[] args)
        {
            var start = new ProcessStartInfo("mono", "\"" + Sti(program) + "\" " + string.Join(" ", Array.ConvertAll(args, a => "\"" + a + "\"")))
            {
                UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true, WorkingDirectory = Rot
            };
            start.EnvironmentVariables["HOME"] = Path.Combine(Rot, "home");
            start.EnvironmentVariables["MONO_REGISTRY_PATH"] = Path.Combine(Rot, "maskin");
            start.EnvironmentVariables["PATH"] = (Programsti == null ? "" : Programsti + ":") + Path.Combine(Path.GetDirectoryName(Bin), "stubs", "Windows") + ":" + Environment.GetEnvironmentVariable("PATH");
            Process prosess = Process.Start(start);
            startet[prosess.Id] = prosess;
            return prosess;
        }

        /// <summary>The programs started from the folder, by id; those still running are ended with it. Their Process
        /// objects are kept too: a caller may drop one while its program runs, and under Mono a collected Process can take
        /// the program it started down with it (a window that sometimes never came up).</summary>
        private readonly System.Collections.Generic.Dictionary<int, Process> startet = new System.Collections.Generic.Dictionary<int, Process>();

        /// <summary>Runs a program to its end and gives what it and the programs it started printed.</summary>
        public string Kjor(string program, params string[] args)
        {
            using (Process p = Start(program, args))
            {
                var ut = p.StandardOutput.ReadToEndAsync();
                var feil = p.StandardError.ReadToEndAsync();
                bool sluttet = ut.Wait(60000) && p.WaitForExit(1000);
                if (!sluttet) { p.Kill(); }
                Assert.True(sluttet, program + " did not end by itself");
                return ut.Result + feil.Result;
            }
        }

        /// <summary>Runs statements in the Access stand-in of the folder, as the front end's VBA would.</summary>
        public string Access(params string[] setninger)
        {
            File.WriteAllText(Sti("EldaLix.mde"), string.Join("\n", setninger) + "\n");
            return Kjor("MSACCESS.exe", Sti("EldaLix.mde"));
        }

        /// <summary>A database file made from db/*.sql, as the README makes it.</summary>
        public string NyDatabase(string fil, string skjema)
        {
            string sti = Sti(fil);
            Directory.CreateDirectory(Path.GetDirectoryName(sti));
            Sql(sti, File.ReadAllText(Path.Combine(Db, skjema)));
            return sti;
        }

        /// <summary>Runs a program of this machine with the folder's HOME and gives what it printed.</summary>
        public string Verktoy(string program, string args)
        {
            var start = new ProcessStartInfo(program, args) { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true, WorkingDirectory = Rot };
            start.EnvironmentVariables["HOME"] = Path.Combine(Rot, "home");
            using (Process p = Process.Start(start))
            {
                string ut = p.StandardOutput.ReadToEnd() + p.StandardError.ReadToEnd();
                p.WaitForExit();
                return ut;
            }
        }

        /// <summary>A self-made certificate with its key in the user's "My" store of the folder's HOME, as Mono keeps it; gives the .cer file.</summary>
        public string LagSertifikat()
        {
            string nokkel = Path.Combine(Rot, "nokkel");
            // Mono's key import drops a key one of whose numbers is a byte shorter than the others of its kind (about one
            // key in forty; the certificate then has no private key and signing gives ""), so such a key is made again.
            int[] tall;
            do
            {
                Verktoy("openssl", "genrsa -traditional -out " + nokkel + ".pem 2048");
                tall = System.Text.RegularExpressions.Regex.Matches(Verktoy("openssl", "asn1parse -in " + nokkel + ".pem"), @"l=\s*(\d+) prim: INTEGER")
                  .Cast<System.Text.RegularExpressions.Match>().Select(m => int.Parse(m.Groups[1].Value)).ToArray();
            } while (tall[1] < 256 || tall[3] < 256 || tall.Skip(4).Any(l => l < 128));
            Verktoy("openssl", "req -x509 -key " + nokkel + ".pem -days 30 -subj /CN=Terapeut -out " + nokkel + ".crt");
            Verktoy("openssl", "pkcs12 -export -in " + nokkel + ".crt -inkey " + nokkel + ".pem -out " + nokkel + ".pfx -passout pass:p -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1");
            Verktoy("openssl", "x509 -in " + nokkel + ".crt -outform der -out " + nokkel + ".cer");
            Verktoy("certmgr", "-importKey -c -p p My " + nokkel + ".pfx");
            Verktoy("certmgr", "-add -c My " + nokkel + ".cer");
            return nokkel + ".cer";
        }

        /// <summary>Runs SQL on a database file with sqlite3 and gives the rows, one a line, columns split by '|'.</summary>
        public static string Sql(string fil, string sql)
        {
            var start = new ProcessStartInfo("sqlite3", "\"" + fil + "\"") { UseShellExecute = false, RedirectStandardInput = true, RedirectStandardOutput = true };
            using (Process p = Process.Start(start))
            {
                p.StandardInput.Write(sql);
                p.StandardInput.Close();
                string ut = p.StandardOutput.ReadToEnd();
                p.WaitForExit();
                return ut.Trim();
            }
        }

        public void Dispose()
        {
            foreach (int id in startet.Keys)
            {
                try { Process prosess = Process.GetProcessById(id); prosess.Kill(); prosess.WaitForExit(); } catch (ArgumentException) { } catch (InvalidOperationException) { } catch (System.ComponentModel.Win32Exception) { }
            }
            try { Directory.Delete(Rot, true); } catch (IOException) { }
        }

        private static string FinnBin()
        {
            string mappe = AppDomain.CurrentDomain.BaseDirectory;
            while (!File.Exists(Path.Combine(mappe, "AlraVio.sln"))) { mappe = Path.GetDirectoryName(mappe.TrimEnd('/')); }
            return Path.Combine(mappe, "bin");
        }
    }

    /// <summary>A stand-in server from bin/ on a free port of 127.0.0.1, ended by its process id; it keeps what the server printed.</summary>
    public sealed class Tjener : IDisposable
    {
        public readonly int Port;
        private readonly Process prosess;
        private readonly System.Text.StringBuilder utskrift = new System.Text.StringBuilder();

        public Tjener(string program, params string[] args)
        {
            var ledig = new System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0);
            ledig.Start();
            Port = ((System.Net.IPEndPoint)ledig.LocalEndpoint).Port;
            ledig.Stop();
            prosess = Process.Start(new ProcessStartInfo("mono", "\"" + Path.Combine(Installasjon.Bin, program) + "\" " + Port + " " + string.Join(" ", Array.ConvertAll(args, a => "\"" + a + "\"")))
            {
                UseShellExecute = false, RedirectStandardOutput = true
            });
            prosess.OutputDataReceived += (s, e) => { lock (utskrift) { utskrift.AppendLine(e.Data); } };
            prosess.BeginOutputReadLine();
            for (int i = 0; i < 100 && !Utskrift.Contains("lytter"); i++) { Thread.Sleep(100); }
        }

        public string Adresse { get { return "http://127.0.0.1:" + Port; } }

        public string Utskrift { get { lock (utskrift) { return utskrift.ToString(); } } }

        public void Dispose()
        {
            Process.GetProcessById(prosess.Id).Kill();
            prosess.WaitForExit();
        }
    }

    /// <summary>A person at the X display (xdotool): finds a window, clicks and types.</summary>
    public static class Skjerm
    {
        public static string FinnVindu(string tittel)
        {
            for (int i = 0; i < 300; i++)
            {
                string id = Xdotool("search --name \"" + tittel + "\"").Trim();
                if (id.Length > 0)
                {
                    Thread.Sleep(500);
                    Xdotool("windowfocus " + id.Split('\n')[0]);
                    return id.Split('\n')[0];
                }
                Thread.Sleep(100);
            }
            throw new Exception("No window " + tittel);
        }

        public static void Klikk(string vindu, int x, int y) { Xdotool("mousemove --window " + vindu + " " + x + " " + y + " click 1"); Thread.Sleep(300); }

        /// <summary>Clicks a point given in the form's designed size; the window may be scaled to its font.</summary>
        public static void Klikk(string vindu, int x, int y, int designBredde)
        {
            string bredde = System.Text.RegularExpressions.Regex.Match(Xdotool("getwindowgeometry " + vindu), @"Geometry: (\d+)x").Groups[1].Value;
            double skala = double.Parse(bredde) / designBredde;
            Klikk(vindu, (int)(x * skala), (int)(y * skala));
        }

        /// <summary>Double-clicks a point of a window.</summary>
        public static void DobbeltKlikk(string vindu, int x, int y) { Xdotool("mousemove --window " + vindu + " " + x + " " + y + " click --repeat 2 --delay 80 1"); }

        public static void Skriv(string tekst) { Xdotool("type --delay 10 \"" + tekst + "\""); }

        public static void Tast(string tast) { Xdotool("key " + tast); }

        /// <summary>Asks a window to close, as a window manager's close button does (WM_DELETE_WINDOW); Xvfb runs none.</summary>
        public static void Lukk(string vindu)
        {
            IntPtr skjerm = XOpenDisplay(null);
            long[] hendelse = new long[24];
            hendelse[0] = 33; // ClientMessage
            hendelse[4] = long.Parse(vindu);
            hendelse[5] = (long)XInternAtom(skjerm, "WM_PROTOCOLS", false);
            hendelse[6] = 32;
            hendelse[7] = (long)XInternAtom(skjerm, "WM_DELETE_WINDOW", false);
            XSendEvent(skjerm, (IntPtr)long.Parse(vindu), false, IntPtr.Zero, hendelse);
            XCloseDisplay(skjerm);
            Thread.Sleep(500);
        }

        [System.Runtime.InteropServices.DllImport("libX11.so.6")] private static extern IntPtr XOpenDisplay(string navn);
        [System.Runtime.InteropServices.DllImport("libX11.so.6")] private static extern IntPtr XInternAtom(IntPtr skjerm, string navn, bool bareOmFinnes);
        [System.Runtime.InteropServices.DllImport("libX11.so.6")] private static extern int XSendEvent(IntPtr skjerm, IntPtr vindu, bool spre, IntPtr maske, long[] hendelse);
        [System.Runtime.InteropServices.DllImport("libX11.so.6")] private static extern int XCloseDisplay(IntPtr skjerm);

        /// <summary>Runs xdotool with these arguments and gives what it printed.</summary>
        public static string Xdotool(string args)
        {
            using (Process p = Process.Start(new ProcessStartInfo("xdotool", args) { UseShellExecute = false, RedirectStandardOutput = true }))
            {
                string ut = p.StandardOutput.ReadToEnd();
                p.WaitForExit();
                return ut;
            }
        }
    }
}
