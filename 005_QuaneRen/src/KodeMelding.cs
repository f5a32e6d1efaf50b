/*
 * Exposes to COM clients one message object that is filled in through string properties and
 * key/value calls, sent with SendMelding, and then read back. Every member works on the one
 * private melding field. Setters and SetVerdi create that field and its Fra/Til parts on demand,
 * while getters return an empty string when a part is missing. SendMelding passes melding and
 * apiHost to the Actor and, when a message comes back, replaces melding with it. As a result,
 * reads after a send show the reply rather than what was set. Each send reports its outcome both
 * as the return value and through OnMeldingSendt.
 */
using System;
using System.Runtime.InteropServices;
using QuaneRen.Common.KodeNokkel;

namespace QuaneRen
{
    /// <summary>
    /// COM sees this class under ClassId, reaches its members only through IKodeMelding because no
    /// class interface is generated, and receives its events through IKodeMeldingEvents.
    /// </summary>
    [Guid(ClassId)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces(typeof(IKodeMeldingEvents))]
    [ComVisible(true)]
    public class KodeMelding: IKodeMelding
    {
        /// <summary>
        /// ClassId is the identity the Guid attribute on this class uses.
        /// </summary>
        internal const string ClassId = "478BAA1E-C417-4F91-8B86-00EAC0911596";
        internal const string InterfaceId = "1BD0EBB7-C379-4653-B0C8-922866E6CE1F";
        internal const string EventsId = "1CDAACCC-650D-4915-A6BD-401D555C305E";

        /// <summary>
        /// One Actor per instance performs the sends, and melding is the message being built, which
        /// SendMelding may replace or clear.
        /// </summary>
        private readonly Common.KodeNokkel.Actor api = new Actor();
        private Common.KodeNokkel.Melding melding = new Melding();
        /// <summary>
        /// Passed unchanged to every send and never given a default, so it stays null until a
        /// client sets it.
        /// </summary>
        public string apiHost { get; set; }

        /// <summary>
        /// Hidden from COM as a type, while clients still receive the event through the source
        /// interface.
        /// </summary>
        [ComVisible(false)]
        public delegate void MeldingSendt(string status);
        public event MeldingSendt OnMeldingSendt;

        [ComVisible(false)]
        public delegate void Feil(string melding);
        public event Feil OnFeil;

        private void FireFeil(string melding)
        {
            if (OnFeil != null) OnFeil(melding);
        }
        /// <summary>
        /// Raises the event only when at least one handler is attached.
        /// </summary>
        private void FireMeldingSendt(string status)
        {
            if (OnMeldingSendt != null) OnMeldingSendt(status);            
        }
        
        /// <summary>
        /// Returns "ok" when the Actor returns a message and "ingen retur" when it returns null. If
        /// the Actor throws, it returns the exception message, a newline and the inner exception's
        /// text. OnMeldingSendt is raised with the same string in all three cases before returning.
        /// </summary>
        public string SendMelding()
        {
            string status = "";
            try
            {
                Melding retur = api.SendMelding(melding, apiHost);
                if (retur != null)
                {
                    // From here on, getters and GetVerdi read the returned message and setters
                    // edit it, so a second send resends the reply plus any changes.
                    melding = retur;
                    status = "ok";
                }
                else
                {
                    // With melding cleared, every getter returns "" until a setter or SetVerdi
                    // creates a fresh, empty Melding.
                    melding = null;
                    status = "ingen retur";
                }
            }
            catch (Exception e)
            {
                // melding is left as it was before the call, so the same content can be sent
                // again.
                status = e.Message + Environment.NewLine + e.InnerException;
            }
            FireMeldingSendt(status);
            
            return status;
        }

        /// <summary>
        /// Updates the first row whose key is exactly equal (case-sensitive), or appends a new row
        /// when none matches. For example, SetVerdi("a","1") followed by SetVerdi("a","2") leaves a
        /// single row a=2.
        /// </summary>
        public void SetVerdi(string key, string value)
        {
            bool harRad = false;
            if (melding == null)
                {
                    melding = new Melding();
                }

            // Verdier may be null, so the list is created further down only when a row actually
            // has to be added.
            if (melding.Verdier != null)
			{
                foreach (Rad rad in melding.Verdier)
                    {
                        if (rad.key == key)
                        {
                            rad.value = value;
                            harRad = true;
                            break;
                        }
                    }
			}
            if (!harRad)
                {
                    if (melding.Verdier == null)
                    {
                        melding.Verdier = new System.Collections.Generic.List<Rad>();
                    }
                    Rad nyRad = new Rad() { key = key, value = value };
                    melding.Verdier.Add(nyRad);
                }
        }

        /// <summary>
        /// Returns the value of the first row with a matching key, or "" when the message, its list
        /// or the key is missing.
        /// </summary>
        public string GetVerdi(string key)
        {
            string value = "";
            if (melding == null)
            {
                return "";
            }
            if (melding.Verdier == null)
            {
                return "";
            }

            foreach (Rad rad in melding.Verdier)
            {
                if (rad.key == key)
                {
                    value = rad.value;
                    break;
                }
            }
            return value;
        }

        /// <summary>
        /// Joins all row keys in list order with commas and no spaces, so rows a and b give "a,b".
        /// An empty or missing list gives "".
        /// </summary>
        public string Keys 
        { 
            get
            {
                string nokler = "";
                if (melding != null && melding.Verdier != null)
                {
                    foreach (Rad rad in melding.Verdier)
                    {
                        if (nokler.Length > 0) nokler = nokler + ","; 
                        nokler = nokler + rad.key;
                    }
                 }
                return nokler;
                }            
        }

        /// <summary>
        /// Setting the version creates the message first if SendMelding cleared it.
        /// </summary>
        public string fraVersjon
        {
            get 
            { 
                if (melding==null) return "";
                return melding.Versjon;
            }
            set 
            { 
                if (melding==null)
                {
                    melding = new Melding();
                }
                melding.Versjon = value;
                }            
        }

        /// <summary>
        /// The Fra part uses the Til type. Setting any fra property creates both the message and
        /// the Fra part when absent, so setting only fraDaid yields a message whose Fra holds just
        /// daid.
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
                
                return "";
           }
            set
            {
                if (melding == null)
                {
                    melding = new Melding();
                }
                if (melding.Fra == null)
                {
                    melding.Fra = new Til();
                }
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
                if (melding == null)
                {
                    melding = new Melding();
                }
                if (melding.Fra == null)
                {
                    melding.Fra = new Til();
                }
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
                if (melding == null)
                {
                    melding = new Melding();
                }
                if (melding.Fra == null)
                {
                    melding.Fra = new Til();
                }
                melding.Fra.melding = value;
            }
        }

        /// <summary>
        /// Same pattern as the fra properties, applied to the Til part of the message.
        /// </summary>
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
                if (melding == null)
                {
                    melding = new Melding();
                }
                if (melding.Til == null)
                {
                   melding.Til = new Til();
                }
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
                if (melding == null)
                {
                    melding = new Melding();
                }
                if (melding.Til == null)
                {
                   melding.Til = new Til();
                }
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
                if (melding == null)
                {
                    melding = new Melding();
                }
                if (melding.Til == null)
                {
                   melding.Til = new Til();
                }
               melding.Til.melding = value;
            }
        }

        /// <summary>
        /// Like the other setters, this recreates the message when it is null, so setting oppgave
        /// after an "ingen retur" send starts a new, otherwise empty message.
        /// </summary>
        public string oppgave
        {
            get
            {
                if (melding == null) return "";
                return melding.Oppgave;
           }
            set
            {
                if (melding == null)
                {
                    melding = new Melding();
                }
                melding.Oppgave = value;
            }
        }

        /// <summary>
        /// Reports the version of the assembly this class is compiled into, as
        /// Major.Minor.Build.Revision.
        /// </summary>
        public string ModulVersjon()
        {
            return System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString();
        }

        /// <summary>
        /// Passed straight through to Focus so COM clients can bring a window forward. An empty
        /// string means no exception was caught.
        /// </summary>
        public string GiveAppTheFocus(string processName)
        {
            return Utilities.Application.Focus.GiveAppTheFocus(processName);
        }
        public string GiveSpecifiedAppTheFocus(int processID)
        {
            return Utilities.Application.Focus.GiveSpecifiedAppTheFocus(processID);
        }

    }
}
