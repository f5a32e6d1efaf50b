using System;
using System.Diagnostics;
using System.IO;
using System.Threading;
using Xunit;

namespace AlraVio.Tests
{
    public class AlveTroTests
    {
        /// <summary>The tray program with versjon.txt and remote help beside it, its version address on the stand-in
        /// server, and a system tray (trayer, at the screen's top left) for its icon.</summary>
        private sealed class Skuff : IDisposable
        {
            public readonly Installasjon Inst = new Installasjon();
            public readonly Tjener Tjener;
            private readonly Process trayer = Process.Start("trayer", "--edge top --align left --widthtype request --height 24");
            public Process AlveTro;

            public Skuff(string nyesteVersjon, string versjonTxt)
            {
                Tjener = new Tjener("Meldinger.exe", nyesteVersjon);
                string config = File.ReadAllText(Path.Combine(Installasjon.Bin, "AlveTro.exe.config"));
                File.WriteAllText(Inst.Sti("AlveTro.exe.config"), config.Replace("http://meldinger.example", Tjener.Adresse));
                File.WriteAllText(Inst.Sti("versjon.txt"), versjonTxt);
                Directory.CreateDirectory(Inst.Sti("TVQS"));
                File.Copy(Path.Combine(Installasjon.Bin, "TVQS", "TeamViewerQS_no.exe"), Inst.Sti("TVQS/TeamViewerQS_no.exe"));
                Thread.Sleep(500);
                AlveTro = Inst.Start("AlveTro.exe");
                Skjerm.FinnVindu("^panel$");
                Thread.Sleep(2000);
            }

            public string Hjem(string fil) { return Path.Combine(Inst.Rot, "home", fil); }

            /// <summary>Clicks the tray icon.</summary>
            public void KlikkIkon() { Skjerm.Klikk(Skjerm.FinnVindu("^panel$"), 13, 12); }

            /// <summary>Picks an item of the icon's menu: 0 Innstillinger, 1 Last ned siste versjon, 2 Fjernhjelp, 3 Steng MSACCESS, 4 Avslutt.</summary>
            public void Meny(int valg)
            {
                Skjerm.Xdotool("mousemove 13 12 click 3");
                Thread.Sleep(1000);
                Skjerm.Klikk(Skjerm.FinnVindu("^Menu PopUp$"), 40, new[] { 13, 32, 50, 76, 100 }[valg]);
                Thread.Sleep(1000);
            }

            public void Dispose()
            {
                // Remote help goes on after the tray program: only the one started from this install folder is ended.
                string hjelp = Inst.Sti("TVQS/TeamViewerQS_no.exe");
                foreach (Process prosess in Process.GetProcesses())
                {
                    try { if (File.ReadAllText("/proc/" + prosess.Id + "/cmdline").Contains(hjelp)) { prosess.Kill(); prosess.WaitForExit(); } }
                    catch (IOException) { } catch (InvalidOperationException) { } catch (System.ComponentModel.Win32Exception) { }
                }
                Inst.Dispose();
                Tjener.Dispose();
                trayer.Kill();
                trayer.WaitForExit();
            }
        }

        [Fact]
        public void TheCheckShowsABalloonWhenTheHostHasANewerVersionAndItsClickOpensTheUpdateWindow()
        {
            using (new Skuff("5.17", "v5.16"))
            {
                // The first check comes 30 seconds after the start.
                Thread.Sleep(25000);
                Skjerm.Klikk(Skjerm.FinnVindu("^En ny versjon av AlraVio Terapeut ligger klar til nedlasting"), 20, 20);
                Skjerm.FinnVindu("^Siste versjon: 5.17$");
            }
        }

        [Fact]
        public void TheUpdateWindowShowsBothVersionsAndDownloadsTheInstaller()
        {
            using (var skuff = new Skuff("5.17", "v 5.15"))
            {
                skuff.KlikkIkon();
                Skjerm.FinnVindu("^Installert versjon: 5.15$");
                Skjerm.FinnVindu("^Siste versjon: 5.17$");
                Skjerm.Klikk(Skjerm.FinnVindu("^Last ned$"), 5, 5);
                Skjerm.FinnVindu("^Lastet ned til ");
                Assert.Equal("AlraVio Terapeut 5.17: installasjonsprogram (stand-in)", File.ReadAllText(skuff.Hjem("Downloads/AlraVioTerapeut_5.17.exe")));
            }
        }

        [Fact]
        public void TheSettingsAreSavedAndStartWithWindowsWritesAndRemovesTheRunKey()
        {
            using (var skuff = new Skuff("5.16", "v5.16"))
            {
                string run = skuff.Hjem(".mono/registry/CurrentUser/software/microsoft/windows/currentversion/run/values.xml");
                skuff.Meny(0);
                Skjerm.Klikk(Skjerm.FinnVindu("^2700$"), 60, 6);
                Skjerm.Tast("End BackSpace BackSpace BackSpace BackSpace");
                Skjerm.Skriv("5");
                Skjerm.Klikk(Skjerm.FinnVindu("^Lagre$"), 5, 5);
                Assert.Contains("AlveTro.exe", File.ReadAllText(run));

                // The same dialog again, with what was saved.
                skuff.Meny(0);
                Skjerm.FinnVindu("^5$");
                Skjerm.Klikk(Skjerm.FinnVindu("^Start med Windows$"), 5, 8);
                Skjerm.Klikk(Skjerm.FinnVindu("^Lagre$"), 5, 5);
                Assert.DoesNotContain("AlveTro", File.ReadAllText(run));
                string innstillinger = File.ReadAllText(Directory.GetFiles(skuff.Hjem(""), "user.config", SearchOption.AllDirectories)[0]);
                Assert.Matches("\"StartMedWindows\" serializeAs=\"String\">\\s*<value>False<", innstillinger);
                Assert.Matches("\"Intervall\" serializeAs=\"String\">\\s*<value>5<", innstillinger);
            }
        }

        [Fact]
        public void RemoteHelpStartsQuickSupportBesideTheProgram()
        {
            using (var skuff = new Skuff("5.16", "v5.16"))
            {
                skuff.Meny(2);
                Skjerm.FinnVindu("^TeamViewer QuickSupport$");
            }
        }

        [Fact]
        public void StengMsaccessEndsAccessAfterTheQuestionAndAvsluttEnds()
        {
            using (var skuff = new Skuff("5.16", "v5.16"))
            {
                // Access' stand-in shows as MSACCESS when the copy of the runtime of that name is beside it.
                File.Copy(Path.Combine(Installasjon.Bin, "MSACCESS"), skuff.Inst.Sti("MSACCESS"));
                File.WriteAllText(skuff.Inst.Sti("vent.mde"), "Wait x.y 60\n");
                Process access = skuff.Inst.Start("MSACCESS.exe", skuff.Inst.Sti("vent.mde"));
                Thread.Sleep(1000);
                skuff.Meny(3);
                Skjerm.FinnVindu("^Avslutte MSACCESS\\?$");
                Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5);
                Assert.True(access.WaitForExit(10000));
                skuff.Meny(4);
                Assert.True(skuff.AlveTro.WaitForExit(10000));
            }
        }

        /// <summary>Versions are read with a decimal point whatever the culture; a newer one is one above versjon.txt's,
        /// part by part, which is 5.16 when the file is missing, as is the host's when it can't be reached.</summary>
        [Fact]
        public void VersionsCompareAsNumbersAndFallBackTo516()
        {
            Assert.Equal(5.17, global::AlveTro.Versjon.ConvVersjon("5.17"));
            Assert.Equal(0, global::AlveTro.Versjon.ConvVersjon("versjon"));
            Assert.Equal("5.16", global::AlveTro.Versjon.HentLokalVersjon());
            string adresse = global::AlveTro.Properties.Settings.Default.VersjonAdresse;
            try
            {
                foreach (var svar in new[] { Tuple.Create("5.17", true), Tuple.Create("5.16", false), Tuple.Create("5.2", false) })
                {
                    using (var tjener = new Tjener("Meldinger.exe", svar.Item1))
                    {
                        global::AlveTro.Properties.Settings.Default["VersjonAdresse"] = tjener.Adresse + "/api/versjon";
                        Assert.Equal(svar.Item2, global::AlveTro.Versjon.NyVersjonTilgjengelig());
                    }
                }
                global::AlveTro.Properties.Settings.Default["VersjonAdresse"] = "http://127.0.0.1:1/api/versjon";
                Assert.False(global::AlveTro.Versjon.NyVersjonTilgjengelig());
            }
            finally
            {
                global::AlveTro.Properties.Settings.Default["VersjonAdresse"] = adresse;
            }
        }
    }
}
