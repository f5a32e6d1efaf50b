// Stand-in for the Microsoft Access runtime (MSACCESS.EXE), which is not to be had here.
// It takes Access' command line (file.mde [/wrkgrp file] [/runtime] [/user name] [/pwd password]), prints what it
// opened, and runs the statements of the opened file as the front end's VBA would; the file is a plain-text
// stand-in for the .mde, one statement a line:
//   Set o = CreateObject("Full.Type.Name")   the type (full name or ProgId) from the assemblies beside this program
//                                            or in the opened file's folder
//   o.Property = value                       a property set
//   o.Method arg, ...                        a method call
//   Print value                              prints a value: a literal, o.Property or o.Function(arg, ...)
//   Wait o.EventName [seconds]               waits until the object has raised that event (for at most the seconds given, 60 without)
//   Shell "program args"                     starts a program, relative to the opened file's folder
//   ' comment
// Values are VBA literals ("text", numbers, True, False, Nothing), o.Property, o.Function(arg, ...), and
// hWndAccessApp, the handle of the Access window (a window of this program) that the front end hands the parts
// as the owner of their windows.
// Every event of a created object is printed with its arguments; a table is printed row by row.
// Under Mono a managed program shows to other programs as the runtime (mono-sgen); where its build has put a copy of
// the runtime named MSACCESS beside it, the stand-in goes on in that copy, so that it shows under Access' process name.
// Windows' COM runtime (ole32), which Mono asks for when a class is created by its CLSID, is loaded at the start from
// the stand-in beside it (libole32.so, stubs/CdBurn), as Windows has it loaded in every program.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using System.Windows.Forms;

namespace Access
{
    static class Program
    {
        [STAThread]
        static int Main(string[] args)
        {
            KjorSomMsaccess(args);
            string ole32 = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "libole32.so");
            if (File.Exists(ole32)) { dlopen(ole32, 0x102); }
            string fil = null;
            for (int i = 0; i < args.Length; i++)
            {
                if (Regex.IsMatch(args[i], "^/(wrkgrp|user|pwd)$", RegexOptions.IgnoreCase)) { i++; }
                else if (fil == null && !Regex.IsMatch(args[i], "^/runtime$", RegexOptions.IgnoreCase)) { fil = args[i]; }
            }
            string kommandolinje = "MSACCESS " + string.Join(" ", args.Select(a => a.Contains(" ") || a.Length == 0 ? "\"" + a + "\"" : a));
            Console.WriteLine(kommandolinje);
            if (fil == null || !File.Exists(fil))
            {
                Console.WriteLine("Finner ikke databasen " + fil);
                return 1;
            }
            Console.WriteLine("Åpnet " + fil);
            Vba vba = new Vba(Path.GetDirectoryName(Path.GetFullPath(fil)));
            string[] linjer = File.ReadAllLines(fil);
            for (int i = 0; i < linjer.Length; i++)
            {
                try
                {
                    vba.Kjor(linjer[i].Trim());
                }
                catch (Exception feil)
                {
                    while (feil is TargetInvocationException && feil.InnerException != null) { feil = feil.InnerException; }
                    Console.WriteLine("Kjørefeil på linje " + (i + 1) + ": " + feil.Message);
                    Environment.Exit(1);
                }
            }
            Environment.Exit(vba.Feil ? 1 : 0);
            return 0;
        }

        [DllImport("libdl.so.2")] private static extern IntPtr dlopen(string fil, int flagg);
        [DllImport("libc")] private static extern int execv(string sti, string[] argv);
        [DllImport("libc")] private static extern IntPtr readlink(string sti, byte[] buffer, IntPtr storrelse);

        private static void KjorSomMsaccess(string[] args)
        {
            string runtime = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MSACCESS");
            if (Environment.OSVersion.Platform != PlatformID.Unix || !File.Exists(runtime)) { return; }
            byte[] sti = new byte[4096];
            int lengde = (int)readlink("/proc/self/exe", sti, (IntPtr)sti.Length);
            if (lengde > 0 && Path.GetFileName(Encoding.UTF8.GetString(sti, 0, lengde)) == "MSACCESS") { return; }
            execv(runtime, new[] { runtime, Assembly.GetExecutingAssembly().Location }.Concat(args).Concat(new string[] { null }).ToArray());
        }
    }

    class Vba
    {
        private readonly string mappe;
        private readonly Dictionary<string, object> objekter = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        private readonly Dictionary<string, int> hendelser = new Dictionary<string, int>(StringComparer.OrdinalIgnoreCase);
        private readonly Dictionary<string, int> ventet = new Dictionary<string, int>(StringComparer.OrdinalIgnoreCase);
        private List<Assembly> assemblies;
        private Form accessVindu;

        internal Vba(string mappe)
        {
            this.mappe = mappe;
        }

        internal bool Feil { get; private set; }

        internal void Kjor(string linje)
        {
            Match m;
            if (linje.Length == 0 || linje.StartsWith("'")) { return; }
            if ((m = Regex.Match(linje, @"^Set\s+(\w+)\s*=\s*CreateObject\((.+)\)$", RegexOptions.IgnoreCase)).Success)
            {
                object o = Activator.CreateInstance(FinnType((string)Verdi(m.Groups[2].Value)));
                objekter[m.Groups[1].Value] = o;
                KobleHendelser(m.Groups[1].Value, o);
            }
            else if ((m = Regex.Match(linje, @"^Print\s+(.+)$", RegexOptions.IgnoreCase)).Success)
            {
                Console.WriteLine(Tekst(Verdi(m.Groups[1].Value), false));
            }
            else if ((m = Regex.Match(linje, @"^Wait\s+(\w+\.\w+)(?:\s+(\d+))?$", RegexOptions.IgnoreCase)).Success)
            {
                Vent(m.Groups[1].Value, m.Groups[2].Success ? int.Parse(m.Groups[2].Value) : 60);
            }
            else if ((m = Regex.Match(linje, @"^Shell\s+(.+)$", RegexOptions.IgnoreCase)).Success)
            {
                Shell((string)Verdi(m.Groups[1].Value));
            }
            else if ((m = Regex.Match(linje, @"^(\w+)\.(\w+)\s*=\s*(.+)$")).Success)
            {
                object o = Objekt(m.Groups[1].Value);
                PropertyInfo p = Medlemmer(o.GetType()).OfType<PropertyInfo>().First(x => Lik(x.Name, m.Groups[2].Value) && x.CanWrite);
                p.SetValue(o, Konverter(Verdi(m.Groups[3].Value), p.PropertyType), null);
            }
            else if ((m = Regex.Match(linje, @"^(\w+)\.(\w+)\s*(.*)$")).Success)
            {
                string argumenter = m.Groups[3].Value;
                if (argumenter.StartsWith("(") && argumenter.EndsWith(")")) { argumenter = argumenter.Substring(1, argumenter.Length - 2); }
                Kall(Objekt(m.Groups[1].Value), m.Groups[2].Value, Argumenter(argumenter));
            }
            else
            {
                throw new InvalidOperationException("Ukjent setning: " + linje);
            }
        }

        private object Objekt(string navn)
        {
            object o;
            if (!objekter.TryGetValue(navn, out o)) { throw new InvalidOperationException("Objekt er ikke satt: " + navn); }
            return (o);
        }

        private Type FinnType(string navn)
        {
            if (assemblies == null)
            {
                assemblies = new List<Assembly>();
                string denne = Assembly.GetExecutingAssembly().Location;
                // Beside this program, and in the opened file's folder, where AlraVio and its parts are when Access lives
                // elsewhere (on Windows the install registers the COM classes).
                foreach (string fil in new[] { AppDomain.CurrentDomain.BaseDirectory, mappe }.Select(m => Path.GetFullPath(m).TrimEnd('/')).Distinct().SelectMany(Directory.GetFiles)
                  .Where(f => f.EndsWith(".dll", StringComparison.OrdinalIgnoreCase) || f.EndsWith(".exe", StringComparison.OrdinalIgnoreCase)))
                {
                    if (string.Equals(Path.GetFullPath(fil), Path.GetFullPath(denne), StringComparison.OrdinalIgnoreCase)) { continue; }
                    try { assemblies.Add(Assembly.LoadFrom(fil)); }
                    catch (BadImageFormatException) { }
                }
            }
            foreach (Assembly a in assemblies)
            {
                Type t = a.GetType(navn, false, true);
                if (t != null) { return (t); }
            }
            foreach (Assembly a in assemblies)
            {
                Type[] typer;
                try { typer = a.GetTypes(); }
                catch (ReflectionTypeLoadException feil) { typer = feil.Types.Where(t => t != null).ToArray(); }
                foreach (Type t in typer)
                {
                    ProgIdAttribute progId = (ProgIdAttribute)Attribute.GetCustomAttribute(t, typeof(ProgIdAttribute));
                    if (progId != null && Lik(progId.Value, navn)) { return (t); }
                }
            }
            throw new InvalidOperationException("ActiveX-komponenten kan ikke opprette objektet: " + navn);
        }

        private void KobleHendelser(string navn, object o)
        {
            MethodInfo hendelse = typeof(Vba).GetMethod("Hendelse", BindingFlags.NonPublic | BindingFlags.Instance);
            foreach (EventInfo e in o.GetType().GetEvents())
            {
                MethodInfo invoke = e.EventHandlerType.GetMethod("Invoke");
                ParameterExpression[] parametere = invoke.GetParameters().Select(p => Expression.Parameter(p.ParameterType, p.Name)).ToArray();
                Expression kall = Expression.Call(Expression.Constant(this), hendelse, Expression.Constant(navn + "." + e.Name),
                  Expression.NewArrayInit(typeof(object), parametere.Select(p => Expression.Convert(p, typeof(object)))));
                Expression kropp = invoke.ReturnType == typeof(void) ? kall : (Expression)Expression.Block(kall, Expression.Default(invoke.ReturnType));
                e.AddEventHandler(o, Expression.Lambda(e.EventHandlerType, kropp, parametere).Compile());
            }
        }

        private void Hendelse(string navn, object[] argumenter)
        {
            lock (hendelser)
            {
                Console.WriteLine(navn + "(" + string.Join(", ", argumenter.Select(a => Tekst(a, true))) + ")");
                int antall;
                hendelser.TryGetValue(navn, out antall);
                hendelser[navn] = antall + 1;
            }
        }

        private void Vent(string navn, int sekunder)
        {
            DateTime slutt = DateTime.Now.AddSeconds(sekunder);
            int sett;
            ventet.TryGetValue(navn, out sett);
            while (DateTime.Now < slutt)
            {
                int antall;
                lock (hendelser) { hendelser.TryGetValue(navn, out antall); }
                if (antall > sett)
                {
                    ventet[navn] = sett + 1;
                    return;
                }
                if (Application.OpenForms.Count > 0) { Application.DoEvents(); }
                Thread.Sleep(10);
            }
            Console.WriteLine("Tidsavbrudd: ventet på " + navn);
            Feil = true;
        }

        private void Shell(string kommando)
        {
            string program = kommando, argumenter = string.Empty;
            Match m = Regex.Match(kommando, "^\"([^\"]*)\"\\s*(.*)$");
            if (!m.Success) { m = Regex.Match(kommando, @"^(\S+)\s*(.*)$"); }
            if (m.Success)
            {
                program = m.Groups[1].Value;
                argumenter = m.Groups[2].Value;
            }
            ProcessStartInfo start = new ProcessStartInfo(Path.Combine(mappe, program), argumenter);
            start.UseShellExecute = false;
            start.WorkingDirectory = mappe;
            Process.Start(start);
        }

        private object Kall(object o, string navn, object[] argumenter)
        {
            foreach (MemberInfo medlem in Medlemmer(o.GetType()).Where(x => Lik(x.Name, navn)))
            {
                PropertyInfo p = medlem as PropertyInfo;
                MethodInfo metode = p != null ? p.GetGetMethod() : medlem as MethodInfo;
                if (metode == null) { continue; }
                ParameterInfo[] parametere = metode.GetParameters();
                if (parametere.Length < argumenter.Length || parametere.Skip(argumenter.Length).Any(x => !x.IsOptional)) { continue; }
                object[] verdier = new object[parametere.Length];
                for (int i = 0; i < parametere.Length; i++)
                {
                    Type t = parametere[i].ParameterType;
                    verdier[i] = i < argumenter.Length ? Konverter(argumenter[i], t.IsByRef ? t.GetElementType() : t) : parametere[i].DefaultValue;
                }
                return (metode.Invoke(o, verdier));
            }
            throw new MissingMemberException(o.GetType().FullName, navn);
        }

        private static IEnumerable<MemberInfo> Medlemmer(Type t)
        {
            return (t.GetMembers().Concat(t.GetInterfaces().SelectMany(i => i.GetMembers())));
        }

        private object Verdi(string uttrykk)
        {
            uttrykk = uttrykk.Trim();
            Match m;
            long heltall;
            double tall;
            if (uttrykk.StartsWith("\"") && uttrykk.EndsWith("\"") && uttrykk.Length > 1)
            {
                return (uttrykk.Substring(1, uttrykk.Length - 2).Replace("\"\"", "\""));
            }
            if (Lik(uttrykk, "True")) { return (true); }
            if (Lik(uttrykk, "False")) { return (false); }
            if (Lik(uttrykk, "Nothing")) { return (null); }
            if (Lik(uttrykk, "hWndAccessApp"))
            {
                if (accessVindu == null) { accessVindu = new Form { Text = "AlraVio Terapeut" }; }
                return (accessVindu.Handle.ToInt32());
            }
            if (long.TryParse(uttrykk, NumberStyles.Integer, CultureInfo.InvariantCulture, out heltall))
            {
                return (heltall >= int.MinValue && heltall <= int.MaxValue ? (object)(int)heltall : heltall);
            }
            if (double.TryParse(uttrykk, NumberStyles.Float, CultureInfo.InvariantCulture, out tall)) { return (tall); }
            if ((m = Regex.Match(uttrykk, @"^(\w+)\.(\w+)\s*(?:\((.*)\))?$")).Success)
            {
                return (Kall(Objekt(m.Groups[1].Value), m.Groups[2].Value, Argumenter(m.Groups[3].Value)));
            }
            return (Objekt(uttrykk));
        }

        private object[] Argumenter(string tekst)
        {
            List<object> argumenter = new List<object>();
            if (tekst.Trim().Length == 0) { return (argumenter.ToArray()); }
            int niva = 0, start = 0;
            bool iTekst = false;
            for (int i = 0; i <= tekst.Length; i++)
            {
                char c = i < tekst.Length ? tekst[i] : ',';
                if (c == '"') { iTekst = !iTekst; }
                else if (!iTekst && c == '(') { niva++; }
                else if (!iTekst && c == ')') { niva--; }
                else if (!iTekst && niva == 0 && c == ',')
                {
                    argumenter.Add(Verdi(tekst.Substring(start, i - start)));
                    start = i + 1;
                }
            }
            return (argumenter.ToArray());
        }

        private static object Konverter(object verdi, Type t)
        {
            if (verdi == null || t.IsInstanceOfType(verdi)) { return (verdi); }
            if (t.IsEnum) { return (verdi is string ? Enum.Parse(t, (string)verdi, true) : Enum.ToObject(t, verdi)); }
            return (Convert.ChangeType(verdi, Nullable.GetUnderlyingType(t) ?? t, CultureInfo.InvariantCulture));
        }

        private static string Tekst(object verdi, bool siter)
        {
            if (verdi == null) { return ("Nothing"); }
            if (verdi is string) { return (siter ? "\"" + verdi + "\"" : (string)verdi); }
            if (verdi is bool) { return ((bool)verdi ? "True" : "False"); }
            if (verdi is DataTable) { return (string.Join(Environment.NewLine, ((DataTable)verdi).Rows.Cast<DataRow>().Select(r => Tekst(r.ItemArray, siter)))); }
            if (verdi is IEnumerable) { return (string.Join(", ", ((IEnumerable)verdi).Cast<object>().Select(v => Tekst(v, siter)))); }
            return (verdi.ToString());
        }

        private static bool Lik(string a, string b)
        {
            return (string.Equals(a, b, StringComparison.OrdinalIgnoreCase));
        }
    }
}
