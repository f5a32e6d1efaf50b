/*
 * Imports a treatment-claim file. Execute parses the file into a BehandlerKrav, groups each
 * Enkeltregning under a patient in the static RegningClass, then calls EldaLixData.BehandleData
 * after giving EldaLixData this object and the therapist id through static fields. Progress and
 * problems reach listeners only through the events, each raised by its Fire method. RegningClass
 * and the EldaLixData fields are static, so they are shared by every instance; the patient set is
 * cleared before grouping and again after processing. HentRapport renders the grouped data as
 * indented text.
 */
using QuaneRen.Common.Convert;
using QuaneRen.Common.Xsd.Messages.Behandlerkrav;
using QuaneRen.Data.AT;
using QuaneRen.Extensions;
using System;
using System.Collections.Generic;

namespace QuaneRen.Data.Import
{
    internal class Behandlerkrav
    {
        /// <summary>
        /// File path read by ExecuteThread; set it, and terapeutID, before starting.
        /// </summary>
        public string filNavn { get; set; }
        public int terapeutID { get; set; }
        public event Feil OnFeil;
        public event Ferdig OnFerdig;
        public event PasientImportert OnPasientImportert;
        public event SerieImportert OnSerieImportert;
        public event BehandlingImportert OnBehandlingImportert;
        public delegate void Feil( string melding);
        public delegate void Ferdig();
        public delegate void PasientImportert( int id, string navn );
        public delegate void SerieImportert( int id, string henvisningsDato );
        public delegate void BehandlingImportert( int id, string behandlingsDato );
        /// <summary>
        /// Each Fire method raises its event only when a handler is attached; with no subscribers
        /// it does nothing.
        /// </summary>
        protected internal void FireFeil( string melding )
        {
            OnFeil?.Invoke( melding );
        }
        protected internal void FireFerdig()
        {
            OnFerdig?.Invoke();
        }
        protected internal void FirePasientImportert( int id, string navn )
        {
            OnPasientImportert?.Invoke( id, navn );
        }
        protected internal void FireSerieImportert( int id, string henvisningsDato )
        {
            OnSerieImportert?.Invoke( id, henvisningsDato );
        }
        protected internal void FireBehandlingImportert( int id, string behandlingsDato )
        {
            OnBehandlingImportert?.Invoke( id, behandlingsDato );
        }
        /// <summary>
        /// Parameterless wrapper around Execute that uses the filNavn property, for callers that
        /// cannot pass arguments.
        /// </summary>
        public void ExecuteThread()
        {
            Execute( filNavn );
        }
        public void Execute( string filNavn )
        {
            // A null result from the converter is treated as a file with no claim.
            Common.Xsd.Messages.Behandlerkrav.BehandlerKrav krav = Common.Convert.BehandlerKrav.GetBehandlerKravObject( filNavn );
            if( krav == null ) {
                // OnFerdig is raised on this early return as well, so a listener waiting for
                // completion also hears about this path.
                FireFeil( "Behandlerkrav ikke funnet i fil." );
                FireFerdig();
                return;
            }
            // Clears anything left from an earlier run before grouping, since the patient set is
            // static.
            RegningClass.Clear();
            // Each claim is grouped under the matching patient, or a new one when none matches.
            foreach( Enkeltregning enkeltregning in krav.Enkeltregning ) {
                RegningClass.AddEnkeltregning( enkeltregning );
            }
            // EldaLixData receives this importer and the therapist id through static fields before
            // BehandleData runs; mor is set back to null afterwards.
            EldaLixData.mor           = this;
            EldaLixData.intTerapeutID = terapeutID;
            EldaLixData.BehandleData();
            // Clearing after processing empties the static patient set, so the grouped data does
            // not stay held between runs.
            RegningClass.Clear();
            EldaLixData.mor = null;
            FireFerdig();
        }
        /// <summary>
        /// Builds the report text: each patient block is followed by its series, indented three
        /// spaces, and their treatments, indented six, separated by dashed lines.
        /// </summary>
        private string HentRapport()
        {
            string strReturn = "";
            foreach( AlraVioPasient pasient in RegningClass.pasienter ) {
                string strPasient = "";
                strPasient += "ID: " + pasient.ID + Environment.NewLine;
                strPasient += "PasFornavn: " + pasient.PasFornavn + Environment.NewLine;
                strPasient += "PasEtternavn: " + pasient.PasEtternavn + Environment.NewLine;
                strPasient += "Fødselsdato: " + pasient.Fødselsdato.ToShortDateString() + Environment.NewLine;
                strPasient += "IdentifikatorType: " + pasient.IdentifikatorType + Environment.NewLine;
                strPasient += "Identifikator: " + pasient.Identifikator + Environment.NewLine;
                strPasient += "Personnr: " + pasient.Personnr + Environment.NewLine;
                strPasient += "Kjønn: " + pasient.Kjønn + Environment.NewLine;
                strPasient += "GUIDnr: " + pasient.GUIDnr + Environment.NewLine;
                strPasient += "LandsKode: " + pasient.LandsKode + Environment.NewLine;
                strPasient += "ArbeidsTakerINorge: " + pasient.ArbeidsTakerINorge + Environment.NewLine;
                string strSerie = "";
                foreach( AlraVioSerie serie in pasient.serier ) {
                    strSerie += "   --------------------" + Environment.NewLine;
                    strSerie += "   ID:" + serie.ID + Environment.NewLine;
                    strSerie += "   PasientRegiserID:" + serie.PasientRegisterID + Environment.NewLine;
                    strSerie += "   tilsagnFraTrygdekontor:" + serie.tilsagnFraTrygdekontor + Environment.NewLine;
                    strSerie += "   HenvisningsId:" + serie.HenvisningsId + Environment.NewLine;
                    strSerie += "   HenvisningsDato:" + serie.HenvisningsDato.ToShortDateString() + Environment.NewLine;
                    strSerie += "   Sykdomslistepunkt:" + serie.Sykdomslistepunkt + Environment.NewLine;
                    strSerie += "   DiagnoseKode1:" + serie.DiagnoseKode1 + Environment.NewLine;
                    strSerie += "   DiagnoseKode2:" + serie.DiagnoseKode2 + Environment.NewLine;
                    strSerie += "   DiagnoseKode3:" + serie.DiagnoseKode3 + Environment.NewLine;
                    strSerie += "   RelatertBehandler:" + serie.RelatertBehandler + Environment.NewLine;
                    strSerie += "   HDiagnoseKode1:" + serie.HDiagnoseKode1 + Environment.NewLine;
                    strSerie += "   HDiagnoseKode2:" + serie.HDiagnoseKode2 + Environment.NewLine;
                    strSerie += "   OperasjonsDato:" + serie.OperasjonsDato.ToShortDateString() + Environment.NewLine;
                    string strBehnd = "";
                    foreach( AlraVioBehandling behnd in serie.behandlinger ) {
                        strBehnd += "      --------------------" + Environment.NewLine;
                        strBehnd += "      ID:" + behnd.ID + Environment.NewLine;
                        strBehnd += "      SerieID:" + behnd.SerieID + Environment.NewLine;
                        strBehnd += "      PasientRegiserID:" + behnd.PasientRegisterID + Environment.NewLine;
                        strBehnd += "      BehandlingsDato:" + behnd.BehandlingsDato.ToShortDateString() + Environment.NewLine;
                        strBehnd += "      BehandlingsKlokken:" + behnd.BehandlingsDato.ToShortTimeString() + Environment.NewLine;
                        strBehnd += "      GUID:" + behnd.GUID + Environment.NewLine;
                        strBehnd += "      RegningNr:" + behnd.RegningNr + Environment.NewLine;
                        strBehnd += "      BehandlingNr:" + behnd.BehandlingNr + Environment.NewLine;
                        strBehnd += "      FriKort:" + behnd.FriKort + Environment.NewLine;
                        strBehnd += "      Yrkesskade:" + behnd.Yrkesskade + Environment.NewLine;
                        strBehnd += "      Reisetid:" + behnd.Reisetid + Environment.NewLine;
                        strBehnd += "      Kilometer:" + behnd.Kilometer + Environment.NewLine;
                        strBehnd += "      erG:" + behnd.erG + Environment.NewLine;
                        // Sixteen tariff-code slots are checked, and only those whose kode passes
                        // IsSet are printed, labelled with the slot index.
                        for( int u = 0; u < 16; u++ ) {
                            if( behnd.TakstKoder[ u ].kode.IsSet() ) {
                                strBehnd += "      Takstkode" + u + ":" + behnd.TakstKoder[ u ].kode + Environment.NewLine;
                            }
                        }
                        // Merknad is printed only when it is not null.
                        if( behnd.Merknad != null ) {
                            strBehnd += "      Merknad:" + behnd.Merknad + Environment.NewLine;
                        }
                    }
                    strSerie           += strBehnd;
                    strSerie += "   --------------------" + Environment.NewLine;
                }
                strReturn += Environment.NewLine + strPasient + strSerie;
            }
            return strReturn;
        }
        /// <summary>
        /// Static holder of the patients grouped from the current file, shared by all Behandlerkrav
        /// instances.
        /// </summary>
        internal static class RegningClass
        {
            /// <summary>
            /// Each patient is cleared before the set itself is emptied.
            /// </summary>
            public static void Clear()
            {
                foreach( AlraVioPasient pasient in pasienter ) {
                    pasient.Clear();
                }
                pasienter.Clear();
            }

            /// <summary>
            /// Linear search with AlraVioPasient.IsEqual; with no match a patient is created from
            /// the claim's Patient data and added, so later claims matching the same patient land
            /// in the same object.
            /// </summary>
            private static AlraVioPasient FindPasient( Patient pasient )
            {
                foreach( AlraVioPasient temp in pasienter ) {
                    if( temp.IsEqual( pasient ) ) {
                        return temp;
                    }
                }
                var citem = new AlraVioPasient( pasient );
                pasienter.Add( citem );
                return citem;
            }

            public static void AddEnkeltregning( Enkeltregning regning )
            {
                AlraVioPasient pasient = FindPasient( regning.Patient );
                pasient.AddEnkeltregning( regning );
            }

            /// <summary>
            /// Filled through FindPasient and read by HentRapport and Clear.
            /// </summary>
            public static HashSet<AlraVioPasient> pasienter = new HashSet<AlraVioPasient>();
        }
    }
}
