/*
 * Sends one SMS per call for COM clients by packing the arguments into an SmsModel and handing it
 * to a Common.Sms.Actor whose base URL comes from smsHost. The outcome is reported two ways:
 * OnSMSSendt carries the result fields, and the return value is the Actor's retur text or an error
 * string.
 */
using System;
using System.Runtime.InteropServices;
using QuaneRen.Common.Sms;

namespace QuaneRen
{
    [Guid(ClassId)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces(typeof(ISmsMeldingEvents))]
    [ComVisible(true)]
    public class SmsMelding: ISmsMelding
    {
        internal const string ClassId = "7C980008-B683-48B0-B16F-753F6C259809";
        internal const string InterfaceId = "80D7FAE6-E06A-4D2D-BC95-8572F157A041";
        internal const string EventsId = "8A700F9B-3FAF-4004-85F5-35CB66B1A7AD";

        private readonly Common.Sms.Actor sms = new Actor();

        [ComVisible(false)]
        public delegate void SMSSendt(string to, string message, string schedule, bool ok, string MessageId, string Status, string ErrorText);
        public event SMSSendt OnSMSSendt;

        [ComVisible(false)]
        public delegate void Feil(string melding);

        /// <summary>
        /// Copied into the Actor's baseURL at each send, so a change takes effect on the next
        /// SendSMS.
        /// </summary>
        public string smsHost { get; set; }

        private void FireSMSSendt(string to, string message, string schedule, bool ok, string MessageId, string Status, string ErrorText)
        {
            if (OnSMSSendt != null) OnSMSSendt(to, message, schedule, ok, MessageId, Status, ErrorText);
        }

        public string SendSMS(string id, string password, string to, string message, string schedule)
        {
            // The result fields start as empty strings with ok=false, so the null-result path can
            // report these defaults.
            SmsModel sModel = new SmsModel { id=id, password=password, to=to, message=message, schedule=schedule,
                retur="", ok=false, MessageId="", Status="", ErrorText=""}; 
            string retur;
            try
            {
                sms.baseURL = this.smsHost;
                SmsModel resultat = sms.SendSMS(sModel); 
                // A returned model raises OnSMSSendt with the result's fields and returns its
                // retur. A null result raises the event with the request's to, message and
                // schedule, ok=false and empty ID, status and error, then returns "".
                if (resultat != null)
                {
                    FireSMSSendt(resultat.to, resultat.message, resultat.schedule, resultat.ok, resultat.MessageId, resultat.Status, resultat.ErrorText);
                    retur = resultat.retur;
                    resultat = null;
                    sModel = null;
               }
                else
                {
                    FireSMSSendt(sModel.to, sModel.message, sModel.schedule, false, sModel.MessageId, sModel.Status, sModel.ErrorText);
                    resultat = null;
                    sModel = null;
                    retur = "";
                }
            }
            catch (Exception e)
            {
                // No event is raised on an exception, so the caller sees only this prefixed
                // message.
                retur = "Feil under sending av SMS:" + e.Message;
            }
            return retur;
        }

        public string ModulVersjon()
        {
            return System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString();
        }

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
