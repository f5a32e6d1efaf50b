using System;
using System.CodeDom.Compiler;
using System.IO;
using Microsoft.CSharp;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace AlraVio.Tests
{
    public class EldaLixTests
    {
        private static Installasjon NyInstallasjon()
        {
            var inst = new Installasjon("EldaLix.exe", "MSACCESS.exe", "Jet.dll");
            File.WriteAllText(inst.Sti("EldaLix.mde"), "' front end\nPrint \"AlraVio startet\"\n");
            File.WriteAllText(inst.Sti("grp.bak"), "");
            return inst;
        }

        private static string Kommandolinje(Installasjon inst)
        {
            return "MSACCESS \"" + inst.Sti("EldaLix.mde") + "\" /wrkgrp \"" + inst.Sti("grp.bak") + "\" /runtime /user ACCESS_USER /pwd ACCESS_PASSWORD";
        }

        private static void AssertStartet(Installasjon inst, string ut)
        {
            Assert.Contains(Kommandolinje(inst) + "\n", ut);
            Assert.Contains("AlraVio startet", ut);
        }

        [Fact]
        public void StartWithAccessArgumentRunsTheFrontEndInAccess()
        {
            using (var inst = NyInstallasjon())
            {
                string ut = inst.Kjor("EldaLix.exe", "/access=" + inst.Sti("MSACCESS.exe"));
                AssertStartet(inst, ut);
                Assert.Equal("access=" + inst.Sti("MSACCESS.exe"), File.ReadAllText(inst.Sti("EldaLix.ini")).Trim());
            }
        }

        [Fact]
        public void IniKeyIsFoundChangedAndOtherLinesKept()
        {
            using (var inst = NyInstallasjon())
            {
                File.WriteAllText(inst.Sti("EldaLix.ini"), "sprak=nn\nACCESS=/finnes/ikke/MSACCESS.EXE\nvisning=1");
                inst.Kjor("EldaLix.exe", "/access=" + inst.Sti("MSACCESS.exe"));
                Assert.Equal(new[] { "sprak=nn", "access=" + inst.Sti("MSACCESS.exe"), "visning=1" },
                  File.ReadAllText(inst.Sti("EldaLix.ini")).TrimEnd().Split('\n'));

                AssertStartet(inst, inst.Kjor("EldaLix.exe"));
            }
        }

        [Fact]
        public void AccessArgumentNamingNoFileOpensConfigForm()
        {
            using (var inst = NyInstallasjon())
            using (var p = inst.Start("EldaLix.exe", "/access=" + inst.Sti("ingen/MSACCESS.exe")))
            {
                Skjerm.FinnVindu("AlraVio Terapeut - innstillinger");
                Skjerm.Tast("Escape");
                Assert.True(p.WaitForExit(20000));
                Assert.DoesNotContain("MSACCESS", p.StandardOutput.ReadToEnd());
                Assert.False(File.Exists(inst.Sti("EldaLix.ini")));
            }
        }

        [Fact]
        public void ConfigSavesTheChosenAccessAndStartsAlraVio()
        {
            using (var inst = NyInstallasjon())
            using (var p = inst.Start("EldaLix.exe", "/config"))
            {
                string vindu = Skjerm.FinnVindu("AlraVio Terapeut - innstillinger");
                Skjerm.Klikk(vindu, 100, 134);
                Skjerm.Skriv(inst.Sti("MSACCESS.exe"));
                Skjerm.Tast("Return");
                AssertStartet(inst, p.StandardOutput.ReadToEnd());
                Assert.True(p.WaitForExit(20000));
                Assert.Equal("access=" + inst.Sti("MSACCESS.exe"), File.ReadAllText(inst.Sti("EldaLix.ini")).Trim());
            }
        }

        [Fact]
        public void ConfigShowsAndSavesTheDataFile()
        {
            using (var inst = NyInstallasjon())
            {
                string instillinger = inst.NyDatabase("AlraVio Terapeut_Instillinger.mdb", "Instillinger.sql");
                Installasjon.Sql(instillinger, "INSERT INTO tbl_DataBaseFil VALUES ('/data/gammel.mdb');");
                File.WriteAllText(inst.Sti("EldaLix.ini"), "access=" + inst.Sti("MSACCESS.exe"));
                using (var p = inst.Start("EldaLix.exe", "/config"))
                {
                    string vindu = Skjerm.FinnVindu("AlraVio Terapeut - innstillinger");
                    Skjerm.Klikk(vindu, 100, 186);
                    Skjerm.Tast("ctrl+a");
                    Skjerm.Skriv("/data/ny fil.mdb");
                    Skjerm.Tast("Return");
                    AssertStartet(inst, p.StandardOutput.ReadToEnd());
                }
                Assert.Equal("/data/ny fil.mdb", Installasjon.Sql(instillinger, "SELECT DataFilSti FROM tbl_DataBaseFil;"));
            }
        }

        [Fact]
        public void WithoutIniTheRegistryGivesAccessOrConfigForm()
        {
            using (var inst = NyInstallasjon())
            {
                string rot = Path.Combine(inst.Rot, "maskin", "LocalMachine", "software", "microsoft", "office", "12.0", "access", "installroot");
                Directory.CreateDirectory(rot);
                File.WriteAllText(Path.Combine(rot, "values.xml"),
                  "<values>\n<value name=\"Path\"\ntype=\"string\">" + inst.Rot + "/Office12/</value>\n</values>");
                Directory.CreateDirectory(Path.Combine(inst.Rot, "Office12"));
                File.Copy(inst.Sti("MSACCESS.exe"), Path.Combine(inst.Rot, "Office12", "MSACCESS.EXE"));
                AssertStartet(inst, inst.Kjor("EldaLix.exe"));
                Assert.Equal("access=" + Path.Combine(inst.Rot, "Office12", "MSACCESS.EXE"), File.ReadAllText(inst.Sti("EldaLix.ini")).Trim());

                File.Delete(inst.Sti("EldaLix.ini"));
                File.Delete(Path.Combine(rot, "values.xml"));
                using (var p = inst.Start("EldaLix.exe"))
                {
                    Skjerm.FinnVindu("AlraVio Terapeut - innstillinger");
                    Skjerm.Tast("Escape");
                    Assert.True(p.WaitForExit(20000));
                    Assert.DoesNotContain("MSACCESS", p.StandardOutput.ReadToEnd());
                }
            }
        }

        [Fact]
        public void SecurityWarningIsTurnedOffForTheOfficeVersionsTheLauncherKnows()
        {
            using (var inst = NyInstallasjon())
            {
                string sikkerhet = Path.Combine(inst.Rot, "home", ".mono", "registry", "CurrentUser", "software", "microsoft", "office");
                foreach (string versjon in new[] { "11.0.8166.0", "15.0.4420.1017", "16.0.4266.1001" })
                {
                    string mappe = Path.Combine(inst.Rot, versjon);
                    Directory.CreateDirectory(mappe);
                    var valg = new CompilerParameters { GenerateExecutable = true, OutputAssembly = Path.Combine(mappe, "MSACCESS.exe") };
                    var resultat = new CSharpCodeProvider().CompileAssemblyFromSource(valg,
                      "[assembly: System.Reflection.AssemblyInformationalVersion(\"" + versjon + "\")] class P { static void Main() { } }");
                    Assert.Empty(resultat.Errors);
                    inst.Kjor("EldaLix.exe", "/access=" + valg.OutputAssembly);
                }
                Assert.Contains("name=\"Level\"", File.ReadAllText(Path.Combine(sikkerhet, "11.0", "access", "security", "values.xml")));
                Assert.Contains("name=\"VBAWarnings\"", File.ReadAllText(Path.Combine(sikkerhet, "15.0", "access", "security", "values.xml")));
                Assert.False(Directory.Exists(Path.Combine(sikkerhet, "16.0")));
            }
        }
    }
}
