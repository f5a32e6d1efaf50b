/*
 * Builds one treatment record from an Enkeltregning message by copying its identity fields and
 * amounts, setting flags from the co-payment code, and spreading the tariff codes over fixed slots
 * of a 16-element array. Each slot is pre-filled with zero amounts, and the named codes F1, F21
 * and F22 take reserved slots. Any other codes fill the slots that remain in arrival order.
 * IsEqual builds a second record from a message and compares only the date, GUID and treatment
 * number, so a caller can tell whether a message repeats a known treatment.
 */
namespace QuaneRen.Data.Import {
    using System;
    using QuaneRen.Common.Xsd.Messages.Behandlerkrav;

    internal class AlraVioBehandling {
        /// <summary>
        /// ID, SerieID and PasientRegisterID are not set by the constructor and stay 0 until a
        /// caller assigns them.
        /// </summary>
        public int ID { get; set; }

        public int SerieID { get; set; }

        public int PasientRegisterID { get; set; }

        public DateTime BehandlingsDato { get; set; }

        public string GUID { get; set; }

        public int BehandlingNr { get; set; }

        public string RegningNr { get; set; }

        public bool FriKort { get; set; }

        public bool Yrkesskade { get; set; }

        public string Merknad { get; set; }

        public bool erG { get; set; }

        public int Reisetid { get; set; }

        public int Kilometer { get; set; }

        public double SumKrav { get; set; }

        public double Egenandel { get; set; }

        /// <summary>
        /// Slot layout used by the constructor: 0–3 and 8–13 hold ordinary codes, 4 holds F1, 5
        /// holds F21, and 14–15 hold the two F22 parts. Slots 6 and 7 are never filled here.
        /// </summary>
        public Takster[] TakstKoder = new Takster[16];

        public bool IsEqual(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning behandling) {

            // The message is converted with the full constructor so that the compared values are
            // normalised the same way as this instance's values.
            var checker = new AlraVioBehandling(behandling);
            if (checker.BehandlingsDato == this.BehandlingsDato
                && checker.GUID == this.GUID
                && checker.BehandlingNr == this.BehandlingNr
                ) {
                return true;
            }

            return false;
        }

        public AlraVioBehandling(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning enkeltregning) {
            this.GUID = enkeltregning.Guid;
            this.BehandlingNr = enkeltregning.Behandling.BehandlingsNr;
            this.BehandlingsDato = enkeltregning.DatoTid;
            this.RegningNr = enkeltregning.RegningNr;
            this.SumKrav = 0.0d;
            this.Egenandel = 0.0d;
            // Each amount keeps 0.0 when its element is absent from the message.
            if (enkeltregning.Behandling.SumKrav.Refusjon != null) {
                this.SumKrav = enkeltregning.Behandling.SumKrav.Refusjon.V;
            }
            if (enkeltregning.Behandling.SumKrav.EgenandelHonorar != null) {
                this.Egenandel = enkeltregning.Behandling.SumKrav.EgenandelHonorar.V;
            }
            
            // Every slot gets an object before the loop below writes kode or refusjon into it;
            // without this the indexed writes would dereference null.
            for (int i = 0; i < 16; i++) {
                this.TakstKoder[i] = new Takster {
                    egenandel = 0.0d, 
                    refusjon = 0.0d
                };
            }
            
            // The exact-type test means a subclass of CS is ignored.
            if ((enkeltregning.Behandling.KodeEgenandel != null) && (enkeltregning.Behandling.KodeEgenandel.GetType() == typeof(CS))) {
                if (enkeltregning.Behandling.KodeEgenandel.V == "F") {
                    this.FriKort = true;
                }
                if (enkeltregning.Behandling.KodeEgenandel.V == "Y") {
                    this.Yrkesskade = true;
                }
            }
            if (enkeltregning.Merknad != null) {
                this.Merknad = enkeltregning.Merknad;
            }

            int takstNr = 0;
            if (enkeltregning.Behandling.Takst != null) {
                foreach (Takst takst in enkeltregning.Behandling.Takst) {
                    // Only elements whose runtime type is exactly Takst are read; derived types
                    // are skipped.
                    if (takst.GetType() == typeof(Takst)) {
                        if (takst.Kode == "G") {
                            this.erG = true;
                        } else if (takst.Kode == "F1") {
                            this.TakstKoder[4].kode = "F1";
                            this.TakstKoder[4].refusjon = takst.Verdi.V;
                        } else if (takst.Kode == "F22") {
                            // Antall is the travel time. The first unit goes to F22a and the rest
                            // go to F22b. For example, Antall 3 with Verdi 300 gives 100 in slot
                            // 14 and 200 in slot 15. When Antall is 0 the code is still set but no
                            // division happens, so the amount stays 0.
                            this.Reisetid = takst.Antall;
                            this.TakstKoder[14].kode = "F22a";
                            if (this.Reisetid > 1) {
                                this.TakstKoder[15].kode = "F22b";
                            }
                            if (this.Reisetid > 0) {
                                var fordeltverdi = takst.Verdi.V / this.Reisetid;
                                this.TakstKoder[14].refusjon = fordeltverdi;
                                if (this.Reisetid > 1) {
                                    this.TakstKoder[15].refusjon = fordeltverdi * (this.Reisetid - 1);
                                }
                            }
                        } else if (takst.Kode == "F21") {
                            this.Kilometer = takst.Antall;
                            this.TakstKoder[5].kode = "F21";
                            this.TakstKoder[5].refusjon = takst.Verdi.V;
                        } else if (takstNr < 14) {
                            this.TakstKoder[takstNr].kode = takst.Kode;
                            this.TakstKoder[takstNr].refusjon = takst.Verdi.V;
                            if (takstNr == 3) {
                                takstNr = 7;
                            }
                            takstNr++;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Holds one slot's code and amounts. The constructor never sets egenandel to anything but
        /// 0.
        /// </summary>
        public class Takster {
            internal string kode { get; set; }

            internal double refusjon { get; set; }

            internal double egenandel { get; set; }
        }
    }
}
