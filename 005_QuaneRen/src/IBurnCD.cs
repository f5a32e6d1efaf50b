/*
 * Declares the COM contract for handing files to a CD burning component and running it, plus a
 * dispatch-only event interface with a completion callback.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace QuaneRen
{
    [Guid("F590609A-8FBF-4D0B-93D7-752FDA701A92")]
    [ComVisible(true)]
    public interface IBurnCD
    {
        int SetMotherHWND { set; get; }
        string SetFile { set; get; }
        void AddFile(string fil);
        void Execute();
    }

    [Guid("D8AA7490-6237-4735-B94E-7D4BB379D291")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComVisible(true)]
    public interface IBurnCDEvents
    {
        void OnDone();
    }
}
