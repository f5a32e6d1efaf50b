/*
 * Declares the COM contract through which a client builds up an invoice from party, header and
 * line data and then fetches it as a string. It also declares a dispatch event interface that has
 * no events.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace QuaneRen
{
    /// <summary>
    /// The fixed Guid is the interface's COM identity, so changing it breaks clients compiled
    /// against it.
    /// </summary>
    [Guid("8837A7E6-6AE1-4DB8-A3C7-CB4EEA0B3537")]
    [ComVisible(true)]
    public interface IEHF
    {
        string ModulVersjon();
        string GiveAppTheFocus(string processName);
        string GiveSpecifiedAppTheFocus(int processID);

        void ClearAndPrepare();

        void AddSupplier(string EndpointId, string PartyName, string AddressLine1, string AddressLine2, string AddressLine3, string AddressLine4, 
            string PostalZone, string CityName, string CountryCode, string PayeeFinancialAccountId);
        void AddCustomer(string EndpointId, string PartyName, string AddressLine1, string AddressLine2, string AddressLine3, string AddressLine4, 
            string PostalZone, string CityName, string CountryCode, string ContactName);

        /// <summary>
        /// Every value, dates and amounts included, crosses as a string, so formatting and parsing
        /// are left to each side.
        /// </summary>
        void AddInvoiceDetails(string PaymentID, string ID, string IssueDate, string PaymentDueDate, string DocumentCurrencyCode, string PeriodeStartDate, string PeriodeEndDate);
        void AddInvoiceLine(string ItemName, string PriceAmount, string TreatmentDateTime, string TherapistName, string TherapistHpr, string Profession, string Diagnose, 
            string PatientId, string TreatmentId, string TreatmentAddtion, string TreatmentDuration);

        string GetInvoice(string ID, string PayableAmount, string LineExtensionAmount);
    }

    [Guid("60BB1B6F-4084-4B67-B8D2-4DE94BDEF9F1")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComVisible(true)]
    public interface IEHFEvents
    {
    }
}
