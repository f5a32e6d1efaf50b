/*
 * Turns a Patient message into a normalised patient record and groups the patient's treatment
 * messages into series. The constructor limits names to 50 characters and builds a "surname, given
 * names" display name. It reads the birth date either directly or from a validated identifier,
 * which also supplies the personal number and gender. When the identifier gives no gender, the
 * message's sex code is used instead. AddEnkeltregning sends each bill to the first series that
 * matches it, or to a new series, and Clear empties every series and then the set.
 */
namespace QuaneRen.Data.Import {
    using System;
    using System.Collections.Generic;
    using QuaneRen.Common.Xsd.Messages.Behandlerkrav;
    using QuaneRen.Extensions;
    using QuaneRen.Utilities.Validation;

    internal class AlraVioPasient {
        public int ID { get; set; }

        public int newID { get; set; }

        public string PasFornavn { get; set; }

        public string PasEtternavn { get; set; }

        public DateTime Fødselsdato { get; set; }

        public string Identifikator { get; set; }

        public string IdentifikatorType { get; set; }

        public string Kjønn { get; set; }

        public string Navn { get; set; }

        public string GUIDnr { get; set; }

        public string Personnr { get; set; }

        public string LandsKode { get; set; }

        public string ArbeidsTakerINorge { get; set; }

        /// <summary>
        /// Each series is cleared before the set is emptied so that no series is left holding its
        /// contents.
        /// </summary>
        public void Clear() {
            foreach (var serie in this.serier) {
                serie.Clear();
            }

            this.serier.Clear();
        }

        /// <summary>
        /// A second record is built from the message and compared field by field. GUIDnr is left
        /// out of the comparison because every instance gets a fresh random value.
        /// </summary>
        public bool IsEqual(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Patient patient) {

            var checker = new AlraVioPasient(patient);

            if (checker.PasFornavn == this.PasFornavn
                && checker.PasEtternavn == this.PasEtternavn
                && checker.Fødselsdato == this.Fødselsdato
                && checker.Identifikator == this.Identifikator
                && checker.IdentifikatorType == this.IdentifikatorType
                && checker.Personnr == this.Personnr
                && checker.Kjønn == this.Kjønn
                ) {
                return true;
            }

            return false;
        }

        public HashSet<AlraVioSerie> serier = new HashSet<AlraVioSerie>();

        public AlraVioPasient(Patient patient) {
            // Missing name parts become empty strings, so the Length checks below never see null.
            string fornavn = patient.GivenName.Nz(string.Empty);
            string mellomnavn = patient.MiddleName.Nz(string.Empty);
            string etternavn = patient.FamilyName.Nz(string.Empty);
            
            // A middle name is appended to the given names; for example, "Ola" and "Per" give "Ola
            // Per".
            if (mellomnavn.Length > 0) {
                fornavn = fornavn + " " + mellomnavn;
            }

            if (fornavn.Length > 50) {
                fornavn = fornavn.Left(50);
            }

            if (etternavn.Length > 50) {
                etternavn = etternavn.Left(50);
            }

            this.PasFornavn = fornavn;
            this.PasEtternavn = etternavn;

            // The combined "Etternavn, Fornavn" string is cut at 50 characters, so a long name can
            // lose the end of its given names.
            string navn = this.PasEtternavn + ", " + this.PasFornavn;

            if (navn.Length > 50) {
                navn = navn.Left(50);
            }

            this.Navn = navn;
            
            // Item holds either a birth date or an identifier. In the DateTime case the value goes
            // through ToString and TryParse, and a failed parse leaves DateTime.MinValue.
            if (patient.Item.GetType() == typeof(DateTime)) {
                var malValue = DateTime.MinValue;
                DateTime.TryParse(patient.Item.ToString(), out malValue);
                this.Fødselsdato = malValue;
            } else if (patient.Item.GetType() == typeof(Ident)) {
                var ident = (Ident)patient.Item;
                this.Identifikator = ident.Id;
                this.IdentifikatorType = ident.TypeId.V;
                // Validate is static, and FDato, ErMann and ErKvinne are read from FNR right after
                // it. When validation fails, none of the derived fields are set.
                if (FNR.Validate(this.Identifikator, this.IdentifikatorType)) {
                    this.Fødselsdato = FNR.FDato;
                    // The personal number is the last five characters of the identifier.
                    this.Personnr = this.Identifikator.Right(5);
                    if (FNR.ErMann) {
                        this.Kjønn = "M";
                    } else if (FNR.ErKvinne) {
                        this.Kjønn = "K";
                    } else {
                        this.Kjønn = "";
                    }
                }
            }

            // The sex code is used only when no gender came from the identifier. A code of "1"
            // maps to M, "2" to K, and anything else to empty.
            if (this.Kjønn.IsNotSet() & (patient.Sex != null) && (patient.Sex.GetType() == typeof(CS))) {
                if (patient.Sex.V == "1") {
                    this.Kjønn = "M";
                } else if (patient.Sex.V == "2") {
                    this.Kjønn = "K";
                } else {
                    this.Kjønn = "";
                }
            }

            // The country code defaults to "NO" and the employed-in-Norway flag defaults to "J"
            // unless the message supplies a CS value.
            this.LandsKode = "NO";
            if ((patient.Nationality != null) && (patient.Nationality.GetType() == typeof(CS))) {
                this.LandsKode = patient.Nationality.V;
            }

            this.ArbeidsTakerINorge = "J";
            if ((patient.ArbeidstagerNorge != null) && (patient.ArbeidstagerNorge.GetType() == typeof(CS))) {
                this.ArbeidsTakerINorge = patient.ArbeidstagerNorge.V;
            }

            this.GUIDnr = Guid.NewGuid().ToString();
        }

        public void AddEnkeltregning(Enkeltregning regning) {
            this.FindSerie(regning).AddBehandling(regning);
        }

        /// <summary>
        /// Searches the series linearly with AlraVioSerie.IsEqual. When none matches, a new series
        /// is built from this bill and added, so the first bill of a series creates it.
        /// </summary>
        private AlraVioSerie FindSerie(Enkeltregning regning) {
            foreach (var item in this.serier) {
                if (item.IsEqual(regning)) {
                    return item;
                }
            }

            AlraVioSerie series = new AlraVioSerie(regning);
            this.serier.Add(series);
            return series;
        }
    }
}
