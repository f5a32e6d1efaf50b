using System;
using System.Data;
using System.Linq;
using System.Collections.Generic;
using System.Data.OleDb;
using QuaneRen.Data.Import;

using QuaneRen.Common;

using QuaneRen.Extensions;

namespace QuaneRen.Data.AT
{
    /// <summary>
    /// Class to handle all dataaccess to at tables
    /// </summary>
    class EldaLixData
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

        static int newID;


        public static int intTerapeutID;
        internal static Behandlerkrav mor;


        public static void FireFeil(string melding)
        {
            if (mor != null)
            {
                mor.FireFeil(melding);
            }
        }
        public static void FirePasientImportert(int id, string navn)
        {
            if (mor != null)
            {
                mor.FirePasientImportert(id, navn);
            }
        }
        public static void FireSerieImportert(int id, string henvisningsDato)
        {
            if (mor != null)
            {
                mor.FireSerieImportert(id, henvisningsDato);
            }
        }
        public static void FireBehandlingImportert(int id, string behandlingssDato)
        {
            if (mor != null)
            {
                mor.FireBehandlingImportert(id, behandlingssDato);
            }
        }

        static string EscapeFilter(string value)
        {
            return value == null ? null : value.Replace("'", "''");
        }

        public static void Open()
        {
            conn = new OleDbConnection(ConnectionStrings.AT3Connectionstring());

            conn.Open();


            adapterPasient = new OleDbDataAdapter(
       "SELECT ID, PasFornavn, PasEtternavn, Fødselsdato, Identifikator, IdentifikatorType, Kjønn, Navn, GUIDnr, Personnr, LandsKode, ArbeidsTakerINorge FROM tbl_Pasienter", conn);

            adapterSerie = new OleDbDataAdapter(
                "SELECT ID, PasientRegisterID, TerapeutID, HenvisningsDato, Yrkesskade, Fribehandling, frikortBoo, StartDato, DiagnoseKode1, DiagnoseKode2, DiagnoseKode3, HenvistAnt, Sykdomspungt, SykdomsPKT, StartBehandlingNr, RelatertBehandler, HDiagnoseKode1, HDiagnoseKode2, BehNrArkiv, Operasjonsdato, tilsagnFraTrygdekontor FROM tbl_BehandlingsSerie", conn);
            adapterBehandling = new OleDbDataAdapter(
   "SELECT ID, BehandlingsSerieID, PasientID, TerapeutID, GUIDnr,BehandlingsDato, BehandlingsKlokke,Yrkesskade, Fribehandling, BehandlingNr,BehandlingsTid,frikortBoo,PasientAndel,[Sum refusjon] AS SumRefusjon,TilleggForUbekvemArbTid,[BTillegg for ubekv arb tid] AS BTillegg, TakstkodeID,TakstkodeID1,TakstkodeID2,TakstkodeID3,TakstkodeID4,TakstkodeID5,TakstkodeID6,TakstkodeID7,TakstkodeID8,TakstkodeID9,TakstkodeID10,TakstkodeID11,TakstkodeID12,TakstkodeID13,TakstkodeID14,TakstkodeID15,ReffusjonsTakst,ReffusjonsTakst1,ReffusjonsTakst2,ReffusjonsTakst3,ReffusjonsTakst4,ReffusjonsTakst5,ReffusjonsTakst6,ReffusjonsTakst7,ReffusjonsTakst8,ReffusjonsTakst9,ReffusjonsTakst10,ReffusjonsTakst11,ReffusjonsTakst12,ReffusjonsTakst13,ReffusjonsTakst14,ReffusjonsTakst15,Tillegg,Tillegg1,Tillegg2,Tillegg3,Tillegg4,Tillegg5,Tillegg6,Tillegg7,Tillegg8,Tillegg9,Tillegg10,Tillegg11,Tillegg12,Tillegg13,Tillegg14,Tillegg15,Merknad FROM tbl_Behandling", conn);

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
        public static void BehandleData()
        {
            
            try
            {

                Open();

                foreach (AlraVioPasient pasient in Behandlerkrav.RegningClass.pasienter)
                {
                    DataRow[] pasienter = dtPasienter.Select("PasFornavn='" + EscapeFilter(pasient.PasFornavn) + "' AND PasEtternavn='" + EscapeFilter(pasient.PasEtternavn) + "' AND ((Identifikator='" + EscapeFilter(pasient.Identifikator) + "' AND IdentifikatorType='" + EscapeFilter(pasient.IdentifikatorType) + "') OR (Fødselsdato = '" + pasient.Fødselsdato.ToShortDateString() + "')) ");

                    if (pasienter.Count() != 0)
                    {
                        DataRow r = (DataRow)pasienter[0];
                        pasient.ID = (int)r.ItemArray[dtPasienter.Columns.IndexOf("ID")];
                    }

                }
                IEnumerable<AlraVioPasient> nypasienter = from a in Behandlerkrav.RegningClass.pasienter
                                                           where  a.ID == 0 
                                                           select a ;

                foreach (AlraVioPasient pasient in nypasienter)
                {
                    
                        DataRow r = dtPasienter.NewRow();
                        r["Navn"] = pasient.Navn;
                        r["PasFornavn"] = pasient.PasFornavn;
                        r["PasEtternavn"] = pasient.PasEtternavn;
                        r["Identifikator"] = pasient.Identifikator;
                        r["IdentifikatorType"] = pasient.IdentifikatorType;
                        r["Kjønn"] = pasient.Kjønn;
                        r["GUIDnr"] = pasient.GUIDnr;
                        r["Personnr"] = pasient.Personnr;
                        r["LandsKode"] = pasient.LandsKode;
                        r["ArbeidsTakerINorge"] = pasient.ArbeidsTakerINorge;
                        if (pasient.Fødselsdato != DateTime.MinValue)
                        {
                            r["Fødselsdato"] = pasient.Fødselsdato;
                        }
                        dtPasienter.Rows.Add(r);

                        newID = 0;

                        adapterPasient.Update(dtPasienter.GetChanges());
                        pasient.ID = (int)newID;

                        dtPasienter.AcceptChanges();

                        FirePasientImportert(pasient.ID, pasient.Navn); 

                };
                foreach (AlraVioPasient pasient in Behandlerkrav.RegningClass.pasienter)
                {
                    
                    foreach (AlraVioSerie serie in pasient.serier)
                    {
                        serie.PasientRegisterID = pasient.ID;
                        foreach (AlraVioBehandling b in serie.behandlinger)
                        {
                            b.PasientRegisterID = pasient.ID;
                        }
                    }
                }

                foreach (AlraVioPasient pasient in Behandlerkrav.RegningClass.pasienter)
                {
                    
                    foreach (AlraVioSerie serie in pasient.serier)
                    {
                        string commandstring="";
                        if (serie.RelatertBehandler!=null && serie.RelatertBehandler.Length != 0)
                        {
                            commandstring = "RelatertBehandler='" + EscapeFilter(serie.RelatertBehandler) + "' AND ";

                        }
                        else
                        {
                            commandstring = "RelatertBehandler Is Null AND ";
                            serie.RelatertBehandler = null;
                        }
                        if (serie.HenvisningsDato != DateTime.MinValue)
                        {
                            commandstring += "HenvisningsDato='" + serie.HenvisningsDato.ToShortDateString() + "' AND ";
                        }
                        else
                        {
                            commandstring += "HenvisningsDato Is Null AND ";
                        }
                        commandstring += "PasientRegisterID=" + pasient.ID.ToString();
                        
                         DataRow[] serier = dtSerie.Select(commandstring);

                         if (serier.Count() != 0)
                         {
                             DataRow r = (DataRow)serier[0];
                             serie.ID = (int)r.ItemArray[dtSerie.Columns.IndexOf("ID")];

                         }
                    }


                    IEnumerable<AlraVioSerie> nyeserier = from a in pasient.serier
                                                       where a.ID == 0 
                                                           select a;

                    foreach (AlraVioSerie serie in nyeserier)
                    {
                        serie.SettHonorar();
                        DataRow r = dtSerie.NewRow();
                        r["PasientRegisterID"] = pasient.ID;
                        r["TerapeutID"] = intTerapeutID;
                        if (serie.HenvisningsDato != DateTime.MinValue)
                        {
                            r["HenvisningsDato"] = serie.HenvisningsDato;
                            r["StartDato"] = serie.HenvisningsDato;
                        }
                        r["DiagnoseKode1"] = serie.DiagnoseKode1;
                        r["DiagnoseKode2"] = serie.DiagnoseKode2;
                        r["DiagnoseKode3"] = serie.DiagnoseKode3;
                        r["HDiagnoseKode1"] = serie.HDiagnoseKode1;
                        r["HDiagnoseKode2"] = serie.HDiagnoseKode2;
                        if (serie.OperasjonsDato != DateTime.MinValue)
                        {
                            r["OperasjonsDato"] = serie.OperasjonsDato;
                        }
                        r["RelatertBehandler"] = serie.RelatertBehandler;
                        r["tilsagnFraTrygdekontor"] = serie.tilsagnFraTrygdekontor;
                        r["HenvistAnt"] = 255;
                        r["Yrkesskade"] = serie.Yrkesskade;
                        r["Fribehandling"] = serie.Honorar;
                        r["frikortBoo"] = serie.Frikort;
                        r["Sykdomspungt"] = serie.Sykdomspungt;
                        r["SykdomsPKT"] = serie.SykdomsPKT;
                        r["StartBehandlingNr"] = 1;
                        dtSerie.Rows.Add(r);
                        newID = 0;

                        adapterSerie.Update(dtSerie.GetChanges());
                        serie.ID = (int)newID;

                        dtSerie.AcceptChanges();

                        FireSerieImportert(serie.ID, serie.HenvisningsDato.ToShortDateString());
                    }
                    foreach (AlraVioSerie serie in pasient.serier)
                    {
                        foreach (AlraVioBehandling behandling in serie.behandlinger)
                        {
                            string commandstring = "GUIDnr='" + behandling.GUID.Trim(new char[] { '{', '}' }) + "' AND PasientID=" + pasient.ID.ToString() + " AND BehandlingsSerieID=" + serie.ID.ToString();
                            DataRow[] behandlinger = dtBehandling.Select(commandstring);

                            if (behandlinger.Count() != 0)
                            {
                                DataRow r = (DataRow)behandlinger[0];
                                behandling.ID = (int)r.ItemArray[dtBehandling.Columns.IndexOf("ID")];
                            }
                            behandling.SerieID = serie.ID;
                        }
                        IEnumerable<AlraVioBehandling> nyeBehandlinger = from a in serie.behandlinger
                                                                      where a.ID == 0
                                                                      select a;




                        foreach (AlraVioBehandling behandling in nyeBehandlinger)
                        {
                            DataRow r = dtBehandling.NewRow();
                            r["PasientID"] = behandling.PasientRegisterID;
                            r["TerapeutID"] = intTerapeutID;
                            r["BehandlingsSerieID"] = behandling.SerieID;
                            r["GUIDnr"] = behandling.GUID.Trim(new char[] { '{', '}' });
                            r["BehandlingNr"] = behandling.BehandlingNr;
                            r["BehandlingsDato"] = behandling.BehandlingsDato.ToShortDateString();
                            r["BehandlingsKlokke"] = behandling.BehandlingsDato.ToShortTimeString();
                            r["frikortBoo"] = behandling.FriKort;
                            r["Yrkesskade"] = behandling.Yrkesskade;
                            if (behandling.erG)
                            {
                                r["TilleggForUbekvemArbTid"] = 75;
                                r["BTillegg"] = true;
                            }
                            if (behandling.Merknad != null)
                            {
                                r["Merknad"] = behandling.Merknad;
                            }
                            for (int i = 0; i < 16; i++)
                            {
                                if (i == 0)
                                {
                                    r["ReffusjonsTakst"] = 0;
                                    
                                    r["Tillegg"] = 0;
                                    if (behandling.TakstKoder[0].kode.IsSet())
                                    {
                                        r["TakstkodeID"] = behandling.TakstKoder[0].kode;
                                        r["ReffusjonsTakst"] = behandling.TakstKoder[0].refusjon;
                                        r["Tillegg"] = behandling.TakstKoder[0].egenandel;
                                    }
                                }
                                else
                                {
                                    r["ReffusjonsTakst" + i.ToString()] = 0;
                                    r["Tillegg" + i.ToString()] = 0;
                                    if (behandling.TakstKoder[i].kode.IsSet())
                                    {
                                        r["TakstkodeID" + i.ToString()] = behandling.TakstKoder[i].kode;
                                        r["ReffusjonsTakst" + i.ToString()] = behandling.TakstKoder[i].refusjon;
                                        r["Tillegg" + i.ToString()] = behandling.TakstKoder[i].egenandel;
                                    }

                                }
                                
                            }
                            r["SumRefusjon"] = behandling.SumKrav;
                            r["PasientAndel"] = behandling.Egenandel;
                            dtBehandling.Rows.Add(r);
                            newID = 0;

                            adapterBehandling.Update(dtBehandling.GetChanges());
                            behandling.ID = (int)newID;

                            dtBehandling.AcceptChanges();

                            FireBehandlingImportert(behandling.ID, behandling.BehandlingsDato.ToShortDateString());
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

        static void da_RowUpdated(object sender, OleDbRowUpdatedEventArgs e)
        {
            try
            {
                if (e.Status == UpdateStatus.Continue && e.StatementType == StatementType.Insert)
                {
                    newID = Int32.Parse(cmdGetIdentity.ExecuteScalar().ToString());
                }
            }
            catch (Exception m)
            {
            FireFeil(m.Message);
            }
        }
    }


}
