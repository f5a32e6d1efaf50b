using System.Linq;
using System.Xml.Linq;
using Xunit;

namespace AlraVio.Tests
{
    public class EHFTests
    {
        private static readonly XNamespace Cac = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2";
        private static readonly XNamespace Cbc = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2";
        private static readonly XNamespace Inv = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2";

        [Fact]
        public void AnInvoiceGivesUblXmlWithItsValues()
        {
            using (var inst = new Installasjon("MSACCESS.exe", "QuaneRen.dll", "UblSharp.dll"))
            {
                string ut = inst.Access(
                  "Set e = CreateObject(\"QuaneRen.EHF\")",
                  "e.ClearAndPrepare",
                  "e.AddSupplier \"987654321\", \"Fysio AS\", \"Storgata 1\", \"\", \"\", \"\", \"0155\", \"Oslo\", \"NO\", \"1234.56.78901\"",
                  "e.AddCustomer \"912345678\", \"Kommunen\", \"Postboks 9\", \"\", \"\", \"\", \"1415\", \"Oppegård\", \"\", \"Kari Kontakt\"",
                  "e.AddInvoiceDetails \"KID123\", \"F-2024-1\", \"15.01.2024\", \"14.02.2024\", \"NOK\", \"01.01.2024\", \"31.01.2024\"",
                  "e.AddInvoiceLine \"Behandling A2a\", \"275,50\", \"2024-01-10 10:30\", \"Ola Terapeut\", \"1234567\", \"Fysioterapeut\", \"L03\", \"P1\", \"B1\", \"\", \"30\"",
                  "e.AddInvoiceLine \"Behandling A2b\", \"300\", \"2024-01-12 09:00\", \"Ola Terapeut\", \"1234567\", \"Fysioterapeut\", \"L03\", \"P1\", \"B2\", \"\", \"45\"",
                  "Print e.GetInvoice(\"F-2024-1\", \"575,50\", \"575,50\")");
                XElement faktura = XDocument.Parse(ut.Substring(ut.IndexOf("<?xml"))).Root;

                Assert.Equal(Inv + "Invoice", faktura.Name);
                Assert.Equal(new[] { "CustomizationID", "ProfileID", "ID", "IssueDate", "DueDate", "InvoiceTypeCode", "TaxPointDate", "DocumentCurrencyCode",
                  "InvoicePeriod", "OrderReference", "AccountingSupplierParty", "AccountingCustomerParty", "PaymentMeans", "PaymentMeans", "TaxTotal",
                  "LegalMonetaryTotal", "InvoiceLine", "InvoiceLine" }, faktura.Elements().Select(e => e.Name.LocalName));
                Assert.Equal("2024-01-15", (string)faktura.Element(Cbc + "IssueDate"));
                Assert.Equal("2024-02-14", (string)faktura.Element(Cbc + "DueDate"));
                Assert.Equal("2024-01-01|2024-01-31", string.Join("|", faktura.Element(Cac + "InvoicePeriod").Elements().Select(e => e.Value)));
                XElement leverandor = faktura.Element(Cac + "AccountingSupplierParty").Element(Cac + "Party");
                Assert.Equal("0192", (string)leverandor.Element(Cbc + "EndpointID").Attribute("schemeID"));
                Assert.Equal("NO987654321MVA", (string)leverandor.Element(Cac + "PartyTaxScheme").Element(Cbc + "CompanyID"));
                Assert.Equal("Kari Kontakt", (string)faktura.Element(Cac + "AccountingCustomerParty").Descendants(Cac + "Contact").Single());
                Assert.Equal("1234.56.78901|KID123", string.Join("|", faktura.Elements(Cac + "PaymentMeans").Select(e => e.Value)));
                Assert.Equal(new[] { "275.50", "300" }, faktura.Descendants(Cbc + "PriceAmount").Select(e => e.Value));
                Assert.Equal(new[] { "TaxAmount NOK", "TaxableAmount NOK", "LineExtensionAmount NOK", "PayableAmount NOK", "PriceAmount NOK", "PriceAmount NOK" }, faktura.Descendants().Where(e => e.Attribute("currencyID") != null).Select(e => e.Name.LocalName + " " + e.Attribute("currencyID").Value));
                Assert.Equal("575.50", (string)faktura.Element(Cac + "LegalMonetaryTotal").Element(Cbc + "PayableAmount"));
            }
        }

        [Fact]
        public void AmountsAndDatesAreReadAsTheConvertersReadThem()
        {
            var ehf = new QuaneRen.EHF();
            ehf.ClearAndPrepare();
            ehf.AddInvoiceDetails("", "F-1", "2024-01-15", "14.02.2024", "", "01.01.2024", "");
            ehf.AddInvoiceLine("a", "1 234,50", "", "", "", "", "", "", "", "", "");
            ehf.AddInvoiceLine("b", "99.90", "", "", "", "", "", "", "", "", "");
            ehf.AddInvoiceLine("c", "ikke et tall", "", "", "", "", "", "", "", "", "");
            XElement faktura = XDocument.Parse(ehf.GetInvoice("", "0", "0")).Root;

            Assert.Equal(new[] { "1234.50", "99.90", "0" }, faktura.Descendants(Cbc + "PriceAmount").Select(e => e.Value));
            Assert.Null(faktura.Element(Cbc + "IssueDate"));
            Assert.Equal("2024-02-14", (string)faktura.Element(Cbc + "DueDate"));
            Assert.Null(faktura.Element(Cac + "InvoicePeriod"));
            Assert.Equal("NOK", (string)faktura.Element(Cbc + "DocumentCurrencyCode"));
        }
    }
}
