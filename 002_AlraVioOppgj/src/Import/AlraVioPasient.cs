/*
 * Builds a patient record from a claim's Patient element and owns that patient's series. The
 * constructor caps names at 50 characters. It takes identity either from a birth date or from an
 * Ident checked by FNR, and takes sex from FNR or from the Sex code. Country and
 * employee-in-Norway values get defaults. AddEnkeltregning routes a claim to a matching series, or
 * to a new one. RegningClass in Behandlerkrav uses IsEqual to merge claims that belong to the same
 * patient.
 */
using QuaneRen.Extensions;
using System;
using System.Collections.Generic;


namespace AlraVio.Oppgj.Import
{
    class AlraVioPasient
    {
        internal int ID { get; set; }
        internal int newID { get; set; }
        internal string PasFornavn { get; set; }
        internal string PasEtternavn { get; set; }
        internal DateTime Fødselsdato { get; set; }
        internal string Identifikator { get; set; }
        internal string IdentifikatorType { get; set; }
        internal string Kjønn { get; set; }
        internal string Navn { get; set; }
        internal string GUIDnr { get; set; }
        internal string Personnr { get; set; }
        internal string LandsKode { get; set; }
        internal string ArbeidsTakerINorge { get; set; }

        /// <summary>
        /// Empties each series' treatments before dropping the series themselves.
        /// </summary>
        internal void Clear()
        {
            foreach (AlraVioSerie serie in serier)
            {
                serie.Clear();
            }
            serier.Clear();
        }

        /// <summary>
        /// Builds a throwaway patient from the element and compares seven fields. GUIDnr is left
        /// out because every instance gets a fresh one.
        /// </summary>
        internal bool IsEqual(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Patient patient)
        {
            AlraVioPasient Pasient = new AlraVioPasient(patient);
            if (Pasient.PasFornavn == this.PasFornavn
                && Pasient.PasEtternavn == this.PasEtternavn
                && Pasient.Fødselsdato == this.Fødselsdato
                && Pasient.Identifikator == this.Identifikator
                && Pasient.IdentifikatorType == this.IdentifikatorType
                && Pasient.Personnr == this.Personnr
                && Pasient.Kjønn == this.Kjønn)
            {
                return true;
            }
            return false;
        }
        /// <summary>
        /// Duplicates are kept out by the IsEqual scan in FindSerie, not by the set.
        /// </summary>
        internal HashSet<AlraVioSerie> serier = new HashSet<AlraVioSerie>();

        internal AlraVioPasient(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Patient patient)
        {
            string fornavn = patient.GivenName.Nz("");
            string mellomnavn = patient.MiddleName.Nz("");
            string etternavn = patient.FamilyName.Nz("");

            // Example: given "Kari" and middle "Anne" become PasFornavn "Kari Anne".
            if (mellomnavn.Length > 0) { fornavn += " " + mellomnavn; }
            if (fornavn.Length > 50) { fornavn = fornavn.Left(50); }
            if (etternavn.Length > 50) { etternavn = etternavn.Left(50); }
            this.PasFornavn = fornavn;
            this.PasEtternavn = etternavn;

            // Navn is "Etternavn, Fornavn", for example "Nord, Kari Anne", and is capped at 50
            // characters again because the comma and space can push it over.
            string eFornavn = this.PasEtternavn + ", " + this.PasFornavn;
            if (eFornavn.Length > 50) { eFornavn = eFornavn.Left(50); }
            this.Navn = eFornavn;

            // Item holds either a birth date or an identifier. If the date fails to re-parse from
            // its string form, TryParse leaves DateTime.MinValue.
            if (patient.Item.GetType() == typeof(System.DateTime))
            {
                DateTime FoDato = DateTime.MinValue;
                DateTime.TryParse(patient.Item.ToString(), out FoDato);
                this.Fødselsdato = FoDato;
            }
            else if (patient.Item.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Ident))
            {
                QuaneRen.Common.Xsd.Messages.Behandlerkrav.Ident Identifkator = (QuaneRen.Common.Xsd.Messages.Behandlerkrav.Ident)patient.Item;
                this.Identifikator = Identifkator.Id;
                this.IdentifikatorType = Identifkator.TypeId.V;
                // Birth date, Personnr (the last five characters) and sex are set only when
                // validation succeeds. They are read from FNR's static results right after the
                // Validate call.
                if (QuaneRen.Utilities.Validation.FNR.Validate(this.Identifikator, this.IdentifikatorType))
                {
                    this.Fødselsdato = QuaneRen.Utilities.Validation.FNR.FDato;
                    this.Personnr = this.Identifikator.Right(5);
                    if (QuaneRen.Utilities.Validation.FNR.ErMann) { this.Kjønn = "M"; }
                    else if (QuaneRen.Utilities.Validation.FNR.ErKvinne) { this.Kjønn = "K"; }
                    else { this.Kjønn = ""; }
                }
            }

            // Falls back to the Sex code when sex is still unset: "1" gives M, "2" gives K, and
            // anything else gives an empty string.
            if (this.Kjønn.IsNotSet() && patient.Sex != null)
            {
                if (patient.Sex.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.CS))
                {
                    if (patient.Sex.V == "1") { this.Kjønn = "M"; }
                    else if (patient.Sex.V == "2") { this.Kjønn = "K"; }
                    else { this.Kjønn = ""; }
                }
            }

            // Defaults to "NO" and is overridden only by a Nationality of exact type CS. The same
            // pattern gives ArbeidsTakerINorge a default of "J".
            this.LandsKode = "NO";
            if (patient.Nationality != null)
            {
                if (patient.Nationality.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.CS))
                {
                    this.LandsKode= patient.Nationality.V;
                }
            }

            this.ArbeidsTakerINorge = "J";
            if (patient.ArbeidstagerNorge != null)
            {
                if (patient.ArbeidstagerNorge.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.CS))
                {
                    this.ArbeidsTakerINorge = patient.ArbeidstagerNorge.V;
                }
            }


            // A new GUID per instance, so two records for the same person never share one.
            this.GUIDnr = Guid.NewGuid().ToString();
        }

        internal void AddEnkeltregning(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning)
        {
            AlraVioSerie Serie = this.FindSerie(regning);
            Serie.AddBehandling(regning);
        }

        /// <summary>
        /// Linear scan where the first matching series wins. A new series takes its referral and
        /// diagnosis data from the claim that created it.
        /// </summary>
        private AlraVioSerie FindSerie(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning regning)
        {
            foreach (AlraVioSerie serie in this.serier)
                if (serie.IsEqual(regning))
                    return serie;
            AlraVioSerie Serie = new AlraVioSerie(regning);
            this.serier.Add(Serie);
            return Serie;
        }

    }
}
