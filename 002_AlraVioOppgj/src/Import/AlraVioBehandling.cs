/*
 * Flattens one Enkeltregning into a treatment record: date and time, GUID, treatment and bill
 * numbers, claimed amounts, free-card and injury flags, and 16 fee-code slots. Some codes go to
 * fixed slots (F1 to 4, F21 to 5, F22 to 14 and 15). Other codes fill slots 0–3 and then 8–13 in
 * the order they arrive. IsEqual builds a temporary record from an incoming claim and matches on
 * date, GUID and treatment number. AlraVioSerie uses it to keep a single record per treatment.
 */
using System;

namespace AlraVio.Oppgj.Import
{
    class AlraVioBehandling
    {
        internal int ID { get; set; }
        internal int SerieID { get; set; }
        internal int PasientRegisterID { get; set; }
        internal DateTime BehandlingsDato { get; set; }
        internal string GUID { get; set; }
        internal int BehandlingNr { get; set; }
        internal string RegningNr { get; set; }
        internal bool FriKort { get; set; }
        internal bool Yrkesskade { get; set; }
        internal string Merknad { get; set; }
        internal bool erG { get; set; }
        internal int Reisetid { get; set; }
        internal int Kilometer { get; set; }
        internal double SumKrav { get; set; }
        internal double Egenandel { get; set; }
        /// <summary>
        /// One fee-code slot. Only refusjon is filled from the claim here, and egenandel stays 0.
        /// </summary>
        internal class Takster
        {
            internal string kode { get; set; }
            internal double refusjon { get; set; }
            internal double egenandel { get; set; }
        }
        /// <summary>
        /// Slot positions carry meaning, and the report in Behandlerkrav reads all 16 of them.
        /// </summary>
        internal Takster[] TakstKoder = new Takster[16];

        /// <summary>
        /// Runs the whole constructor on the incoming claim on every comparison, then compares just
        /// the three identifying fields.
        /// </summary>
        internal bool IsEqual(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning behandling)
        {
            AlraVioBehandling EnkeltRegning = new AlraVioBehandling(behandling);
            if (EnkeltRegning.BehandlingsDato == this.BehandlingsDato
                && EnkeltRegning.GUID == this.GUID
                && EnkeltRegning.BehandlingNr == this.BehandlingNr)
            {
                return true;
            }
            return false;
        }
        internal AlraVioBehandling(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Enkeltregning enkeltregning)
        {
            this.GUID = enkeltregning.Guid;
            this.BehandlingNr = enkeltregning.Behandling.BehandlingsNr;
            this.BehandlingsDato = enkeltregning.DatoTid;
            this.RegningNr = enkeltregning.RegningNr;
            // Both amounts stay 0 when the claim has no Refusjon or EgenandelHonorar element.
            this.SumKrav = 0;
            this.Egenandel = 0;
            if (enkeltregning.Behandling.SumKrav.Refusjon != null)
                this.SumKrav = enkeltregning.Behandling.SumKrav.Refusjon.V;
            if (enkeltregning.Behandling.SumKrav.EgenandelHonorar != null)
                this.Egenandel = enkeltregning.Behandling.SumKrav.EgenandelHonorar.V;

            // Every slot gets an object, so the fixed-index writes below and the report loop never
            // meet a null slot. Unused slots keep a null kode.
            for (int i = 0; i < 16; i++)
            {
                this.TakstKoder[i] = new Takster();
                this.TakstKoder[i].egenandel = 0;
                this.TakstKoder[i].refusjon = 0;
            }

            if (enkeltregning.Behandling.KodeEgenandel != null)
            {
                // The exact-type check means a value of any type derived from CS is ignored. "F"
                // sets FriKort and "Y" sets Yrkesskade.
                if (enkeltregning.Behandling.KodeEgenandel.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.CS)) {
                    if (enkeltregning.Behandling.KodeEgenandel.V == "F")
                        FriKort = true;
                    if (enkeltregning.Behandling.KodeEgenandel.V == "Y")
                        Yrkesskade = true;
                }
            }
            if (enkeltregning.Merknad != null)
                Merknad = enkeltregning.Merknad;

            // Index of the next free general slot.
            int takstNr = 0;
            if (enkeltregning.Behandling.Takst != null)
            {
                foreach (QuaneRen.Common.Xsd.Messages.Behandlerkrav.Takst takst in enkeltregning.Behandling.Takst)
                {
                    if (takst.GetType() == typeof(QuaneRen.Common.Xsd.Messages.Behandlerkrav.Takst))
                    {
                        // G only raises the erG flag and takes no slot.
                        if (takst.Kode == "G")
                        {
                            erG = true;
                        }
                        else if (takst.Kode == "F1")
                        {
                            TakstKoder[4].kode = "F1";
                            TakstKoder[4].refusjon = takst.Verdi.V;
                        }
                        else if (takst.Kode == "F22")
                        {
                            // Antall counts travel-time units, and the value is split evenly
                            // across them. Example: Verdi 300 and Antall 3 give 100 per unit, so
                            // slot 14 gets 100 and slot 15 gets 200. With Antall 1, slot 14 gets
                            // all 300. With Antall 0, slot 14 is named but no division happens and
                            // the refund stays 0.
                            Reisetid = takst.Antall;
                            TakstKoder[14].kode = "F22a";
                            if (Reisetid > 1)
                                TakstKoder[15].kode = "F22b";
                            if (Reisetid > 0)
                            {
                                double fordeltverdi = takst.Verdi.V / Reisetid;
                                TakstKoder[14].refusjon = fordeltverdi;
                                if (Reisetid > 1)
                                    TakstKoder[15].refusjon = fordeltverdi * (Reisetid - 1);
                            }
                        }
                        else if (takst.Kode == "F21")
                        {
                            Kilometer = takst.Antall;
                            TakstKoder[5].kode = "F21";
                            TakstKoder[5].refusjon = takst.Verdi.V;
                        }
                        else if (takstNr < 14)
                        {
                            TakstKoder[takstNr].kode = takst.Kode;
                            TakstKoder[takstNr].refusjon = takst.Verdi.V;
                            if (takstNr == 3) { takstNr = 7; }
                            takstNr++;
                        }
                    }
                }
            }
        }
    }
}
