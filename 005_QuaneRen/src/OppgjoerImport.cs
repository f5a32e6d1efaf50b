/*
 * Lets COM clients run the behandlerkrav import in the background and follow its progress through
 * events. The four File methods store paths in static Common.ConnectionStrings members, which
 * every instance in the process shares rather than holding them per object. ImportBehandlerKrav
 * builds a Data.Import.Behandlerkrav and forwards each of its events to this object's matching
 * event. It then starts the import on a new thread and returns at once.
 */
using System;
using System.Runtime.InteropServices;
using System.Threading;

namespace QuaneRen
{
    /// <summary>
    /// COM sees this class under ClassId, reaches it only through IOppgjoerImport, and receives its
    /// events through IOppgjoerImportEvents.
    /// </summary>
    [GuidAttribute(ClassId)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComSourceInterfaces(typeof(IOppgjoerImportEvents))]
    [ComVisibleAttribute(true)]
    public class OppgjoerImport : IOppgjoerImport
    {
        internal const string InterfaceId = "E49BC4A7-18AF-4997-AC0B-84EF452994D6";
        internal const string EventsId = "F05BA319-20B0-4F3A-8160-FBCE9DB17646";
        internal const string ClassId = "3D2887C6-222A-4009-82D7-96333572B8F7";

        [ComVisible(false)]
        public delegate void Feil(string melding);
        public event Feil OnFeil;

        [ComVisible(false)]
        public delegate void Ferdig();
        public event Ferdig OnFerdig;

        [ComVisible(false)]
        public delegate void PasientImportert(int id, string navn);
        public event PasientImportert OnPasientImportert;

        [ComVisible(false)]
        public delegate void SerieImportert(int id, string henvisningsDato);
        public event SerieImportert OnSerieImportert;

        [ComVisible(false)]
        public delegate void BehandlingImportert(int id, string behandlingsDato);
        public event BehandlingImportert OnBehandlingImportert;

        /// <summary>
        /// Each Fire helper raises its event only when a handler is attached. The helpers also
        /// serve as handlers on the import object, so its events are relayed unchanged.
        /// </summary>
        private void FireFeil(string melding)
        {
            if (OnFeil != null) OnFeil(melding);
        }

        private void FireFerdig()
        {
            if (OnFerdig != null) OnFerdig();
        }

        private void FirePasientImportert(int id, string navn)
        {
            if (OnPasientImportert != null) OnPasientImportert(id, navn);
        }

        private void FireSerieImportert(int id, string henvisningsDato)
        {
            if (OnSerieImportert != null) OnSerieImportert(id, henvisningsDato);
        }

        private void FireBehandlingImportert(int id, string behandlingsDato)
        {
            if (OnBehandlingImportert != null) OnBehandlingImportert(id, behandlingsDato);
        }

        public string ModulVersjon()
        {
            return System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString();
        }

        /// <summary>
        /// These assign static settings, so a later call from any instance overrides the earlier
        /// value for all of them.
        /// </summary>
        public void DataFile(string dataFile)
        {
            Common.ConnectionStrings.DataFile = dataFile;
        }

        public void SystemFile(string systemFile)
        {
            Common.ConnectionStrings.SystemFile = systemFile;
        }

        public void PostFile(string postFile)
        {
            Common.ConnectionStrings.PostFile = postFile;
        }

        public void RegningFile(string regningFile)
        {
            Common.ConnectionStrings.RegningFile = regningFile;
        }

        /// <summary>
        /// Importerer behandlerkrav-fila i en egen tråd.
        /// </summary>
        public void ImportBehandlerKrav(int terapeutID, string fil)
        {
            try
            {
                Data.Import.Behandlerkrav import = new Data.Import.Behandlerkrav();
                import.filNavn = fil;
                import.terapeutID = terapeutID;
                import.OnFeil += FireFeil;
                import.OnFerdig += FireFerdig;
                import.OnPasientImportert += FirePasientImportert;
                import.OnSerieImportert += FireSerieImportert;
                import.OnBehandlingImportert += FireBehandlingImportert;
                // Events raised while ExecuteThread runs reach client handlers on this new thread,
                // not on the caller's thread.
                Thread nyTraad = new Thread(new ThreadStart(import.ExecuteThread));
                nyTraad.Start();
            }
            catch (Exception e)
            {
                // Only failures while creating, wiring or starting the import land here.
                // Exceptions thrown later inside ExecuteThread run on the other thread and are not
                // caught by this block.
                FireFeil(e.Message);
            }
        }
        /// <summary>
        /// Passed straight through to Focus. An empty string means no exception was caught.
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
