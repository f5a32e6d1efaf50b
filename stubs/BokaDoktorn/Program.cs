// Stand-in for the online booking service (SOAP 1.1, SurgeryServices v2), which is not to be had here. It is built
// from the same contract source as 003_DrariMex, so both sides read each other, and keeps its state in memory:
//   BokaDoktorn.exe <port> <uid> <pwd> "<id>=<name>" …   (the practice's resources, one an argument)
// It listens on 127.0.0.1 only. Any path takes the SOAP calls; the operations the client calls do their work
// (resources, slots, bookings and cancellations), a wrong uid or pwd is a fault. A small admin route does what a
// patient does on the portal:
//   GET /admin/book?slot=<slot id>&PatientName=…&…   books a free slot (any BookingTransfer member by name, and
//                                                     InsuranceName / InsuranceMessage); answers the booking number
//   GET /admin/cancel?booking=<number>&reason=…       cancels a booking and frees its slot
// Times go out without a time-zone offset.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Reflection;
using System.Runtime.Serialization;
using System.Text;
using System.Web;
using System.Xml;
using DrariMex.Proxy.BokaDoktorn;

namespace BokaDoktorn
{
    static class Program
    {
        private const string Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        private const string Ns = "http://services.bokadoktorn.se/SurgeryServices/v2/";

        static void Main(string[] args)
        {
            Tjeneste tjeneste = new Tjeneste(args[1], args[2], args.Skip(3));
            HttpListener lytter = new HttpListener();
            lytter.Prefixes.Add("http://127.0.0.1:" + args[0] + "/");
            lytter.Start();
            Console.WriteLine("BokaDoktorn lytter på http://127.0.0.1:" + args[0] + "/");
            while (true)
            {
                HttpListenerContext kontekst = lytter.GetContext();
                lock (tjeneste)
                {
                    try
                    {
                        if (kontekst.Request.Url.AbsolutePath.StartsWith("/admin/"))
                        {
                            Skriv(kontekst.Response, 200, "text/plain", tjeneste.Admin(kontekst.Request.Url.AbsolutePath,
                              HttpUtility.ParseQueryString(kontekst.Request.Url.Query, Encoding.UTF8)));
                        }
                        else
                        {
                            Skriv(kontekst.Response, 200, "text/xml", Kall(tjeneste, kontekst.Request.InputStream));
                        }
                    }
                    catch (Exception feil)
                    {
                        while (feil is TargetInvocationException) { feil = feil.InnerException; }
                        Console.WriteLine("Feil: " + feil.Message);
                        Skriv(kontekst.Response, 500, "text/xml", "<s:Envelope xmlns:s=\"" + Soap + "\"><s:Body><s:Fault><faultcode>s:Client</faultcode><faultstring>" +
                          System.Security.SecurityElement.Escape(feil.Message) + "</faultstring></s:Fault></s:Body></s:Envelope>");
                    }
                }
            }
        }

        /// <summary>Reads the operation's request body from the SOAP envelope, runs it and writes the response body in one.</summary>
        private static string Kall(Tjeneste tjeneste, Stream innhold)
        {
            XmlReader leser = XmlReader.Create(innhold);
            leser.ReadToFollowing("Body", Soap);
            leser.Read();
            leser.MoveToContent();
            string operasjon = leser.LocalName;
            Console.WriteLine("Kall: " + operasjon);
            Type type = typeof(TimePeriodOption).Assembly.GetType("DrariMex.Proxy.BokaDoktorn." + operasjon + "RequestBody");
            MethodInfo metode = typeof(Tjeneste).GetMethod(operasjon);
            if (type == null || metode == null) { throw new NotSupportedException("Operasjonen " + operasjon + " finnes ikke her."); }
            object foresporsel = new DataContractSerializer(type, operasjon, Ns).ReadObject(leser);
            object svar = metode.Invoke(tjeneste, new[] { foresporsel });

            StringBuilder xml = new StringBuilder();
            using (XmlWriter skriver = XmlWriter.Create(xml, new XmlWriterSettings { OmitXmlDeclaration = true }))
            {
                skriver.WriteStartElement("s", "Envelope", Soap);
                skriver.WriteStartElement("s", "Body", Soap);
                new DataContractSerializer(svar.GetType(), operasjon + "Response", Ns).WriteObject(skriver, svar);
                skriver.WriteEndElement();
                skriver.WriteEndElement();
            }
            return xml.ToString();
        }

        private static void Skriv(HttpListenerResponse svar, int status, string type, string tekst)
        {
            byte[] data = Encoding.UTF8.GetBytes(tekst);
            svar.StatusCode = status;
            svar.ContentType = type + "; charset=utf-8";
            svar.ContentLength64 = data.Length;
            svar.OutputStream.Write(data, 0, data.Length);
            svar.Close();
        }
    }

    /// <summary>The service's operations over its state in memory.</summary>
    class Tjeneste
    {
        private readonly string uid;
        private readonly string pwd;
        private readonly List<ResourceTransfer> ressurser = new List<ResourceTransfer>();
        private readonly List<SlotTransfer> tider = new List<SlotTransfer>();
        private readonly List<BookingTransfer> bestillinger = new List<BookingTransfer>();
        private readonly List<CancelledBookingTransfer> avbestillinger = new List<CancelledBookingTransfer>();
        private readonly HashSet<object> levert = new HashSet<object>();
        private long nesteTid = 1001;
        private int nesteBestilling = 1;

        internal Tjeneste(string uid, string pwd, IEnumerable<string> ressursliste)
        {
            this.uid = uid;
            this.pwd = pwd;
            foreach (string ressurs in ressursliste)
            {
                string[] deler = ressurs.Split(new[] { '=' }, 2);
                ressurser.Add(new ResourceTransfer { Id = long.Parse(deler[0]), Name = deler[1] });
            }
        }

        private void Sjekk(string bruker, string passord)
        {
            if (bruker != uid || passord != pwd) { throw new UnauthorizedAccessException("Invalid uid or pwd."); }
        }

        private static DateTime Nå()
        {
            DateTime nå = DateTime.Now;
            return new DateTime(nå.Year, nå.Month, nå.Day, nå.Hour, nå.Minute, 0, DateTimeKind.Unspecified);
        }

        public GetResourcesResponseBody GetResources(GetResourcesRequestBody foresporsel)
        {
            Sjekk(foresporsel.uid, foresporsel.pwd);
            return new GetResourcesResponseBody(ressurser.ToArray());
        }

        public AddSlotResponseBody AddSlot(AddSlotRequestBody foresporsel)
        {
            Sjekk(foresporsel.uid, foresporsel.pwd);
            ResourceTransfer ressurs = ressurser.FirstOrDefault(r => r.Id == foresporsel.resourceId);
            if (ressurs == null) { throw new ArgumentException("Unknown resource " + foresporsel.resourceId + "."); }
            if (foresporsel.durationMinutes == 0) { throw new ArgumentException("A slot must last at least one minute."); }
            DateTime start = DateTime.SpecifyKind(foresporsel.time, DateTimeKind.Unspecified);
            DateTime slutt = start.AddMinutes(foresporsel.durationMinutes);
            if (tider.Any(t => t.Resource.Id == ressurs.Id && t.Time < slutt && start < t.Time.AddMinutes(t.DurationMinutes)))
            {
                throw new InvalidOperationException("The slot collides with another slot of the resource.");
            }
            SlotTransfer tid = new SlotTransfer { Id = nesteTid++, Time = start, DurationMinutes = foresporsel.durationMinutes, Restrictions = foresporsel.restrictions, Resource = ressurs };
            tider.Add(tid);
            return new AddSlotResponseBody(tid.Id);
        }

        public DeleteSlotByIdResponseBody DeleteSlotById(DeleteSlotByIdRequestBody foresporsel)
        {
            Sjekk(foresporsel.uid, foresporsel.pwd);
            SlotTransfer tid = tider.FirstOrDefault(t => t.Id == foresporsel.identifier);
            if (tid == null) { throw new ArgumentException("Unknown slot " + foresporsel.identifier + "."); }
            if (bestillinger.Any(b => b.Slot == tid)) { throw new InvalidOperationException("Slot " + tid.Id + " is booked."); }
            tider.Remove(tid);
            return new DeleteSlotByIdResponseBody(tid.Id);
        }

        public GetNewBookingsResponseBody GetNewBookings(GetNewBookingsRequestBody foresporsel)
        {
            Sjekk(foresporsel.uid, foresporsel.pwd);
            return new GetNewBookingsResponseBody(bestillinger.Where(b => levert.Add(b)).ToArray());
        }

        public GetNewCancellationsResponseBody GetNewCancellations(GetNewCancellationsRequestBody foresporsel)
        {
            Sjekk(foresporsel.uid, foresporsel.pwd);
            return new GetNewCancellationsResponseBody(avbestillinger.Where(a => levert.Add(a)).ToArray());
        }

        public GetBookingsByTimePeriodResponseBody GetBookingsByTimePeriod(GetBookingsByTimePeriodRequestBody f)
        {
            Sjekk(f.uid, f.pwd);
            return new GetBookingsByTimePeriodResponseBody(Bestillinger(f.timePeriodOption, f.fromDate, f.toDate, null));
        }

        public GetBookingsByTimePeriodAndResourceResponseBody GetBookingsByTimePeriodAndResource(GetBookingsByTimePeriodAndResourceRequestBody f)
        {
            Sjekk(f.uid, f.pwd);
            return new GetBookingsByTimePeriodAndResourceResponseBody(Bestillinger(f.timePeriodOption, f.fromDate, f.toDate, f.resourceId));
        }

        public GetCancellationsByTimePeriodResponseBody GetCancellationsByTimePeriod(GetCancellationsByTimePeriodRequestBody f)
        {
            Sjekk(f.uid, f.pwd);
            return new GetCancellationsByTimePeriodResponseBody(Avbestillinger(f.timePeriodOption, f.fromDate, f.toDate, null));
        }

        public GetCancellationsByResourceAndTimePeriodResponseBody GetCancellationsByResourceAndTimePeriod(GetCancellationsByResourceAndTimePeriodRequestBody f)
        {
            Sjekk(f.uid, f.pwd);
            return new GetCancellationsByResourceAndTimePeriodResponseBody(Avbestillinger(f.timePeriodOption, f.fromDate, f.toDate, f.resourceId));
        }

        private BookingTransfer[] Bestillinger(TimePeriodOption valg, DateTime fra, DateTime til, long? ressurs)
        {
            return bestillinger.Where(b => IPerioden(valg == TimePeriodOption.SlotDate ? b.Slot.Time : b.BookedDate, fra, til) &&
              (ressurs == null || b.Slot.Resource.Id == ressurs)).ToArray();
        }

        private CancelledBookingTransfer[] Avbestillinger(TimePeriodOption valg, DateTime fra, DateTime til, long? ressurs)
        {
            return avbestillinger.Where(a => IPerioden(valg == TimePeriodOption.SlotDate ? a.Slot.Time : a.CancelledDate, fra, til) &&
              (ressurs == null || a.Slot.Resource.Id == ressurs)).ToArray();
        }

        private static bool IPerioden(DateTime tid, DateTime fra, DateTime til)
        {
            return tid >= fra && tid <= til;
        }

        /// <summary>What a patient does on the portal: books a free slot or cancels a booking.</summary>
        internal string Admin(string sti, System.Collections.Specialized.NameValueCollection verdier)
        {
            if (sti == "/admin/book")
            {
                SlotTransfer tid = tider.FirstOrDefault(t => t.Id.ToString() == verdier["slot"]);
                if (tid == null || bestillinger.Any(b => b.Slot == tid)) { throw new InvalidOperationException("Slot " + verdier["slot"] + " is not free."); }
                BookingTransfer bestilling = new BookingTransfer { Slot = tid, BookingNumber = "BD-" + nesteBestilling++, BookedDate = Nå() };
                foreach (PropertyInfo medlem in typeof(BookingTransfer).GetProperties().Where(p => p.PropertyType == typeof(string) && verdier[p.Name] != null))
                {
                    medlem.SetValue(bestilling, verdier[medlem.Name], null);
                }
                if (verdier["ExcessAmount"] != null) { bestilling.ExcessAmount = decimal.Parse(verdier["ExcessAmount"], System.Globalization.CultureInfo.InvariantCulture); }
                if (verdier["InsuranceName"] != null)
                {
                    bestilling.InsuranceInstruction = new InsuranceInstructionTransfer { Name = verdier["InsuranceName"], Message = verdier["InsuranceMessage"] };
                }
                bestillinger.Add(bestilling);
                return bestilling.BookingNumber;
            }
            if (sti == "/admin/cancel")
            {
                BookingTransfer bestilling = bestillinger.FirstOrDefault(b => b.BookingNumber == verdier["booking"]);
                if (bestilling == null) { throw new ArgumentException("Unknown booking " + verdier["booking"] + "."); }
                bestillinger.Remove(bestilling);
                avbestillinger.Add(new CancelledBookingTransfer
                {
                    Slot = bestilling.Slot, BookingNumber = bestilling.BookingNumber, CompanyName = bestilling.CompanyName,
                    Information = bestilling.Information, Reason = verdier["reason"], CancelledDate = Nå()
                });
                return bestilling.BookingNumber;
            }
            throw new NotSupportedException(sti);
        }
    }
}
