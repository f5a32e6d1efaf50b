/*
 * Declares the COM contract for importing a BehandlerKrav file for a given terapeutID and for
 * setting the DataFile, SystemFile, PostFile and RegningFile paths. It also declares the dispatch
 * events that report errors, completion and each imported patient, series and treatment.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

using QuaneRen.GUIs.BrennCD;
using QuaneRen.GUIs.StartUtforBruker;
using QuaneRen.GUIs.ValgLogin;

namespace QuaneRen
{
    [Guid("E49BC4A7-18AF-4997-AC0B-84EF452994D6")]
    [ComVisible(true)]
    public interface IOppgjoerImport
    {
        string ModulVersjon();
        string GiveAppTheFocus(string processName);
        string GiveSpecifiedAppTheFocus(int processID);

        void ImportBehandlerKrav(int terapeutID, string fil);
        void DataFile(string dataFile);
        void SystemFile(string systemFile);
        void PostFile(string postFile);
        void RegningFile(string regningFile);
    }

    [Guid("F05BA319-20B0-4F3A-8160-FBCE9DB17646")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComVisible(true)]
    public interface IOppgjoerImportEvents
    {
        void OnFeil(string melding);
        void OnFerdig();
        void OnPasientImportert(int id, string navn);
        /// <summary>
        /// Dates in these events travel as strings, so their format is set by whatever raises them.
        /// </summary>
        void OnSerieImportert(int id, string henvisningsDato);
        void OnBehandlingImportert(int id, string behandlingsDato);
    }
}
