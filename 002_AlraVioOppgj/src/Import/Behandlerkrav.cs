/*
 * Imports one claims file. It parses the file, groups each Enkeltregning into patient, series and
 * treatment through the static RegningClass, and then hands over to EldaLixData. Failures and
 * completion are reported through events. The grouping tree is static and shared by every
 * instance. Execute clears it before grouping and again after BehandleData. HentRapport writes the
 * current tree out as indented text.
 */
using QuaneRen.Common.Convert;
using QuaneRen.Extensions;
using System;
using System.Collections.Generic;

namespace AlraVio.Oppgj.Import {
    class Behandlerkrav {

        public string filNavn { get; set; }
        /// <summary>
        /// Copied into EldaLixData.intTerapeutID before processing.
        /// </summary>
        public int terapeutID { get; set; }

		internal event Behandlerkrav.Feil OnFeil;

		internal event Behandlerkrav.Ferdig OnFerdig;

		internal event Behandlerkrav.PasientImportert OnPasientImportert;

		internal event Behandlerkrav.SerieImportert OnSerieImportert;

		internal event Behandlerkrav.BehandlingImportert OnBehandlingImportert;
		
		/// <summary>
		/// Each Fire method checks for subscribers first, so raising an event with none attached
		/// does nothing.
		/// </summary>
		protected internal void FireFeil(string melding)
		{
			if (this.OnFeil != null)
			{
				this.OnFeil(melding);
			}
		}

        protected internal void FireFerdig()
		{
			if (this.OnFerdig != null)
			{
				this.OnFerdig();
			}
        }

        protected internal void FirePasientImportert(int id, string navn)
		{
			if (this.OnPasientImportert != null)
			{
				this.OnPasientImportert(id, navn);
			}
		}
		
		protected internal void FireSerieImportert(int id, string henvisningsDato)
		{
			if (this.OnSerieImportert != null)
			{
				this.OnSerieImportert(id, henvisningsDato);
			}
		}
		
		protected internal void FireBehandlingImportert(int id, string behandlingsDato)
		{
			if (this.OnBehandlingImportert != null)
			{
				this.OnBehandlingImportert(id, behandlingsDato);
			}
		}

        /// <summary>
        /// Takes no arguments and reads the path from filNavn, so filNavn must be set before it
        /// runs.
        /// </summary>
        internal void ExecuteThread()
        {
            Execute(filNavn);      // fila som skal leses der og då
        }

        internal void Execute(string filNavn)      // fila som skal leses her og no
        {
            QuaneRen.Common.Xsd.Messages.Behandlerkrav.BehandlerKrav BehandlerKravObj = QuaneRen.Common.Convert.BehandlerKrav.GetBehandlerKravObject(filNavn);
            // OnFerdig is raised on this early exit as well as at the normal end, so listeners
            // always get a completion signal after an error here.
            if (BehandlerKravObj == null)
            {
                FireFeil("Behandlerkrav ikke funnet i fil.");
                FireFerdig();
                return;
            }

            // Removes anything left from an earlier run, so patients from two files are not
            // merged.
            RegningClass.Clear();
            foreach (QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning in BehandlerKravObj.Enkeltregning)
            {
                RegningClass.AddEnkeltregning(regning);
            }

            // EldaLixData is set up through static fields, which must be assigned before
            // BehandleData is called. These lines and the cleanup after them run only when
            // BehandleData returns normally.
            AlraVio.Oppgj.Data.EldaLixData.mor = this;
            AlraVio.Oppgj.Data.EldaLixData.intTerapeutID = terapeutID;
            AlraVio.Oppgj.Data.EldaLixData.BehandleData();

            RegningClass.Clear();       // frigjer minnet
            AlraVio.Oppgj.Data.EldaLixData.mor = null;
            FireFerdig();
        }

        /// <summary>
        /// Root of the grouping tree for the current import, holding one entry per distinct
        /// patient.
        /// </summary>
        internal static class RegningClass
        {
            internal static HashSet<AlraVioPasient> pasienter = new HashSet<AlraVioPasient>();

            internal static void Clear()
            {
                foreach (AlraVioPasient pasient in pasienter)
                {
                    pasient.Clear();
                }
                pasienter.Clear();
            }

            /// <summary>
            /// Linear scan using IsEqual, which builds a temporary patient on each comparison. The
            /// first match wins, and otherwise the new patient is kept.
            /// </summary>
            private static AlraVioPasient FindPasient(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Patient pasient)
            {
                foreach (AlraVioPasient eksisterende in pasienter)
                    if (eksisterende.IsEqual(pasient))
                        return eksisterende;
                AlraVioPasient Pasient = new AlraVioPasient(pasient);
                pasienter.Add(Pasient);
                return Pasient;
            }

            internal static void AddEnkeltregning(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning)
            {
                AlraVioPasient Pasient = FindPasient(regning.Patient);
                Pasient.AddEnkeltregning(regning);
            }
        }


        internal delegate void BehandlingImportert(int id, string behandlingsDato);
        internal delegate void Feil(string melding);
        internal delegate void Ferdig();
        internal delegate void PasientImportert(int id, string navn);
        internal delegate void SerieImportert(int id, string henvisningsDato);

        /// <summary>
        /// Indents series by three spaces and treatments by six. Treatments are listed in set
        /// enumeration order.
        /// </summary>
        private string HentRapport()
        {
            string rapport = "";
            foreach (AlraVioPasient pasient in RegningClass.pasienter)
            {
                string pasientTekst;
                pasientTekst = "";
                pasientTekst += "ID: " + pasient.ID + Environment.NewLine;
                pasientTekst += "PasFornavn: " + pasient.PasFornavn + Environment.NewLine;
                pasientTekst += "PasEtternavn: " + pasient.PasEtternavn + Environment.NewLine;
                pasientTekst += "Fødselsdato: " + pasient.Fødselsdato.ToShortDateString() + Environment.NewLine;
                pasientTekst += "IdentifikatorType: " + pasient.IdentifikatorType + Environment.NewLine;
                pasientTekst += "Identifikator: " + pasient.Identifikator + Environment.NewLine;
                pasientTekst += "Personnr: " + pasient.Personnr + Environment.NewLine;
                pasientTekst += "Kjønn: " + pasient.Kjønn + Environment.NewLine;
                pasientTekst += "GUIDnr: " + pasient.GUIDnr + Environment.NewLine;
                pasientTekst += "LandsKode: " + pasient.LandsKode + Environment.NewLine;
                pasientTekst += "ArbeidsTakerINorge: " + pasient.ArbeidsTakerINorge + Environment.NewLine;
                string serieTekst = "";
                foreach (AlraVioSerie Serie in pasient.serier)
                {
                    serieTekst += "   --------------------" + Environment.NewLine;
                    serieTekst += "   ID:" + Serie.ID + Environment.NewLine;
                    serieTekst += "   PasientRegiserID:" + Serie.PasientRegisterID + Environment.NewLine;
                    serieTekst += "   tilsagnFraTrygdekontor:" + Serie.tilsagnFraTrygdekontor + Environment.NewLine;
                    serieTekst += "   HenvisningsId:" + Serie.HenvisningsId + Environment.NewLine;
                    serieTekst += "   HenvisningsDato:" + Serie.HenvisningsDato.ToShortDateString() + Environment.NewLine;
                    serieTekst += "   Sykdomslistepunkt:" + Serie.Sykdomslistepunkt + Environment.NewLine;
                    serieTekst += "   DiagnoseKode1:" + Serie.DiagnoseKode1 + Environment.NewLine;
                    serieTekst += "   DiagnoseKode2:" + Serie.DiagnoseKode2 + Environment.NewLine;
                    serieTekst += "   DiagnoseKode3:" + Serie.DiagnoseKode3 + Environment.NewLine;
                    serieTekst += "   RelatertBehandler:" + Serie.RelatertBehandler + Environment.NewLine;
                    serieTekst += "   HDiagnoseKode1:" + Serie.HDiagnoseKode1 + Environment.NewLine;
                    serieTekst += "   HDiagnoseKode2:" + Serie.HDiagnoseKode2 + Environment.NewLine;
                    serieTekst += "   OperasjonsDato:" + Serie.OperasjonsDato.ToShortDateString() + Environment.NewLine;
                    string behandlingTekst = "";
                    foreach (AlraVio.Oppgj.Import.AlraVioBehandling behandling in Serie.behandlinger)
                    {
                        behandlingTekst += "      --------------------" + Environment.NewLine;
                        behandlingTekst += "      ID:" + behandling.ID + Environment.NewLine;
                        behandlingTekst += "      SerieID:" + behandling.SerieID + Environment.NewLine;
                        behandlingTekst += "      PasientRegiserID:" + behandling.PasientRegisterID + Environment.NewLine;
                        behandlingTekst += "      BehandlingsDato:" + behandling.BehandlingsDato.ToShortDateString() + Environment.NewLine;
                        behandlingTekst += "      BehandlingsKlokken:" + behandling.BehandlingsDato.ToShortTimeString() + Environment.NewLine;
                        behandlingTekst += "      GUID:" + behandling.GUID.ToString() + Environment.NewLine;
                        behandlingTekst += "      RegningNr:" + behandling.RegningNr.ToString() + Environment.NewLine;
                        behandlingTekst += "      BehandlingNr:" + behandling.BehandlingNr.ToString() + Environment.NewLine;
                        behandlingTekst += "      FriKort:" + behandling.FriKort.ToString() + Environment.NewLine;
                        behandlingTekst += "      Yrkesskade:" + behandling.Yrkesskade.ToString() + Environment.NewLine;
                        behandlingTekst += "      Reisetid:" + behandling.Reisetid.ToString() + Environment.NewLine;
                        behandlingTekst += "      Kilometer:" + behandling.Kilometer.ToString() + Environment.NewLine;
                        behandlingTekst += "      erG:" + behandling.erG.ToString() + Environment.NewLine;
                        // Lists only slots whose kode is set, together with the slot index, for
                        // example "Takstkode14:F22a".
                        for (int i = 0; i < 16; i++)
                        {
                            if (behandling.TakstKoder[i].kode.IsSet()) behandlingTekst += "      Takstkode" + i + ":" + behandling.TakstKoder[i].kode + Environment.NewLine;
                        }

                        // The Merknad line appears only when the claim carried a note.
                        if (behandling.Merknad != null)
                            behandlingTekst += "      Merknad:" + behandling.Merknad.ToString() + Environment.NewLine;
                    }
                    serieTekst += behandlingTekst;
                    serieTekst += "   --------------------" + Environment.NewLine;
                }
                rapport += Environment.NewLine + pasientTekst + serieTekst;
            }
            return rapport;
        }
    }
}
