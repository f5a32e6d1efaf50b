/*
 * Declares the COM contract for composing and sending a coded message with sender and recipient
 * details and key/value entries. It also declares the dispatch events that report a sent message
 * or an error.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace QuaneRen
{
    [Guid("1BD0EBB7-C379-4653-B0C8-922866E6CE1F")]
    [ComVisible(true)]
    public interface IKodeMelding
    {
        string ModulVersjon();
        string GiveAppTheFocus(string processName);
        string GiveSpecifiedAppTheFocus(int processID);

        /// <summary>
        /// The fra and til properties match by name the Fra and Til fields of the KodeNokkel
        /// Melding, and SetVerdi and GetVerdi match its key/value rows.
        /// </summary>
        string fraVersjon { get; set; }
        string fraDaid { get; set; }
        string fraEpostadresse { get; set; }
        string fraMelding { get; set; }
        string tilDaid { get; set; }
        string tilEpostadresse { get; set; }
        string tilMelding { get; set; }
        string oppgave { get; set; }
        string apiHost { get; set; }

        string SendMelding();
        void SetVerdi(string key, string value);
        string GetVerdi(string key);

        string Keys { get; }
    }

    [Guid("1CDAACCC-650D-4915-A6BD-401D555C305E")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComVisible(true)]
    public interface IKodeMeldingEvents
    {
        void OnMeldingSendt(string status);
        void OnFeil(string melding);
    }
}
