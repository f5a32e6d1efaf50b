/*
 * Declares the COM contract for sending one SMS through a configurable host, and the dispatch
 * event that reports the result.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace QuaneRen
{
    [Guid("80D7FAE6-E06A-4D2D-BC95-8572F157A041")]
    [ComVisible(true)]
    public interface ISmsMelding
    {
        string ModulVersjon();
        string GiveAppTheFocus(string processName);
        string GiveSpecifiedAppTheFocus(int processID);
        string smsHost { get; set; }
        string SendSMS(string id, string password, string to, string message, string schedule);
    }

    [Guid("8A700F9B-3FAF-4004-85F5-35CB66B1A7AD")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComVisible(true)]
    public interface ISmsMeldingEvents
    {
        /// <summary>
        /// The event's last four arguments match the ok, MessageId, Status and ErrorText outputs of
        /// SmsModel.
        /// </summary>
        void OnSMSSendt(string to, string message, string schedule, bool ok, string MessageId, string Status, string ErrorText);
    }
}
