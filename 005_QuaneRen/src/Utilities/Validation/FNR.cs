using System;

namespace QuaneRen.Utilities.Validation
{
    public class FNR
    {
        #region Public Properties

        /// <summary>
        /// Returnerer feilmelding hvis validering har feilet.
        /// </summary>
        public static string Error { get; private set; }
        /// <summary>
        /// Fødsels- eller d-eller h-nummer
        /// </summary>
        public static string Ident { get; set; }
        /// <summary>
        /// Brukes til å tvinge frem validering av Ident som Fødsels- eller d-eller h-nummer
        /// "FNR", "DNR" eller "HNR".
        /// </summary>
        public static string IdentType { get; set; }
        /// <summary>
        /// Sier om det ble laget ny IdentType etter validering.
        /// Kan bare brukes etter validering.
        /// </summary>
        public static bool NyIdentTypeLaget { get; private set; }
        /// <summary>
        /// Ja hvis ident har ident nummer som tyder på at det er mann.
        /// Kan bare brukes etter validering.
        /// </summary>
        public static bool ErMann { get; private set; }
        /// <summary>
        /// Ja hvis ident har ident nummer som tyder på at det er kvinne.
        /// Kan bare brukes etter validering.
        /// </summary>
        public static bool ErKvinne { get; private set; }
        /// <summary>
        /// Hvis Fdato er beregnet.
        /// Kan bare brukes etter validering.
        /// </summary>
        public static DateTime FDato { get; private set; }
        /// <summary>
        /// Ja hvis Fdato er beregnet.
        /// Kan bare brukes etter validering.
        /// </summary>
        public static bool ErFDato
        {
            get
            {
                if (FDato == DateTime.MinValue) return false; 
                return true;
            }
        }
        /// <summary>
        /// Ja hvis Fdato er beregnet som fremtiden.
        /// Kan bare brukes etter validering.
        /// </summary>
        public static bool ErFdatoFremtid
        {
            get
			{
                if (FDato > DateTime.Now) return true; 
                return false;
			}
        }
        #endregion
        
        #region Public Method

        /// <summary>
        /// Returnerer hvilken type Fødsels- eller d-eller h-nummer ut i fra identType
        /// </summary>
        public static string IdentTypeBeskrivelse(string identType)
        {
            switch (identType.ToLower())
            {
                case "fnr": return "Fødselsnummer";
                case "dnr": return "D-nummer";
                case "hnr": return "H-nummer";
                default: return "";
            }
        }
        public static bool Validate(string ident, string identType)
        {
            Ident = ident;
            IdentType = identType;
            return Validate();
        }
        public static bool Validate(string ident)
        {
            Ident = ident;
            IdentType = "";
            return Validate();
        }
        public static bool Validate()
        {
            Error = "";
            ErMann = false; ErKvinne = false;
            NyIdentTypeLaget = false;
            FDato = DateTime.MinValue;
            int ddKS, ddKD, DD, MM, YY, ddK;
            int[] ag = new int[11];

            if (Ident == null || Ident == String.Empty)
            {
                Error = "Ident er ikke registrert.";
                return true;
            }
            if (Ident.Length != 11)
            {
                Error = "Ident må inneholde 11 siffer.";
                return false;
            }

            for (int i = 0 ; i < 11; i++ )
            {
                if (!Int32.TryParse(Ident.Substring(i,1), out ag[i]))
                {
                    Error = "Ident inneholder noen tegn som ikke er tillatt.";
                    return false;
                }
            }

            ddKS = 11 - (3 * ag[0] + 7 * ag[1] + 6 * ag[2] + ag[3] + 8 * ag[4] + 9 * ag[5] + 4 * ag[6] + 5 * ag[7] + 2 * ag[8]) % 11;
            ddKD = 11 - ((5 * ag[0] + 4 * ag[1] + 3 * ag[2] + 2 * ag[3] + 7 * ag[4] + 6 * ag[5] + 5 * ag[6] + 4 * ag[7] + 3 * ag[8] + 2 * ddKS) % 11);

            if (ddKS == 11)
            {
                ddKS = 0;
            }
            if (ddKD == 11)
            {
                ddKD = 0;
            }
            if (ag[9] != ddKS || ag[10] != ddKD)
            {
                Error = "Kontroller Ident felt. Validering feilet.";
                return false;
            }
            // Kontrollsiffer ok.
            // Velg Type Fødsels- eller d-eller h-nummer

            DD = ag[0] * 10 + ag[1];
            MM = ag[2] * 10 + ag[3];
            if ((DD >= 1 && DD <= 31) && IdentType.ToLower() != "fnr")
            {
                IdentType = "FNR";
                NyIdentTypeLaget = true;
            }
            if (DD > 31 && IdentType.ToLower() != "dnr")
            {
                IdentType = "DNR";
                NyIdentTypeLaget = true;
            }
            if (MM > 12 && IdentType.ToLower() != "hnr")
            {
                IdentType = "HNR";
                NyIdentTypeLaget = true;
            }

            // Valider IdentType

            switch (IdentType)
            {
                case "FNR":
                    if (DD < 1 || DD > 31 || MM < 1 || MM > 12) Error = "Ident er ikke et gyldig fødselsnummer.";
                    break;
                case "HNR":
                    MM = ((ag[2] - 4) * 10 + ag[3]);
                    if (DD < 1 || DD > 31 || MM < 1 || MM > 12) Error = "Ident er ikke et gyldig H-nummer.";
                    break;
                case "DNR":
                    DD = ((ag[0] - 4) * 10 + ag[1]);
                    if (DD < 1 || DD > 31 || MM < 1 || MM > 12) Error = "Ident er ikke et gyldig D-nummer.";
                    break;
                default:
                    Error = "Type Ident er feil eller ikke valgt.";
                    break;
            }
            if (Error.Length > 0) return false;
            
            // Bestem kjønn
            if (ag[8] % 2 == 0)
            {
                ErKvinne = true;
            }
            else
            {
                ErMann = true;
            }
            
            // Finn Fdato

            YY = ag[4] * 10 + ag[5];
            ddK = ag[6] * 100 + ag[7] * 10 + ag[8];
            try
            {
                if (ddK >= 0 && ddK <= 499) FDato = new DateTime(YY + 1900, MM, DD);
                if (ddK >= 500 && ddK <= 749 && YY >= 54) FDato = new DateTime(YY + 1800, MM, DD);
                if (ddK >= 500 && ddK <= 999 && YY <= 39) FDato = new DateTime(YY + 2000, MM, DD);
                if (ddK >= 900 && ddK <= 999 && YY >= 40) FDato = new DateTime(YY + 1900, MM, DD);
            }
            catch (ArgumentOutOfRangeException)
            {
                Error = "Ident inneholder en ugyldig fødselsdato.";
                return false;
            }
           
            return true;
        }
        #endregion 
    }
}
