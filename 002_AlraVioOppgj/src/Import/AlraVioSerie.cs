/*
 * Groups a patient's treatments that share referral and diagnosis data into one series. The
 * constructor reads referral id and date, disease-list point, related practitioner, up to three
 * diagnoses, two referral diagnoses and the TilsagnTK flag. IsEqual compares all of these except
 * the flag. FinnBehandling adds a treatment unless an equal one is already present. SettHonorar is
 * meant to run after all treatments are added, because it summarises them into flags, a number
 * range and a number list.
 */
using System;
using System.Collections.Generic;
using QuaneRen.Extensions;


namespace AlraVio.Oppgj.Import
{
    class AlraVioSerie
    {
        internal int ID { get; set; }
        internal int PasientRegisterID { get; set; }
        internal int LBehNr { get; set; }
        internal int HBehNr { get; set; }
        internal string BehNrbrukt { get; set; }
        internal string DiagnoseKode1 { get; set; }
        internal string DiagnoseKode2 { get; set; }
        internal string DiagnoseKode3 { get; set; }
        internal string Sykdomslistepunkt { get; set; }
        internal string Sykdomspungt { get; set; }
        internal string SykdomsPKT { get; set; }
        internal DateTime HenvisningsDato { get; set; }
        internal string HenvisningsId { get; set; }
        internal string RelatertBehandler { get; set; }
        internal string HDiagnoseKode1 { get; set; }
        internal string HDiagnoseKode2 { get; set; }
        internal bool Frikort { get; set; }
        internal bool Yrkesskade { get; set; }
        internal bool Honorar { get; set; }
        internal bool tilsagnFraTrygdekontor { get; set; }
        internal DateTime OperasjonsDato { get; set; }

        internal void Clear()
        {
            this.behandlinger.Clear();
        }

        /// <summary>
        /// Frikort and Yrkesskade start true and are ANDed, so they stay true only if every
        /// treatment has them, or if the series is empty. Treatments numbered 0 are skipped.
        /// Example: numbers 3, 0 and 1 give LBehNr 1, HBehNr 3 and BehNrbrukt "3,1", in set
        /// enumeration order. With no nonzero numbers, LBehNr stays 100.
        /// </summary>
        internal void SettHonorar()
        {
            LBehNr = 100;
            HBehNr = 0;
            BehNrbrukt = "";
            this.Frikort = true;
            this.Yrkesskade = true;
            foreach (AlraVioBehandling behandling in behandlinger)
            {
                this.Frikort &= behandling.FriKort;
                this.Yrkesskade &= behandling.Yrkesskade;
                if (behandling.BehandlingNr != 0)
                {
                    if (LBehNr > behandling.BehandlingNr) LBehNr = behandling.BehandlingNr;
                    if (HBehNr < behandling.BehandlingNr) HBehNr = behandling.BehandlingNr;
                    if (BehNrbrukt.Length > 0) BehNrbrukt += ",";
                    BehNrbrukt += behandling.BehandlingNr.ToString();
                }
            }
            // Honorar is only ever set to true here, never cleared.
            if (Sykdomslistepunkt != null && Sykdomslistepunkt != "")
            {
                this.Honorar = true;
                // Values longer than two characters lose their last character to SykdomsPKT, in
                // lower case. Example: "12A" gives Sykdomspungt "12" and SykdomsPKT "a". "5b"
                // stays whole in Sykdomspungt, and SykdomsPKT is left unchanged.
                if (Sykdomslistepunkt.Length > 2)
                {
                    Sykdomspungt = Sykdomslistepunkt.Left(Sykdomslistepunkt.Length - 1);
                    SykdomsPKT = Sykdomslistepunkt.Right(1).ToLower();
                }
                else
                    Sykdomspungt = Sykdomslistepunkt;
            }
        }


        /// <summary>
        /// tilsagnFraTrygdekontor is not compared, so claims that differ only in that flag share
        /// the first series and keep its value.
        /// </summary>
        internal bool IsEqual(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning)
        {
            AlraVioSerie serie = new AlraVioSerie(regning);
            if (serie.HenvisningsDato == this.HenvisningsDato
                && serie.Sykdomslistepunkt == this.Sykdomslistepunkt
                && serie.DiagnoseKode1 == this.DiagnoseKode1
                && serie.DiagnoseKode2 == this.DiagnoseKode2
                && serie.DiagnoseKode3 == this.DiagnoseKode3
                && serie.HDiagnoseKode1 == this.HDiagnoseKode1
                && serie.HDiagnoseKode2 == this.HDiagnoseKode2
                && serie.HenvisningsId == this.HenvisningsId
                && serie.RelatertBehandler == this.RelatertBehandler
            )
            {
                return true;
            }
            return false;
        }

        internal HashSet<AlraVioBehandling> behandlinger = new HashSet<AlraVioBehandling>();
        internal AlraVioSerie(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning enkeltregning)
        {
            // True only when TilsagnTK is exactly of type CS with value "J".
            this.tilsagnFraTrygdekontor = false;
            if (enkeltregning.Behandling.TilsagnTK != null)
                if (enkeltregning.Behandling.TilsagnTK.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.CS))
                    if (enkeltregning.Behandling.TilsagnTK.V == "J")
                        this.tilsagnFraTrygdekontor = true;

            this.HenvisningsId = enkeltregning.Behandling.HenvisningsId;
            this.HenvisningsDato = enkeltregning.Behandling.HenvisningsDato;
            this.Sykdomslistepunkt = enkeltregning.Behandling.Sykdomslistepunkt.Nz("");
            this.RelatertBehandler = enkeltregning.Behandling.RelatertBehandler.Nz("");

            // Keeps the first three diagnoses and ignores any more. When there are fewer, the
            // later codes stay null. The referral diagnoses below keep only the first two.
            if (enkeltregning.Behandling.Diagnose != null)
            {
                int i = 0;
                foreach (QuaneRen.Common.Xsd.Messages.Behandlerkrav.CV ICD in enkeltregning.Behandling.Diagnose)
                {
                    i++;
                    switch (i)
                    {
                        case 1:
                            this.DiagnoseKode1 = ICD.V;
                            break;
                        case 2:
                            this.DiagnoseKode2 = ICD.V;
                            break;
                        case 3:
                            this.DiagnoseKode3 = ICD.V;
                            break;
                    }
                }
            }

            if (enkeltregning.Behandling.HenvisningsDiagnose != null)
            {
                int i = 0;
                foreach (QuaneRen.Common.Xsd.Messages.Behandlerkrav.CV ICD in enkeltregning.Behandling.HenvisningsDiagnose)
                {
                    i++;
                    switch (i)
                    {
                        case 1:
                            this.HDiagnoseKode1 = ICD.V;
                            break;
                        case 2:
                            this.HDiagnoseKode2 = ICD.V;
                            break;
                    }
                }
            }


        }

        /// <summary>
        /// The found or created treatment is discarded here. A claim equal to an existing one is
        /// not added a second time.
        /// </summary>
        internal void AddBehandling(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning)
        {
            this.FinnBehandling(regning);
        }

        internal AlraVioBehandling FinnBehandling(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning)
        {
            foreach (AlraVioBehandling behandling in this.behandlinger)
                if (behandling.IsEqual(regning))
                    return behandling;
            AlraVioBehandling Behandling = new AlraVioBehandling(regning);
            this.behandlinger.Add(Behandling);
            return Behandling;
        }

    }

}
