/*
 * Exposes message and SMS sending to COM clients: IEntry is the callable interface, IEventsEntry
 * the dispatch event interface, and EntryComClass implements both. The class keeps one Melding
 * that callers build piece by piece through the fra and til properties, oppgave, fraVersjon and
 * SetVerdi. SendMelding then posts it and replaces it with the server's reply, so the same
 * properties read the answer. SendSMS builds a fresh request each time and shares only the
 * SmsMelding instance. Sends raise their matching event on the normal paths and also return a
 * status string.
 */
using QuaneRen.Utilities;
using EldaLixC.API;
using EldaLixC.Models;
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Runtime.InteropServices;

namespace EldaLixC
{
    public class Entry
    {
        
        /// <summary>
        /// This GUID must stay equal to InterfaceId below, because it is the interface identity
        /// that COM clients bind to.
        /// </summary>
        [Guid("29A54F57-4085-41F4-9941-3A6EDD0B783C")]
        public interface IEntry
        {
            string ModulVersjon();
            string fraVersjon { get; set; }
            string fraDaid { get; set; }
            string fraEpostadresse { get; set; }
            string fraMelding { get; set; }
            string tilDaid { get; set; }
            string tilEpostadresse { get; set; }
            string tilMelding { get; set; }
            string oppgave  {get; set;}

            string apiHost { get; set; }

            string smsHost { get; set; }

            /// <summary>
            /// Returns the reply text from the SMS endpoint or an error text. The success flag
            /// reaches the caller only through OnSMSSendt.
            /// </summary>
            string  SendSMS(string id, string password, string to, string message, string schedule );
            string  SendMelding(  );

            void SetVerdi(string key, string value);
            string GetVerdi(string key);

            string Keys { get; }

            string  GiveAppTheFocus(string processName);
            string GiveSpecifiedAppTheFocus(int processID);

        }

        /// <summary>
        /// IDispatch-only, so late-bound clients can receive the events. The method names here must
        /// match the event names in EntryComClass for COM to connect them.
        /// </summary>
        [InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("79140B89-0D87-46B0-AA7E-4011DA165F8A")]
        public interface IEventsEntry
        {
            void OnSMSSendt(string to, string message, string schedule, bool ok);
            void OnMeldingSendt(string status);
            void OnFeil(string melding);
        }

        /// <summary>
        /// ClassInterfaceType.None means COM sees only IEntry and the IEventsEntry events, not a
        /// generated class interface.
        /// </summary>
        [ClassInterface(ClassInterfaceType.None), Guid("3C19D804-025B-4ABB-AA30-E1309AE46D9E"),
        ComSourceInterfaces(typeof(IEventsEntry))]
        public class EntryComClass : IEntry
        {
            /// <summary>
            /// These repeat the GUIDs in the attributes and must be kept identical to them.
            /// </summary>
            internal const string ClassId = "3C19D804-025B-4ABB-AA30-E1309AE46D9E";
            internal const string InterfaceId = "29A54F57-4085-41F4-9941-3A6EDD0B783C";
            internal const string EventsId = "79140B89-0D87-46B0-AA7E-4011DA165F8A";
         

            /// <summary>
            /// The delegate types are hidden from COM; only the events built on them surface
            /// through IEventsEntry.
            /// </summary>
            [ComVisible(false)]
            public delegate void Feil(string melding);

            public event Feil OnFeil;

            /// <summary>
            /// Raising is skipped when no handler is attached, so calling it with no COM sink
            /// connected does nothing.
            /// </summary>
            void FireFeil(string melding) {
                if (OnFeil != null) OnFeil(melding);
            }

            [ComVisible(false)]
            public delegate void SMSSendt(string to, string message, string schedule, bool ok);

            public event SMSSendt OnSMSSendt;

            void FireSMSSendt(string to, string message, string schedule, bool ok) {
                if (OnSMSSendt != null) OnSMSSendt(to, message, schedule, ok);
            }

            [ComVisible(false)]
            public delegate void MeldingSendt(string status);

            public event MeldingSendt OnMeldingSendt;

            void FireMeldingSendt(string status) {
                if (OnMeldingSendt != null) OnMeldingSendt(status);
            }


            /// <summary>
            /// Getters return an empty string when the Melding is null, which happens after
            /// SendMelding got a null reply. Setters recreate it on demand so callers can keep
            /// filling it.
            /// </summary>
            public string fraVersjon {
                get {
                    if (melding == null) return "";
                    return melding.Versjon;
                }
                set {
                    if(melding == null) melding = new Melding();
                    melding.Versjon = value;
                }
            }

            /// <summary>
            /// The sender is stored in a Til object, the same type as the recipient. Setting any
            /// fra or til field creates that object if it is missing.
            /// </summary>
            public string fraDaid
            {
                get
                {
                    if (melding == null) return "";
                    if (melding.Fra != null)
                    {
                        return melding.Fra.daid;
                    }
                    return  "";
                }
                set
                {
                    if (melding == null) melding = new Melding();
                    if (melding.Fra == null) melding.Fra = new Til();
                    melding.Fra.daid = value;
                    
                }
            }

            public string fraEpostadresse
            {
                get
                {
                    if (melding == null) return "";
                    if (melding.Fra != null)
                    {
                        return melding.Fra.epostadresse;
                    }
                    return "";
                }
                set
                {
                    if (melding == null) melding = new Melding();
                    if (melding.Fra == null) melding.Fra = new Til();
                    melding.Fra.epostadresse = value;
                    
                }
            }

            public string fraMelding
            {
                get
                {
                    if (melding == null) return "";
                    if (melding.Fra != null)
                    {
                        return melding.Fra.melding;
                    }
                    return "";
                }
                set
                {
                    if (melding == null) melding = new Melding();
                    if (melding.Fra == null) melding.Fra = new Til();
                    melding.Fra.melding = value;
                }
            }

            public string tilDaid
            {
                get
                {

                    if (melding == null) return "";
                    if (melding.Til != null)
                    {
                        return melding.Til.daid;
                    }
                    return "";
                }
                set
                {

                    if (melding == null) melding = new Melding();
                    if (melding.Til == null) melding.Til = new Til();
                    melding.Til.daid = value;
                }
            }

            public string tilEpostadresse
            {
                get
                {

                    if (melding == null) return "";
                    if (melding.Til != null)
                    {
                        return melding.Til.epostadresse;
                    }
                    return "";
                }
                set
                {

                    if (melding == null) melding = new Melding();
                    if (melding.Til == null) melding.Til = new Til();
                    melding.Til.epostadresse = value;
                }
            }

            public string tilMelding
            {
                get
                {

                    if (melding == null) return "";
                    if (melding.Til != null)
                    {
                        return melding.Til.melding;
                    }
                    return "";
                }
                set
                {

                    if (melding == null) melding = new Melding();
                    if (melding.Til == null) melding.Til = new Til();
                    melding.Til.melding = value;
                }
            }

            public string oppgave {
                get
                {
                    if (melding == null) return "";
                    return melding.Oppgave;
                }
                set
                {
                    if (melding == null) melding = new Melding();
                    melding.Oppgave = value;
                }
            }

            public string apiHost { get; set; }
            public string smsHost { get; set; }

            

            /// <summary>
            /// Reports the version of this assembly as four dot-separated parts, for example
            /// 1.0.0.0.
            /// </summary>
            public string ModulVersjon()
            {
                return Assembly.GetExecutingAssembly().GetName().Version.ToString();
            }

            /// <summary>
            /// Updates the first row with a matching key or appends a new row. For example, with
            /// rows a=1, SetVerdi("a","2") changes it to a=2, and SetVerdi("b","3") appends b=3, so
            /// Keys reads "a,b". Keys are compared ordinally and case-sensitively.
            /// </summary>
            public void SetVerdi(string key, string value)
            {
                // Set when an existing row was updated, so the append step below is skipped.
                bool koekollektiv = false;
                if (melding == null) melding = new Melding();

                if (melding.Verdier != null)
                {
                    foreach (EldaLixC.Models.Rad r in melding.Verdier)
                    {
                        if (r.key == key)
                        {
                            r.value = value;
                            koekollektiv = true;
                            break;
                        }
                    }
                }


                if (!koekollektiv)
                {
                    if (melding.Verdier == null) melding.Verdier = new List<Models.Rad>();
                    EldaLixC.Models.Rad r = new Models.Rad();
                    r.key = key;
                    r.value = value;
                    melding.Verdier.Add(r);
                }
            }

            /// <summary>
            /// Returns the value of the first row whose key matches, or an empty string when there
            /// is no Melding, no list or no match.
            /// </summary>
            public string GetVerdi(string key)
            {
                string retur = "";
                if (melding == null) return "";
                if (melding.Verdier == null) return "";
                   
                foreach (EldaLixC.Models.Rad r in melding.Verdier)
                {
                    if (r.key == key)
                    {
                        retur = r.value;
                        break;
                    }
                }
                return retur;
            }

            /// <summary>
            /// Joins the keys in list order with commas and no spaces. An empty string means no
            /// values are set.
            /// </summary>
            public string Keys
            {
                get
                {
                    string retur = "";

                    if (melding != null && melding.Verdier != null)
                    {
                        foreach (EldaLixC.Models.Rad r in melding.Verdier)
                        {
                            if (retur.Length > 0) retur += ",";
                            retur += r.key;
                        }
                    }


                    return retur;
                }
            }


            /// <summary>
            /// Reused for every SendMelding; MeldingsAPI holds no per-call state.
            /// </summary>
            API.MeldingsAPI api = new MeldingsAPI();


            /// <summary>
            /// Builds a fresh SmsModel per call, so nothing from one SMS carries over to the next
            /// apart from the endpoint address.
            /// </summary>
            public string SendSMS(string id, string password, string to, string message, string schedule)
            {
                string retur = "";
                SmsModel melding = new SmsModel{  id = id, password = password, to = to, message = message, schedule = schedule, retur =""};

                try
                {
                    // Copied on every call, so a change to smsHost takes effect on the next send.
                    // A null or empty value makes SmsMelding use its default address.
                    sms.baseURL = this.smsHost;
                    EldaLixC.Models.SmsModel returmelding = sms.SendSMS(melding);
                    if (returmelding != null)
                    {
                        // ok comes from SmsMelding: it is true for any reply except "Auth failed".
                        FireSMSSendt(returmelding.to, returmelding.message, returmelding.schedule, returmelding.ok);
                        retur = returmelding.retur;

                        melding = null;
                        returmelding = null;
                    }
                    else
                    {
                        // With no returned model the event still fires, reporting the request
                        // fields and failure.
                        FireSMSSendt(melding.to, melding.message, melding.schedule, false);
                        returmelding = null;
                        melding = null;
                        retur = "";
                    }
                }
                catch (Exception e)
                {
                    // An exception here skips the event, so the caller only sees the returned
                    // text.
                    retur = "Feil under sending av SMS:" + e.Message;
                }

                return retur;

            }

            /// <summary>
            /// Posts the current Melding to apiHost, or to the HOST setting when apiHost is empty.
            /// Returns "ok", "ingen retur" or an error text, and raises OnMeldingSendt with the
            /// same string.
            /// </summary>
            public string SendMelding()
            {
                string retur = "";
                try
                {
                    EldaLixC.Models.Melding returMelding = api.SendMelding(this.melding, this.apiHost);

                    if (returMelding != null)
                    {
                        // The server's reply replaces the local Melding, so later reads of the
                        // properties and values show the reply rather than what was sent.
                        this.melding = returMelding;
                        retur = "ok";
                    }
                    else
                    {
                        // Clearing it makes every getter return empty strings until a setter
                        // creates a new Melding.
                        this.melding = null;
                        retur = "ingen retur";
                    }
                }
                catch (Exception e)
                {
                    // On failure the local Melding stays unchanged, so the same content can be
                    // sent again. The text is the wrapper message, a newline, then the inner
                    // exception's text.
                    retur = e.Message + System.Environment.NewLine + e.InnerException;
                }
                FireMeldingSendt(retur);

                return retur;
            }

            /// <summary>
            /// The single message shared by all properties, SetVerdi, GetVerdi, Keys and
            /// SendMelding. It starts empty but may become null after a send, which is why every
            /// accessor checks for null.
            /// </summary>
            EldaLixC.Models.Melding melding = new Melding();
            /// <summary>
            /// One SmsMelding is reused; its baseURL is overwritten from smsHost before each send.
            /// </summary>
            SmsMelding sms = new SmsMelding();

            /// <summary>
            /// Both focus methods forward to QuaneRen.Utilities.Application.Focus and return its
            /// string unchanged.
            /// </summary>
            public string GiveAppTheFocus(string processName)
            {
                return QuaneRen.Utilities.Application.Focus.GiveAppTheFocus(processName);
            }

            public string GiveSpecifiedAppTheFocus(int processID)
            {
                return QuaneRen.Utilities.Application.Focus.GiveSpecifiedAppTheFocus(processID);
            }
        }
    }
}
