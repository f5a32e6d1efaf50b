using QuaneRen.Common.Convert;
using QuaneRen.Extensions;
using System;
using System.Collections.Generic;

namespace AlraVio.Oppgj.Import {
    class Behandlerkrav {

        public string filNavn { get; set; }
        public int terapeutID { get; set; }

		internal event Behandlerkrav.Feil OnFeil;

		internal event Behandlerkrav.Ferdig OnFerdig;

		internal event Behandlerkrav.PasientImportert OnPasientImportert;

		internal event Behandlerkrav.SerieImportert OnSerieImportert;

		internal event Behandlerkrav.BehandlingImportert OnBehandlingImportert;
		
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

        internal void ExecuteThread()
        {
            Execute(filNavn);      // fila som skal leses der og då
        }

        internal void Execute(string filNavn)      // fila som skal leses her og no
        {
            QuaneRen.Common.Xsd.Messages.Behandlerkrav.BehandlerKrav BehandlerKravObj = QuaneRen.Common.Convert.BehandlerKrav.GetBehandlerKravObject(filNavn);
            if (BehandlerKravObj == null)
            {
                FireFeil("Behandlerkrav ikke funnet i fil.");
                FireFerdig();
                return;
            }

            RegningClass.Clear();
            foreach (QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning in BehandlerKravObj.Enkeltregning)
            {
                RegningClass.AddEnkeltregning(regning);
            }

            AlraVio.Oppgj.Data.EldaLixData.mor = this;
            AlraVio.Oppgj.Data.EldaLixData.intTerapeutID = terapeutID;
            AlraVio.Oppgj.Data.EldaLixData.BehandleData();

            RegningClass.Clear();       // frigjer minnet
            AlraVio.Oppgj.Data.EldaLixData.mor = null;
            FireFerdig();
        }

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

        private string HentRapport()
        {
            string rapport = "";
            foreach (AlraVioPasient pasient in RegningClass.pasienter)
            {
                string Foo;
                Foo = "";
                Foo += "ID: " + pasient.ID + Environment.NewLine;
                Foo += "PasFornavn: " + pasient.PasFornavn + Environment.NewLine;
                Foo += "PasEtternavn: " + pasient.PasEtternavn + Environment.NewLine;
                Foo += "Fødselsdato: " + pasient.Fødselsdato.ToShortDateString() + Environment.NewLine;
                Foo += "IdentifikatorType: " + pasient.IdentifikatorType + Environment.NewLine;
                Foo += "Identifikator: " + pasient.Identifikator + Environment.NewLine;
                Foo += "Personnr: " + pasient.Personnr + Environment.NewLine;
                Foo += "Kjønn: " + pasient.Kjønn + Environment.NewLine;
                Foo += "GUIDnr: " + pasient.GUIDnr + Environment.NewLine;
                Foo += "LandsKode: " + pasient.LandsKode + Environment.NewLine;
                Foo += "ArbeidsTakerINorge: " + pasient.ArbeidsTakerINorge + Environment.NewLine;
                string Foo2 = "";
                foreach (AlraVioSerie Serie in pasient.serier)
                {
                    Foo2 += "   --------------------" + Environment.NewLine;
                    Foo2 += "   ID:" + Serie.ID + Environment.NewLine;
                    Foo2 += "   PasientRegiserID:" + Serie.PasientRegisterID + Environment.NewLine;
                    Foo2 += "   tilsagnFraTrygdekontor:" + Serie.tilsagnFraTrygdekontor + Environment.NewLine;
                    Foo2 += "   HenvisningsId:" + Serie.HenvisningsId + Environment.NewLine;
                    Foo2 += "   HenvisningsDato:" + Serie.HenvisningsDato.ToShortDateString() + Environment.NewLine;
                    Foo2 += "   Sykdomslistepunkt:" + Serie.Sykdomslistepunkt + Environment.NewLine;
                    Foo2 += "   DiagnoseKode1:" + Serie.DiagnoseKode1 + Environment.NewLine;
                    Foo2 += "   DiagnoseKode2:" + Serie.DiagnoseKode2 + Environment.NewLine;
                    Foo2 += "   DiagnoseKode3:" + Serie.DiagnoseKode3 + Environment.NewLine;
                    Foo2 += "   RelatertBehandler:" + Serie.RelatertBehandler + Environment.NewLine;
                    Foo2 += "   HDiagnoseKode1:" + Serie.HDiagnoseKode1 + Environment.NewLine;
                    Foo2 += "   HDiagnoseKode2:" + Serie.HDiagnoseKode2 + Environment.NewLine;
                    Foo2 += "   OperasjonsDato:" + Serie.OperasjonsDato.ToShortDateString() + Environment.NewLine;
                    string Foo3 = "";
                    foreach (AlraVio.Oppgj.Import.AlraVioBehandling behandling in Serie.behandlinger)
                    {
                        Foo3 += "      --------------------" + Environment.NewLine;
                        Foo3 += "      ID:" + behandling.ID + Environment.NewLine;
                        Foo3 += "      SerieID:" + behandling.SerieID + Environment.NewLine;
                        Foo3 += "      PasientRegiserID:" + behandling.PasientRegisterID + Environment.NewLine;
                        Foo3 += "      BehandlingsDato:" + behandling.BehandlingsDato.ToShortDateString() + Environment.NewLine;
                        Foo3 += "      BehandlingsKlokken:" + behandling.BehandlingsDato.ToShortTimeString() + Environment.NewLine;
                        Foo3 += "      GUID:" + behandling.GUID.ToString() + Environment.NewLine;
                        Foo3 += "      RegningNr:" + behandling.RegningNr.ToString() + Environment.NewLine;
                        Foo3 += "      BehandlingNr:" + behandling.BehandlingNr.ToString() + Environment.NewLine;
                        Foo3 += "      FriKort:" + behandling.FriKort.ToString() + Environment.NewLine;
                        Foo3 += "      Yrkesskade:" + behandling.Yrkesskade.ToString() + Environment.NewLine;
                        Foo3 += "      Reisetid:" + behandling.Reisetid.ToString() + Environment.NewLine;
                        Foo3 += "      Kilometer:" + behandling.Kilometer.ToString() + Environment.NewLine;
                        Foo3 += "      erG:" + behandling.erG.ToString() + Environment.NewLine;
                        for (int i = 0; i < 16; i++)
                        {
                            if (behandling.TakstKoder[i].kode.IsSet()) Foo3 += "      Takstkode" + i + ":" + behandling.TakstKoder[i].kode + Environment.NewLine;
                        }

                        if (behandling.Merknad != null)
                            Foo3 += "      Merknad:" + behandling.Merknad.ToString() + Environment.NewLine;
                    }
                    Foo2 += Foo3;
                    Foo2 += "   --------------------" + Environment.NewLine;
                }
                rapport += Environment.NewLine + Foo + Foo2;
            }
            return rapport;
        }
    }
}
