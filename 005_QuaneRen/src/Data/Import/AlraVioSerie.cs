/*
 * Groups a patient's claim lines into one treatment series, keyed by referral and diagnosis data,
 * and summarises that series. The constructor copies series-level fields from one Enkeltregning.
 * IsEqual decides whether another Enkeltregning belongs here by building a temporary series from
 * it and comparing fields, and FinnBehandling files the claim into the behandlinger set, reusing a
 * matching treatment or adding a new one. SettHonorar reads the current set, so it should run
 * after all treatments are in; it derives the treatment-number range, the frikort and yrkesskade
 * flags and the split disease-list point.
 */
using System;
using System.Collections.Generic;
using QuaneRen.Common.Xsd.Messages.Behandlerkrav;
using QuaneRen.Data.AT;
using QuaneRen.Extensions;

namespace QuaneRen.Data.Import
{
    internal class AlraVioSerie
    {
        public int                     ID                     { get; set; }
        public int                     PasientRegisterID      { get; set; }
        public int                     LBehNr                 { get; set; }
        public int                     HBehNr                 { get; set; }
        /// <summary>
        /// Comma-separated list of the nonzero treatment numbers, built by SettHonorar in the set's
        /// enumeration order.
        /// </summary>
        public string                  BehNrbrukt             { get; set; }
        public string                  DiagnoseKode1          { get; set; }
        public string                  DiagnoseKode2          { get; set; }
        public string                  DiagnoseKode3          { get; set; }
        public string                  Sykdomslistepunkt      { get; set; }
        /// <summary>
        /// When Sykdomslistepunkt is longer than two characters, SettHonorar puts it minus its last
        /// character here and that last character, lower-cased, into SykdomsPKT.
        /// </summary>
        public string                  Sykdomspungt           { get; set; }
        public string                  SykdomsPKT             { get; set; }
        public DateTime                HenvisningsDato        { get; set; }
        public string                  HenvisningsId          { get; set; }
        public string                  RelatertBehandler      { get; set; }
        public string                  HDiagnoseKode1         { get; set; }
        public string                  HDiagnoseKode2         { get; set; }
        public bool                    Frikort                { get; set; }
        public bool                    Yrkesskade             { get; set; }
        public bool                    Honorar                { get; set; }
        /// <summary>
        /// True only when the claim's TilsagnTK is a CS whose value is exactly "J"; it is set in
        /// the constructor and is not compared by IsEqual.
        /// </summary>
        public bool                    tilsagnFraTrygdekontor { get; set; }
        public DateTime                OperasjonsDato         { get; set; }
        /// <summary>
        /// Treatments of this series, filled through FinnBehandling, which adds a new entry only
        /// when no existing one matches by IsEqual; Clear empties it.
        /// </summary>
        public HashSet<AlraVioBehandling> behandlinger = new HashSet<AlraVioBehandling>();
        public void Clear()
        {
            behandlinger.Clear();
        }
        public void SettHonorar()
        {
            // Seed values for the min/max scan: any nonzero number below 100 lowers LBehNr, so if
            // no treatment has a nonzero number the results stay at 100 and 0.
            LBehNr     = 100;
            HBehNr     = 0;
            BehNrbrukt = "";
            // Both flags start true and are ANDed with each treatment, so one false treatment
            // makes the series false, and an empty set leaves both true.
            Frikort    = true;
            Yrkesskade = true;
            foreach( AlraVioBehandling behandling in behandlinger ) {
                Frikort   &= behandling.FriKort;
                Yrkesskade &= behandling.Yrkesskade;
                // Treatment number 0 is left out of the range and the list. Example: numbers 3, 0
                // and 5 give LBehNr 3, HBehNr 5 and BehNrbrukt "3,5", in the set's enumeration
                // order.
                if( behandling.BehandlingNr != 0 ) {
                    if( LBehNr > behandling.BehandlingNr ) {
                        LBehNr = behandling.BehandlingNr;
                    }
                    if( HBehNr < behandling.BehandlingNr ) {
                        HBehNr = behandling.BehandlingNr;
                    }
                    if( BehNrbrukt.Length > 0 ) {
                        BehNrbrukt += ",";
                    }
                    BehNrbrukt += behandling.BehandlingNr.ToString();
                }
            }

            // A null or empty disease-list point leaves Honorar and both split fields as they
            // were.
            if( Sykdomslistepunkt != null && Sykdomslistepunkt != "" ) {
                Honorar = true;
                // Example: "12A" becomes Sykdomspungt "12" and SykdomsPKT "a"; a value of one or
                // two characters is copied whole and SykdomsPKT is not touched.
                if( Sykdomslistepunkt.Length > 2 ) {
                    Sykdomspungt = Sykdomslistepunkt.Left( Sykdomslistepunkt.Length - 1 );
                    SykdomsPKT   = Sykdomslistepunkt.Right( 1 ).ToLower();
                } else {
                    Sykdomspungt = Sykdomslistepunkt;
                }
            }
        }

        /// <summary>
        /// Reads only series-level data from the claim's Behandling; the claim itself is not added
        /// as a treatment here.
        /// </summary>
        public AlraVioSerie( Enkeltregning enkeltregning )
        {
            tilsagnFraTrygdekontor = false;
            // The exact-type test means a subclass of CS does not count; a missing TilsagnTK
            // leaves the flag false.
            if( enkeltregning.Behandling.TilsagnTK != null && enkeltregning.Behandling.TilsagnTK.GetType() == typeof( CS ) && enkeltregning.Behandling.TilsagnTK.V == "J" ) {
                tilsagnFraTrygdekontor = true;
            }
            HenvisningsId          = enkeltregning.Behandling.HenvisningsId;
            HenvisningsDato        = enkeltregning.Behandling.HenvisningsDato;
            // Both texts are passed through Nz with "" as the fallback argument, and IsEqual
            // compares values produced by this same step on both sides.
            Sykdomslistepunkt      = enkeltregning.Behandling.Sykdomslistepunkt.Nz( "" );
            RelatertBehandler      = enkeltregning.Behandling.RelatertBehandler.Nz( "" );
            DiagnoseKode1          = null;
            DiagnoseKode2          = null;
            DiagnoseKode3          = null;
            if( enkeltregning.Behandling.Diagnose != null ) {
                int i = 0;
                // Only the first three diagnosis codes are kept, in list order; further codes are
                // ignored, and with fewer the remaining fields stay null.
                foreach( CV cv in enkeltregning.Behandling.Diagnose ) {
                    i++;
                    switch( i ) {
                    case 1:
                        DiagnoseKode1 = cv.V;
                        break;
                    case 2:
                        DiagnoseKode2 = cv.V;
                        break;
                    case 3:
                        DiagnoseKode3 = cv.V;
                        break;
                    }
                }
            }
            HDiagnoseKode1 = null;
            HDiagnoseKode2 = null;
            if( enkeltregning.Behandling.HenvisningsDiagnose != null ) {
                int i = 0;
                // Same pattern for referral diagnoses, keeping at most two codes.
                foreach( CV cv in enkeltregning.Behandling.HenvisningsDiagnose ) {
                    i++;
                    switch( i ) {
                    case 1:
                        HDiagnoseKode1 = cv.V;
                        break;
                    case 2:
                        HDiagnoseKode2 = cv.V;
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Files the claim into a matching or new treatment; the treatment found is not used here.
        /// </summary>
        public void AddBehandling( Enkeltregning regning )
        {
            FinnBehandling( regning );
        }

        /// <summary>
        /// Linear search with AlraVioBehandling.IsEqual; with no match a new treatment is built
        /// from the claim and added, so a repeated call with the same claim returns the entry
        /// already added.
        /// </summary>
        public AlraVioBehandling FinnBehandling( Enkeltregning regning )
        {
            foreach( AlraVioBehandling behandling in behandlinger ) {
                if( behandling.IsEqual( regning ) ) {
                    return behandling;
                }
            }
            var ny = new AlraVioBehandling( regning );
            behandlinger.Add( ny );
            return ny;
        }

        /// <summary>
        /// Builds a full temporary series from the claim so that both sides pass through the same
        /// constructor steps before being compared.
        /// </summary>
        public bool IsEqual( Enkeltregning regning )
        {
            var serie = new AlraVioSerie( regning );
            // Nine fields decide membership: referral date and id, disease-list point, related
            // practitioner, three diagnosis codes and two referral-diagnosis codes;
            // tilsagnFraTrygdekontor and the treatments are not compared.
            return serie.HenvisningsDato == HenvisningsDato && serie.Sykdomslistepunkt == Sykdomslistepunkt && serie.DiagnoseKode1 == DiagnoseKode1 && serie.DiagnoseKode2 == DiagnoseKode2 && serie.DiagnoseKode3 == DiagnoseKode3 && serie.HDiagnoseKode1 == HDiagnoseKode1 && serie.HDiagnoseKode2 == HDiagnoseKode2 && serie.HenvisningsId == HenvisningsId && serie.RelatertBehandler == RelatertBehandler;
        }
    }
}
