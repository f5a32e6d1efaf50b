using System;
using System.Linq;
using System.Net;
using Xunit;

namespace AlraVio.Tests
{
    public class BokaDoktornTests
    {
        /// <summary>A call of the COM class with the service's user, password and address first, as the front end makes it.</summary>
        private static string Kall(Tjener tjener, string metode, string argumenter = null, string passord = "hemmelig")
        {
            return "b." + metode + " \"demo\", \"" + passord + "\", \"" + tjener.Adresse + "/SurgeryServices.asmx\"" + (argumenter == null ? "" : ", " + argumenter);
        }

        private static string Access(Tjener tjener, params string[] setninger)
        {
            using (var inst = new Installasjon("MSACCESS.exe", "QuaneRen.dll", "DrariMex.dll"))
            {
                return inst.Access(new[] { "Set b = CreateObject(\"DrariMex.Entry+EntryComClass\")" }.Concat(setninger).ToArray());
            }
        }

        private static Tjener NyTjener()
        {
            return new Tjener("BokaDoktorn.exe", "demo", "hemmelig", "1=Kari Fysio", "2=Hansen, Ola; MT");
        }

        [Fact]
        public void ResourcesAreListedAsTheCodeEncodesThem()
        {
            using (var tjener = NyTjener())
            {
                string ut = Access(tjener, Kall(tjener, "GetResources"), "Wait b.OnResourcesRecieved 20");
                Assert.Contains("b.OnResourcesRecieved(\"1,Kari Fysio;2,Hansen% Ola¤ MT\")", ut);
            }
        }

        [Fact]
        public void SlotsAreAddedAndDeletedWithTheirIdsAndTheCallersKey()
        {
            using (var tjener = NyTjener())
            {
                string ut = Access(tjener,
                  Kall(tjener, "AddSlot", "\"150120241030\", 30, \"\", \"1\", \"EXT1\""), "Wait b.OnAddSlotSendt 20",
                  Kall(tjener, "AddSlot", "\"150120241100\", 45, \"\", \"2\", \"EXT2\""), "Wait b.OnAddSlotSendt 20",
                  Kall(tjener, "DeleteSlot", "\"1001\", \"EXT3\""), "Wait b.OnSlotDeleted 20",
                  Kall(tjener, "AddSlot", "\"150120241045\", 30, \"\", \"2\", \"EXT4\""), "Wait b.OnFeil 20");
                Assert.Contains("b.OnAddSlotSendt(\"1001\", \"150120241030\", 30, \"1\", \"EXT1\")", ut);
                Assert.Contains("b.OnAddSlotSendt(\"1002\", \"150120241100\", 45, \"2\", \"EXT2\")", ut);
                Assert.Contains("b.OnSlotDeleted(\"1001\", \"EXT3\")", ut);
                Assert.Contains("b.OnFeil(\"The slot collides with another slot of the resource.\n\", \"EXT4\")", ut);
            }
        }

        [Fact]
        public void BookingsAndCancellationsMadeOnThePortalAreFetched()
        {
            using (var tjener = NyTjener())
            using (var web = new WebClient())
            {
                Access(tjener,
                  Kall(tjener, "AddSlot", "\"150120241030\", 30, \"\", \"1\", \"A\""), "Wait b.OnAddSlotSendt 20",
                  Kall(tjener, "AddSlot", "\"160120240900\", 30, \"\", \"2\", \"B\""), "Wait b.OnAddSlotSendt 20");
                string felter = string.Join("&", new[] { "CompanyName", "Information", "PatientAddress", "PatientEmail", "PatientInformation", "PatientInjuryNumber",
                  "PatientInsuranceNumber", "PatientName", "PatientPhone", "PatientSocialSecurityNumber", "PatientSymptom", "PaymentInformation", "InsuranceName", "InsuranceMessage" }
                  .Select(f => f + "=" + Uri.EscapeDataString(f + " å")));
                Assert.Equal("BD-1", web.DownloadString(tjener.Adresse + "/admin/book?slot=1001&ExcessAmount=250.5&" + felter));
                Assert.Equal("BD-2", web.DownloadString(tjener.Adresse + "/admin/book?slot=1002&PatientName=Ola"));
                Assert.Equal("BD-2", web.DownloadString(tjener.Adresse + "/admin/cancel?booking=BD-2&reason=Syk"));
                string nå = DateTime.Now.ToString("ddMMyyyy");

                string ut = Access(tjener,
                  Kall(tjener, "GetNewBookings"), "Wait b.OnNewBooking 20",
                  Kall(tjener, "GetNewBookings"), "Wait b.OnNewBooking 3",
                  Kall(tjener, "GetBookings", "\"150120240000\", \"150120242359\""), "Wait b.OnNewBooking 20",
                  Kall(tjener, "GetBookingsByResource", "\"010120240000\", \"310120242359\", \"1\""), "Wait b.OnNewBooking 20",
                  Kall(tjener, "GetNewCancellations"), "Wait b.OnNewCancellation 20",
                  Kall(tjener, "GetCancellations", "\"160120240000\", \"160120242359\""), "Wait b.OnNewCancellation 20",
                  Kall(tjener, "GetCancellationsByResource", "\"010120240000\", \"310120242359\", \"2\""), "Wait b.OnNewCancellation 20");
                string bestilling = "b.OnNewBooking(\"1001\", \"1\", \"150120241030\", 30, \"BD-1\", \"" + nå;
                Assert.Equal(3, ut.Split('\n').Count(l => l.StartsWith(bestilling)));
                Assert.Contains("\", \"CompanyName å\", \"Information å\", \"250,5\", \"PatientAddress å\", \"PatientEmail å\", \"PatientInformation å\", " +
                  "\"PatientInjuryNumber å\", \"PatientInsuranceNumber å\", \"PatientName å\", \"PatientPhone å\", \"PatientSocialSecurityNumber å\", " +
                  "\"PatientSymptom å\", \"PaymentInformation å\", \"InsuranceMessage å\", \"InsuranceName å\")", ut);
                Assert.Equal(3, ut.Split('\n').Count(l => l.StartsWith("b.OnNewCancellation(\"1002\", \"2\", \"160120240900\", 30, \"BD-2\", Nothing, Nothing, \"Syk\", \"" + nå)));
                Assert.Contains("Tidsavbrudd: ventet på b.OnNewBooking", ut);
            }
        }

        [Fact]
        public void AWrongPasswordGivesTheServicesFault()
        {
            using (var tjener = NyTjener())
            {
                string ut = Access(tjener, Kall(tjener, "GetNewBookings", passord: "feil"), "Wait b.OnFeil 20");
                Assert.Contains("b.OnFeil(\"Invalid uid or pwd.\n\", \"\")", ut);
            }
        }

        [Fact]
        public void AResourceIdThatIsNoNumberOrAnEmptyAddressGivesOnFeil()
        {
            using (var tjener = NyTjener())
            {
                string ut = Access(tjener, Kall(tjener, "AddSlot", "\"150120241030\", 30, \"\", \"en\", \"EXT1\""), "Wait b.OnFeil 20",
                  "b.AddSlot \"demo\", \"hemmelig\", \"\", \"150120241030\", 30, \"\", \"1\", \"EXT2\"", "Wait b.OnFeil 20",
                  "b.GetResources \"demo\", \"hemmelig\", \"\"", "Wait b.OnFeil 20", "Print \"videre\"");
                Assert.Contains("b.OnFeil(\"Input string was not in a correct format.\", \"EXT1\")", ut);
                Assert.DoesNotContain("Kall: AddSlot", tjener.Utskrift);
                // Execute throws on the call's own thread; the class hands it to OnFeil and the front end goes on.
                Assert.Contains("b.OnFeil(\"ServerAdress parameter missing", ut);
                Assert.Contains("\", \"EXT2\")", ut);
                Assert.EndsWith("\", \"\")\nvidere\n", ut);
            }
        }
    }
}
