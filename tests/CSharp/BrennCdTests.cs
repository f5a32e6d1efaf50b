using System.IO;
using System.Linq;
using Xunit;

namespace AlraVio.Tests
{
    /// <summary>Both copies of the burn window, 005's and 006's, through their COM classes as the front end calls them,
    /// on the burner stand-in (stubs/CdBurn) beside Access.</summary>
    public class BrennCdTests
    {
        private static Installasjon NyInstallasjon()
        {
            var inst = new Installasjon();
            foreach (string bibliotek in new[] { "libole32.so", "libshell32.so", "libwinmm.so" })
            {
                File.Copy(Path.Combine(Installasjon.Bin, bibliotek), inst.Sti(bibliotek));
            }
            File.WriteAllText(inst.Sti("oppgjor.xml"), "<oppgjor/>");
            File.WriteAllText(inst.Sti("vedlegg.pdf"), "vedlegg");
            return inst;
        }

        private static string Burn(Installasjon inst, string mappe) { return Path.Combine(inst.Rot, "home/.local/share/Microsoft/Windows/Burn", mappe); }

        /// <summary>Opens the window as the front end does and gives Access' stand-in, which runs until the window is closed.</summary>
        private static System.Diagnostics.Process Apne(Installasjon inst, string klasse, string ekstraFil)
        {
            bool quaneRen = klasse == "QuaneRen.BurnCD";
            File.WriteAllText(inst.Sti("brenn.mde"), string.Join("\n",
                "Set c = CreateObject(\"" + klasse + "\")",
                "c.SetMotherHWND = hWndAccessApp",
                "c." + (quaneRen ? "SetFile" : "SetFil") + " = \"" + inst.Sti("oppgjor.xml") + "\"",
                "c." + (quaneRen ? "AddFile" : "AddFil") + " \"" + inst.Sti(ekstraFil) + "\"",
                "c.Execute",
                "Wait c." + (quaneRen ? "OnDone" : "UserFinished") + " 120") + "\n");
            var access = inst.Start("MSACCESS.exe", inst.Sti("brenn.mde"));
            Skjerm.FinnVindu("^Brenn oppgj.*rsfil til CD$");
            return access;
        }

        private static string Lukk(System.Diagnostics.Process access)
        {
            var utskrift = access.StandardOutput.ReadToEndAsync();
            Skjerm.Klikk(Skjerm.FinnVindu("^Lukk$"), 5, 5);
            Assert.True(access.WaitForExit(20000));
            return utskrift.Result;
        }

        [Theory]
        [InlineData("QuaneRen.BurnCD")]
        [InlineData("SolsaRel.BrennCD.Funksjoner")]
        public void TheDriveShowsAndBurnCopiesBurnsAndEmptiesTheStagingFolderThenEjectAndClose(string klasse)
        {
            using (var inst = NyInstallasjon())
            {
                // A file left in the staging folder goes onto the disc with the others, and is deleted with them.
                Directory.CreateDirectory(Burn(inst, "Burn"));
                File.WriteAllText(Path.Combine(Burn(inst, "Burn"), "gammel.txt"), "gammel");
                var access = Apne(inst, klasse, "vedlegg.pdf");
                Skjerm.FinnVindu("^E:.$");
                Skjerm.Klikk(Skjerm.FinnVindu("^Brenn CD$"), 5, 5);
                System.Threading.Thread.Sleep(1000);
                Skjerm.Klikk(Skjerm.FinnVindu("^L.*s ut$"), 5, 5);
                string utskrift = Lukk(access);
                Assert.Equal(new[] { "gammel.txt", "oppgjor.xml", "vedlegg.pdf" }, Directory.GetFiles(Burn(inst, "CD-plate")).Select(Path.GetFileName).OrderBy(f => f));
                Assert.Equal("vedlegg", File.ReadAllText(Path.Combine(Burn(inst, "CD-plate"), "vedlegg.pdf")));
                Assert.Empty(Directory.GetFiles(Burn(inst, "Burn")));
                Assert.Contains("CD-brenner E:\\: 3 filer brent til", utskrift);
                Assert.Contains("CD-brenner E:\\: skuffen er løst ut", utskrift);
                Assert.Contains(klasse == "QuaneRen.BurnCD" ? "c.OnDone()" : "c.UserFinished()", utskrift);
            }
        }

        [Theory]
        [InlineData("QuaneRen.BurnCD")]
        [InlineData("SolsaRel.BrennCD.Funksjoner")]
        public void AMissingFileStopsTheBurnBeforeAnythingIsStaged(string klasse)
        {
            using (var inst = NyInstallasjon())
            {
                var access = Apne(inst, klasse, "mangler.pdf");
                Skjerm.Klikk(Skjerm.FinnVindu("^Brenn CD$"), 5, 5);
                Skjerm.FinnVindu("^Oppgj.*rsfil .*mangler.pdf. ikke funnet. Avbryter brenning.$");
                string utskrift = Lukk(access);
                Assert.False(File.Exists(Path.Combine(Burn(inst, "Burn"), "oppgjor.xml")));
                Assert.DoesNotContain("brent", utskrift);
            }
        }

        [Theory]
        [InlineData("QuaneRen.BurnCD")]
        [InlineData("SolsaRel.BrennCD.Funksjoner")]
        public void AStagedFileOfTheSameNameStopsTheBurnWithItsMessageAndIsClearedForTheNext(string klasse)
        {
            using (var inst = NyInstallasjon())
            {
                Directory.CreateDirectory(Burn(inst, "Burn"));
                File.WriteAllText(Path.Combine(Burn(inst, "Burn"), "oppgjor.xml"), "gammel");
                var access = Apne(inst, klasse, "vedlegg.pdf");
                Skjerm.Klikk(Skjerm.FinnVindu("^Brenn CD$"), 5, 5);
                Skjerm.FinnVindu("oppgjor.xml");
                Assert.DoesNotContain("brent", Lukk(access));
                Assert.Empty(Directory.GetFiles(Burn(inst, "Burn")));
                access = Apne(inst, klasse, "vedlegg.pdf");
                Skjerm.Klikk(Skjerm.FinnVindu("^Brenn CD$"), 5, 5);
                System.Threading.Thread.Sleep(1000);
                Assert.Contains("CD-brenner E:\\: 2 filer brent til", Lukk(access));
                Assert.Equal("<oppgjor/>", File.ReadAllText(Path.Combine(Burn(inst, "CD-plate"), "oppgjor.xml")));
            }
        }
    }
}
