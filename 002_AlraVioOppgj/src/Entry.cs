using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using QuaneRen.Utilities.Application;

namespace AlraVio.Oppgj
{
    public class Entry
    {
        public Entry()
        {
        }

        #region COM Interface og Event delegates
        [Guid("3E9D40D4-8289-4C6E-A6E9-F9E091348EF1")]
        public interface IEntry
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

        //
        // This interface defines an interface that contains our
        // event entries that the COM object will fire.
        //
        [Guid("127733C9-3C90-490B-8281-60B07DA1CC34")]
        [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
        public interface IEventsEntry
        {
            void OnFeil(string melding);
            void OnFerdig();

            void OnPasientImportert(int id, string navn);
            void OnSerieImportert(int id, string henvisningsDato);
            void OnBehandlingImportert(int id, string behandlingsDato);
        }
        #endregion

        [ClassInterface(ClassInterfaceType.None)]
        [Guid("F8C5414A-3AA5-4E98-954E-0460D2F1A31D")]
        [ComSourceInterfaces(typeof(IEventsEntry))]
        public class EntryComClass : IEntry
        {
            // These GUIDs provide the COM identity for this class 
            // and its COM interfaces. If you change them, existing
            // clients will no longer be able to access the class.
            internal const string ClassId = "F8C5414A-3AA5-4E98-954E-0460D2F1A31D";
            internal const string InterfaceId = "3E9D40D4-8289-4C6E-A6E9-F9E091348EF1";
            internal const string EventsId = "127733C9-3C90-490B-8281-60B07DA1CC34";

            #region Delegates
            [ComVisible(false)]
            public delegate void Feil(string melding);
            [ComVisible(false)]
            public delegate void Ferdig();

            [ComVisible(false)]
            public delegate void PasientImportert(int id, string navn);
            [ComVisible(false)]
            public delegate void SerieImportert(int id, string henvisningsDato);
            [ComVisible(false)]
            public delegate void BehandlingImportert(int id, string behandlingsDato);
            #endregion

            #region Identifiserte hendelsesundtak
            public event Feil OnFeil;
            public event Ferdig OnFerdig;

            public event PasientImportert OnPasientImportert;
            public event SerieImportert OnSerieImportert;
            public event BehandlingImportert OnBehandlingImportert;
            #endregion

            #region fire events for andre klasser som må fyrie dem videre
            #region feil
            private void FireFeil(string melding)
            {
                if (this.OnFeil != null)
                {
                    OnFeil(melding);
                }
            }
            #endregion
            #region ferdig
            private void FireFerdig()
            {
                if (this.OnFerdig != null)
                {
                    OnFerdig();
                }
            }
            #endregion
            #region pasientimportert
            private void FirePasientImportert(int id, string navn)
            {
                if (this.OnPasientImportert != null)
                {
                    OnPasientImportert(id, navn);
                }
            }
            #endregion
            #region serieimportert
            private void FireSerieImportert(int id, string henvisningsDato)
            {
                if (this.OnSerieImportert != null)
                {
                    OnSerieImportert(id, henvisningsDato);
                }
            }
            #endregion
            #region behandlingimportert
            private void FireBehandlingImportert(int id, string behandlingsDato)
            {
                if (this.OnBehandlingImportert != null)
                {
                    OnBehandlingImportert(id, behandlingsDato);
                }
            }
            #endregion
            #endregion

            public string ModulVersjon()
            {
                return Assembly.GetExecutingAssembly().GetName().Version.ToString();
            }

            public void DataFile(string dataFile)
            {
                AlraVio.Oppgj.Felles.Locals.DataFile = dataFile;
            }

            public void SystemFile(string systemFile)
            {
                AlraVio.Oppgj.Felles.Locals.SystemFile = systemFile;
            }

            public void PostFile(string postFile)
            {
                AlraVio.Oppgj.Felles.Locals.PostFile = postFile;
            }

            public void RegningFile(string regningFile)
            {
                AlraVio.Oppgj.Felles.Locals.RegningFile = regningFile;
            }

            public void ImportBehandlerKrav(int terapeutID, string fil)
            {
                try
                {
                    Import.Behandlerkrav oo = new Import.Behandlerkrav();
                    oo.filNavn = fil;
                    oo.terapeutID = terapeutID;

                    oo.OnFeil += new Import.Behandlerkrav.Feil(FireFeil);
                    oo.OnFerdig += new Import.Behandlerkrav.Ferdig(FireFerdig);
                    
                    oo.OnPasientImportert += new Import.Behandlerkrav.PasientImportert(FirePasientImportert);
                    oo.OnSerieImportert += new Import.Behandlerkrav.SerieImportert(FireSerieImportert);
                    oo.OnBehandlingImportert += new Import.Behandlerkrav.BehandlingImportert(FireBehandlingImportert);

                    Thread t = new Thread(new ThreadStart(oo.ExecuteThread));
                    t.Start();
                }
                catch (Exception ex)
                {
                    FireFeil(ex.Message);
                }
            }

            public string GiveAppTheFocus(string processName)
            {
                return Focus.GiveAppTheFocus(processName);
            }

            public string GiveSpecifiedAppTheFocus(int processID)
            {
                return Focus.GiveSpecifiedAppTheFocus(processID);
            }
        }
    }
}
