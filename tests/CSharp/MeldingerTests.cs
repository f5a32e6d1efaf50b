using Xunit;

namespace AlraVio.Tests
{
    public class MeldingerTests
    {
        private static Installasjon NyInstallasjon()
        {
            return new Installasjon("MSACCESS.exe", "QuaneRen.dll", "EldaLixC.dll");
        }

        [Theory]
        [InlineData("EldaLixC.Entry+EntryComClass")]
        [InlineData("QuaneRen.KodeMelding")]
        public void AMessageWithTwoValuesIsSentAndTheAnswerReadBack(string klasse)
        {
            using (var inst = NyInstallasjon())
            using (var tjener = new Tjener("Meldinger.exe"))
            {
                string ut = inst.Access(
                  "Set m = CreateObject(\"" + klasse + "\")",
                  "m.apiHost = \"" + tjener.Adresse + "\"",
                  "m.fraVersjon = \"5.16\"",
                  "m.oppgave = \"hentbruker\"",
                  "m.fraDaid = \"D1\"",
                  "m.tilEpostadresse = \"kari@example.no\"",
                  "m.SetVerdi \"navn\", \"Kåre Ås\"",
                  "m.SetVerdi \"antall\", \"2\"",
                  "Print m.SendMelding",
                  "Print m.Keys",
                  "Print m.GetVerdi(\"navn\")",
                  "Print m.tilEpostadresse");
                Assert.Contains("m.OnMeldingSendt(\"ok\")\nok\nnavn,antall\nKåre Ås\nkari@example.no\n", ut);
                Assert.Contains("POST /api/meldings/post {\"Versjon\":\"5.16\",\"fra\":{\"daid\":\"D1\",\"epostadresse\":null,\"melding\":null}," +
                  "\"oppgave\":\"hentbruker\",\"til\":{\"daid\":null,\"epostadresse\":\"kari@example.no\",\"melding\":null}," +
                  "\"verdier\":[{\"key\":\"navn\",\"value\":\"Kåre Ås\"},{\"key\":\"antall\",\"value\":\"2\"}]}", tjener.Utskrift);
            }
        }

        [Fact]
        public void SmsThroughTheOlderGatewayIsOkOnlyWithTheRightPassword()
        {
            using (var inst = NyInstallasjon())
            using (var tjener = new Tjener("Meldinger.exe", "5.16", "alravio", "hemmelig"))
            {
                string ut = inst.Access(
                  "Set m = CreateObject(\"EldaLixC.Entry+EntryComClass\")",
                  "m.smsHost = \"" + tjener.Adresse + "/sms.php\"",
                  "Print m.SendSMS(\"alravio\", \"hemmelig\", \"4799999999\", \"Hei på deg, Ærlige Øystein\", \"\")",
                  "Print m.SendSMS(\"alravio\", \"feil\", \"4799999999\", \"Hei\", \"\")");
                Assert.Contains("m.OnSMSSendt(\"4799999999\", \"Hei på deg, Ærlige Øystein\", \"\", True)\nOK 1\n", ut);
                Assert.Contains("m.OnSMSSendt(\"4799999999\", \"Hei\", \"\", False)\nAuth failed\n", ut);
                Assert.Contains("get /sms.php?id=alravio&password=hemmelig&to=4799999999&message=hei+p%c3%a5+deg%2c+%c3%86rlige+%c3%98ystein&schedule=\n",
                  tjener.Utskrift.ToLowerInvariant());
            }
        }

        [Fact]
        public void SmsThroughTheJsonGatewayGivesItsErrorTextToTheEvent()
        {
            using (var inst = NyInstallasjon())
            using (var tjener = new Tjener("Meldinger.exe", "5.16", "alravio", "hemmelig"))
            {
                string ut = inst.Access(
                  "Set s = CreateObject(\"QuaneRen.SmsMelding\")",
                  "s.smsHost = \"" + tjener.Adresse + "/send/sms\"",
                  "s.SendSMS \"alravio\", \"hemmelig\", \"4799999999\", \"Hei på deg\", \"\"",
                  "s.SendSMS \"alravio\", \"feil\", \"4799999999\", \"Hei\", \"\"");
                Assert.Contains("s.OnSMSSendt(\"4799999999\", \"Hei på deg\", \"\", True, \"1\", \"Sent\", \"\")", ut);
                Assert.Contains("s.OnSMSSendt(\"4799999999\", \"Hei\", \"\", False, \"\", \"Failed\", \"Authentication failed\")", ut);
                Assert.Contains("POST /send/sms {\"message\":\"Hei på deg\",\"password\":\"hemmelig\",\"schedule\":\"\",\"to\":\"4799999999\",\"username\":\"alravio\"}", tjener.Utskrift);
            }
        }

        [Fact]
        public void AServerThatIsNotRunningGivesTheCodesOwnText()
        {
            using (var inst = NyInstallasjon())
            {
                int port;
                using (var tjener = new Tjener("Meldinger.exe")) { port = tjener.Port; }
                string ut = inst.Access(
                  "Set m = CreateObject(\"EldaLixC.Entry+EntryComClass\")",
                  "m.apiHost = \"http://127.0.0.1:" + port + "\"",
                  "m.smsHost = \"http://127.0.0.1:" + port + "/sms.php\"",
                  "Print m.SendMelding",
                  "Print m.SendSMS(\"alravio\", \"hemmelig\", \"4799999999\", \"Hei\", \"\")",
                  "Set k = CreateObject(\"QuaneRen.KodeMelding\")",
                  "k.apiHost = \"http://127.0.0.1:" + port + "\"",
                  "Print k.SendMelding",
                  "Set d = CreateObject(\"QuaneRen.KodeMelding\")",
                  "Print d.SendMelding",
                  "Set s = CreateObject(\"QuaneRen.SmsMelding\")",
                  "s.smsHost = \"http://127.0.0.1:" + port + "/send/sms\"",
                  "Print s.SendSMS(\"alravio\", \"hemmelig\", \"4799999999\", \"Hei\", \"\")");
                Assert.Contains("m.OnMeldingSendt(\"Kan ikke kontakte server. Er maskinen tilkoblet internett?\nSystem.Net.WebException", ut);
                Assert.Contains("m.OnSMSSendt(\"4799999999\", \"Hei\", \"\", False)\nFeil under sending av SMS:", ut);
                Assert.Contains("k.OnMeldingSendt(\"Kan ikke kontakte server. Er maskinen tilkoblet internett?", ut);
                // Without apiHost, KodeMelding sends to its default host, which can't be reached here.
                Assert.Contains("d.OnMeldingSendt(\"Kan ikke kontakte server. Er maskinen tilkoblet internett?", ut);
                Assert.Contains("s.OnSMSSendt(\"4799999999\", \"Hei\", \"\", False, \"\", \"Failed\", \"Error: ConnectFailure (Connection refused)\")\nFeil under sending av SMS:", ut);
            }
        }
    }
}
