using System;
using System.Collections.Generic;
using System.Linq;
using System.Data.OleDb;
using System.Data;
using QuaneRen.Utilities.Application;
using QuaneRen.Extensions;

namespace AlraVio.Oppgj.Data
{
    internal static class EldaLixData
    {
        static OleDbConnection conn;

        static OleDbDataAdapter adapterPasient;
        static OleDbDataAdapter adapterSerie;
        static OleDbDataAdapter adapterBehandling;
        static DataTable dtPasienter;
        static DataTable dtSerie;
        static DataTable dtBehandling;

        static OleDbCommandBuilder builderPasient;
        static OleDbCommandBuilder builderSerie;
        static OleDbCommandBuilder builderBehandling;

        static OleDbCommand cmdGetIdentity;

        private static int newID = 0;

        internal static int intTerapeutID = 0;

        internal static Import.Behandlerkrav mor;


        internal static void FireFeil(string melding)
        {
            if (mor != null)
            {
                mor.FireFeil(melding);
            }
        }

        internal static void FirePasientImportert(int id, string navn)
        {
            if (mor != null)
            {
                mor.FirePasientImportert(id, navn);
            }
        }
        internal static void FireSerieImportert(int id, string henvisningsDato)
        {
            if (mor != null)
            {
                mor.FireSerieImportert(id, henvisningsDato);
            }
        }
        internal static void FireBehandlingImportert(int id, string behandlingssDato)
        {
            if (mor != null)
            {
                mor.FireBehandlingImportert(id, behandlingssDato);
            }
        
        }

        private static string EscapeFilter(string verdi)
        {
            return verdi == null ? null : verdi.Replace("'", "''");
        }

        private static void Open()
        {
            conn = new OleDbConnection(Felles.Locals.AT3Connectionstring());
            conn.Open();
            adapterPasient = new OleDbDataAdapter(
                "SELECT ID, PasFornavn, PasEtternavn, " +
                "Fødselsdato, Identifikator, IdentifikatorType, " +
                "Kjønn, Navn, GUIDnr, Personnr, LandsKode, ArbeidsTakerINorge " +
                "FROM tbl_Pasienter", conn);
            adapterSerie = new OleDbDataAdapter(
                "SELECT ID, PasientRegisterID, TerapeutID, HenvisningsDato, " +
                "Yrkesskade, Fribehandling, frikortBoo, " +
                "StartDato, " +
                "DiagnoseKode1, DiagnoseKode2, DiagnoseKode3, HenvistAnt, " +
                "Sykdomspungt, SykdomsPKT, StartBehandlingNr, RelatertBehandler, HDiagnoseKode1, HDiagnoseKode2, BehNrArkiv, Operasjonsdato, tilsagnFraTrygdekontor " +
                "FROM tbl_BehandlingsSerie", conn);

            adapterBehandling = new OleDbDataAdapter(
                "SELECT ID, BehandlingsSerieID, PasientID, TerapeutID, GUIDnr," +
                "BehandlingsDato, " +
                "BehandlingsKlokke," + // utleveres som string
                "Yrkesskade, Fribehandling, BehandlingNr," +
                "BehandlingsTid," +
                "frikortBoo," + // YesNo pasienten har frikort
                "PasientAndel," +
                "[Sum refusjon] AS SumRefusjon," + // sum takster
                "TilleggForUbekvemArbTid," +
                "[BTillegg for ubekv arb tid] AS BTillegg, " +
                "TakstkodeID,TakstkodeID1,TakstkodeID2,TakstkodeID3," +
                "TakstkodeID4,TakstkodeID5,TakstkodeID6,TakstkodeID7," +
                "TakstkodeID8,TakstkodeID9,TakstkodeID10,TakstkodeID11," +
                "TakstkodeID12,TakstkodeID13,TakstkodeID14,TakstkodeID15," +
                "ReffusjonsTakst,ReffusjonsTakst1,ReffusjonsTakst2,ReffusjonsTakst3," +
                "ReffusjonsTakst4,ReffusjonsTakst5,ReffusjonsTakst6,ReffusjonsTakst7," +
                "ReffusjonsTakst8,ReffusjonsTakst9,ReffusjonsTakst10,ReffusjonsTakst11," +
                "ReffusjonsTakst12,ReffusjonsTakst13,ReffusjonsTakst14,ReffusjonsTakst15," +
                "Tillegg,Tillegg1,Tillegg2,Tillegg3," +
                "Tillegg4,Tillegg5,Tillegg6,Tillegg7," +
                "Tillegg8,Tillegg9,Tillegg10,Tillegg11," +
                "Tillegg12,Tillegg13,Tillegg14,Tillegg15,Merknad" +
                " FROM tbl_Behandling", conn);

            builderPasient = new OleDbCommandBuilder(adapterPasient);
            builderSerie = new OleDbCommandBuilder(adapterSerie);
            builderBehandling = new OleDbCommandBuilder(adapterBehandling);
            dtPasienter = new DataTable();
            dtSerie = new DataTable();
            dtBehandling = new DataTable();

            builderPasient.QuotePrefix = "[";
            builderPasient.QuoteSuffix = "]";

            builderSerie.QuotePrefix = "[";
            builderSerie.QuoteSuffix = "]";

            builderBehandling.QuotePrefix = "[";
            builderBehandling.QuoteSuffix = "]";

            adapterPasient.InsertCommand = builderPasient.GetInsertCommand();
            adapterSerie.InsertCommand = builderSerie.GetInsertCommand();
            adapterBehandling.InsertCommand = builderBehandling.GetInsertCommand();

            cmdGetIdentity = new OleDbCommand();
            cmdGetIdentity.CommandText = "SELECT @@IDENTITY";
            cmdGetIdentity.Connection = conn;

            adapterPasient.Fill(dtPasienter);
            adapterSerie.Fill(dtSerie);
            adapterBehandling.Fill(dtBehandling);

            adapterPasient.RowUpdated += new OleDbRowUpdatedEventHandler(da_RowUpdated);
            adapterSerie.RowUpdated += new OleDbRowUpdatedEventHandler(da_RowUpdated);
            adapterBehandling.RowUpdated += new OleDbRowUpdatedEventHandler(da_RowUpdated);

            dtPasienter.Columns["ID"].ReadOnly = true;
            dtSerie.Columns["ID"].ReadOnly = true;
            dtBehandling.Columns["ID"].ReadOnly = true;
        }

        internal static void BehandleData()
        {
            try
            {
                Open();
                foreach (Import.AlraVioPasient p in Import.Behandlerkrav.RegningClass.pasienter)
                {
                    DataRow[] dr = dtPasienter.Select("PasFornavn='" + EscapeFilter(p.PasFornavn) + "' AND "
                        + "PasEtternavn='" + EscapeFilter(p.PasEtternavn) + "' AND "
                        + "((Identifikator='" + EscapeFilter(p.Identifikator) + "' AND "
                        + "IdentifikatorType='" + EscapeFilter(p.IdentifikatorType) + "') OR "
                        + "(Fødselsdato = '" + p.Fødselsdato.ToShortDateString() + "')) ");

                    // pasienten er funnet - oppdaterer ID variabelen
                    if (dr.Count() != 0)
                    {
                        DataRow row = dr[0];
                        p.ID = (int)row.ItemArray[dtPasienter.Columns.IndexOf("ID")];
                    }
                }

                // opprett nye pasienter først, da legges nyID for hver enkelt pasient i f.eks p.ID, så kobles hver enkelt serie i serien og hver enkelt behandling i serien til p.ID
                IEnumerable<Import.AlraVioPasient> nyePasienter = from a in Import.Behandlerkrav.RegningClass.pasienter
                                                               where a.ID == 0
                                                               select a;
                
                foreach (Import.AlraVioPasient pas in nyePasienter)
                {
                    DataRow row = dtPasienter.NewRow();
                    row.SetField("Navn", pas.Navn);
                    row.SetField("PasFornavn", pas.PasFornavn);
                    row.SetField("PasEtternavn", pas.PasEtternavn);
                    row.SetField("Identifikator", pas.Identifikator);
                    row.SetField("IdentifikatorType", pas.IdentifikatorType);
                    row.SetField("Kjønn", pas.Kjønn);
                    row.SetField("GUIDnr", System.Guid.NewGuid().ToString());
                    row.SetField("Personnr", pas.Personnr);
                    row.SetField("LandsKode", pas.LandsKode);
                    row.SetField("ArbeidsTakerINorge", pas.ArbeidsTakerINorge);
                    if (pas.Fødselsdato != DateTime.MinValue)
                    {
                        row.SetField("Fødselsdato", pas.Fødselsdato);
                    }
                    dtPasienter.Rows.Add(row);
                    newID = 0;
                    adapterPasient.Update(dtPasienter.GetChanges());
                    pas.ID = newID;
                    dtPasienter.AcceptChanges();
                    FirePasientImportert(pas.ID, pas.Navn);
                }

                foreach (Import.AlraVioPasient pas in Import.Behandlerkrav.RegningClass.pasienter)
                {
                    foreach (Import.AlraVioSerie s in pas.serier)
                    {
                        s.PasientRegisterID = pas.ID;
                        foreach (Import.AlraVioBehandling b in s.behandlinger)
                        {
                            b.PasientRegisterID = pas.ID;
                        }
                    }
                }

                foreach (Import.AlraVioPasient pas in Import.Behandlerkrav.RegningClass.pasienter)
                {
                    foreach (Import.AlraVioSerie s in pas.serier)
                    {
                        string filter = ""; // lag en filter som brukes til å søke om serien finnes i serie databasen.

                        
                            if (s.RelatertBehandler != null && s.RelatertBehandler.Length != 0)
                            {
                                filter = "RelatertBehandler='" + EscapeFilter(s.RelatertBehandler) + "' AND ";
                            }
                            else
                            {
                                filter = "RelatertBehandler Is Null AND ";
                                s.RelatertBehandler = null;
                            }

                            if (s.HenvisningsDato != DateTime.MinValue)
                            {
                                filter += "HenvisningsDato='" + s.HenvisningsDato.ToShortDateString() + "' AND ";
                            }
                            else
                            {
                                filter += "HenvisningsDato Is Null AND ";
                            }

                        

                        filter += "PasientRegisterID=" + pas.ID;

                        DataRow[] dr = dtSerie.Select(filter);
                        // søk i Serien etter serier som stemmer overens med henvisningsdato, henvisningsbehandler og fnr som importeres i fil.
                        if (dr.Count() != 0)
                        {
                            DataRow row = dr[0];
                            s.ID = (int)row.ItemArray[dtSerie.Columns.IndexOf("ID")];
                        }
                    }

                    // opprett nye serier først
                    IEnumerable<Import.AlraVioSerie> nyeSerier = from a in pas.serier
                                                              where a.ID == 0
                                                              select a;

                    foreach (Import.AlraVioSerie ser in nyeSerier)
                    {
                        ser.SettHonorar();
                        DataRow row = dtSerie.NewRow();
                        row.SetField("PasientRegisterID", (pas.ID));
                        row.SetField("TerapeutID", (intTerapeutID));
                        if (ser.HenvisningsDato != DateTime.MinValue)
                        {
                            row.SetField("HenvisningsDato", ser.HenvisningsDato);
                            row.SetField("StartDato", ser.HenvisningsDato);
                        }
                        row.SetField("DiagnoseKode1", ser.DiagnoseKode1);
                        row.SetField("DiagnoseKode2", ser.DiagnoseKode2);
                        row.SetField("DiagnoseKode3", ser.DiagnoseKode3);
                        row.SetField("HDiagnoseKode1", ser.HDiagnoseKode1);
                        row.SetField("HDiagnoseKode2", ser.HDiagnoseKode2);
                        if (ser.OperasjonsDato != DateTime.MinValue)
                        {
                            row.SetField("OperasjonsDato", ser.OperasjonsDato);
                        }

                        row.SetField("RelatertBehandler", ser.RelatertBehandler);
                        row.SetField("tilsagnFraTrygdekontor", ser.tilsagnFraTrygdekontor);

                        row.SetField("HenvistAnt", 24);  // Sett til faste 24 behandlinger i kolonnen Henvist - Det skal med bare for informasjon for terapeuten.
                        row.SetField("Yrkesskade", ser.Yrkesskade);
                        row.SetField("Fribehandling", ser.Honorar);
                        row.SetField("frikortBoo", ser.Frikort);
                        row.SetField("Sykdomspungt", ser.Sykdomspungt);
                        row.SetField("SykdomsPKT", ser.SykdomsPKT);
                        row.SetField("StartBehandlingNr", 1);

                        dtSerie.Rows.Add(row);
                        newID = 0;
                        adapterSerie.Update(dtSerie.GetChanges());
                        ser.ID = newID;
                        dtSerie.AcceptChanges();
                        FireSerieImportert(ser.ID, ser.HenvisningsDato.ToShortDateString());
                    }

                    foreach (Import.AlraVioSerie s in pas.serier)
                    {
                        foreach (Import.AlraVioBehandling b in s.behandlinger)
                        {
                            string filter = "GUIDnr='" + EscapeFilter(b.GUID.Trim(new char[] { '{', '}' })) + "' AND PasientID=" + pas.ID + " AND BehandlingsSerieID=" + s.ID;
                            DataRow[] dr = dtBehandling.Select(filter); // sjekk på pasient ID og behandlingsserie ID og GUID
                            // behandlingen er funnet - oppdaterer ID i behandlingen
                            if (dr.Count() != 0)
                            {
                                DataRow row = dr[0];
                                b.ID = (int)row.ItemArray[dtBehandling.Columns.IndexOf("ID")];
                            }

                            b.SerieID = s.ID;
                        }


                        // opprett nye behandlinger
                        IEnumerable<Import.AlraVioBehandling> nyeBehandlinger = from a in s.behandlinger
                                                                             where a.ID == 0
                                                                             select a;

                        foreach (Import.AlraVioBehandling beh in nyeBehandlinger)
                        {
                            DataRow row = dtBehandling.NewRow();
                            row.SetField("PasientID", beh.PasientRegisterID);
                            row.SetField("TerapeutID", (intTerapeutID));
                            row.SetField("BehandlingsSerieID", beh.SerieID);
                            row.SetField("GUIDnr", beh.GUID.Trim(new char[] { '{', '}' }));
                            row.SetField("BehandlingNr", beh.BehandlingNr);
                            row.SetField("BehandlingsDato", beh.BehandlingsDato.ToShortDateString());
                            row.SetField("BehandlingsKlokke", beh.BehandlingsDato.ToShortTimeString());
                            row.SetField("frikortBoo", beh.FriKort);
                            row.SetField("Yrkesskade", beh.Yrkesskade);
                            if (beh.erG)
                            {
                                row.SetField("TilleggForUbekvemArbTid", 75);
                                row.SetField("BTillegg", true);
                            }

                            if (beh.Merknad != null)
                            {
                                row.SetField("Merknad", beh.Merknad);
                            }
                            
                            for (int i = 0; i < 16; i++)
                            {
                                if (i == 0)
                                {
                                    row.SetField("ReffusjonsTakst", 0);
                                    row.SetField("Tillegg", 0);
                                    if (beh.TakstKoder[0].kode.IsSet())
                                    {
                                        row.SetField("TakstkodeID", beh.TakstKoder[0].kode);
                                        row.SetField("ReffusjonsTakst", beh.TakstKoder[0].refusjon);
                                        row.SetField("Tillegg", beh.TakstKoder[0].egenandel);
                                    }
                                }
                                else
                                {
                                    row.SetField("ReffusjonsTakst" + i, 0);
                                    row.SetField("Tillegg" + i, 0);
                                    if (beh.TakstKoder[i].kode.IsSet())
                                    {
                                        row.SetField("TakstkodeID" + i, beh.TakstKoder[i].kode);
                                        row.SetField("ReffusjonsTakst" + i, beh.TakstKoder[i].refusjon);
                                        row.SetField("Tillegg" + i, beh.TakstKoder[i].egenandel);
                                    }
                                }
                            }
                            row.SetField("SumRefusjon", beh.SumKrav);

                            row.SetField("PasientAndel", beh.Egenandel);

                            dtBehandling.Rows.Add(row);
                            newID = 0;
                            adapterBehandling.Update(dtBehandling.GetChanges());
                            beh.ID = newID;
                            dtBehandling.AcceptChanges();// bekreft endringene
                            FireBehandlingImportert(beh.ID, beh.BehandlingsDato.ToShortDateString());
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                FireFeil(ex.Message);
            }
            finally
            {
                if (builderPasient != null)
                {
                    builderPasient.Dispose();
                }
                if (builderSerie != null)
                {
                    builderSerie.Dispose();
                }
            }
        }
        private static void da_RowUpdated(object sender, OleDbRowUpdatedEventArgs e)
        {
            try
            {
                if (e.Status == UpdateStatus.Continue && e.StatementType == StatementType.Insert)
                {
                    newID = int.Parse(cmdGetIdentity.ExecuteScalar().ToString());
                }
            }
            catch (Exception ex)
            {
                FireFeil(ex.Message);
            }
        }
    }
}
