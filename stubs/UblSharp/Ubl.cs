// Replacement for the UblSharp library, which no registry here serves: the UBL 2.1 types and members that
// 005_QuaneRen/src/EHF.cs calls, in UblSharp's namespaces, written from those calls. Every nested object and list
// exists on first use; Save writes a UBL 2.1 Invoice (cac/cbc namespaces, elements in the schema's order, which is
// the order the properties are declared in here). An attribute such as currencyID is written only where it is set;
// dates are written as yyyy-MM-dd.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.Runtime.CompilerServices;
using System.Xml;
using UblSharp.CommonAggregateComponents;
using UblSharp.CoreComponentTypes;
using UblSharp.UnqualifiedDataTypes;

namespace UblSharp
{
    /// <summary>An aggregate: its members are kept only once they are set or reached, and written in declaration order.</summary>
    public abstract class UblAggregate
    {
        internal readonly Dictionary<string, object> Members = new Dictionary<string, object>();

        protected T Get<T>([CallerMemberName] string name = null) where T : new()
        {
            object value;
            if (!Members.TryGetValue(name, out value) || value == null) { Members[name] = value = new T(); }
            return (T)value;
        }

        protected void Set(object value, [CallerMemberName] string name = null)
        {
            Members[name] = value;
        }
    }

    public class InvoiceType : UblAggregate
    {
        public IdentifierType CustomizationID { get { return Get<IdentifierType>(); } set { Set(value); } }
        public IdentifierType ProfileID { get { return Get<IdentifierType>(); } set { Set(value); } }
        public IdentifierType ID { get { return Get<IdentifierType>(); } set { Set(value); } }
        public DateType IssueDate { get { return Get<DateType>(); } set { Set(value); } }
        public DateType DueDate { get { return Get<DateType>(); } set { Set(value); } }
        public CodeType InvoiceTypeCode { get { return Get<CodeType>(); } set { Set(value); } }
        public DateType TaxPointDate { get { return Get<DateType>(); } set { Set(value); } }
        public CodeType DocumentCurrencyCode { get { return Get<CodeType>(); } set { Set(value); } }
        public List<PeriodType> InvoicePeriod { get { return Get<List<PeriodType>>(); } set { Set(value); } }
        public OrderReferenceType OrderReference { get { return Get<OrderReferenceType>(); } set { Set(value); } }
        public SupplierPartyType AccountingSupplierParty { get { return Get<SupplierPartyType>(); } set { Set(value); } }
        public CustomerPartyType AccountingCustomerParty { get { return Get<CustomerPartyType>(); } set { Set(value); } }
        public List<PaymentMeansType> PaymentMeans { get { return Get<List<PaymentMeansType>>(); } set { Set(value); } }
        public List<TaxTotalType> TaxTotal { get { return Get<List<TaxTotalType>>(); } set { Set(value); } }
        public MonetaryTotalType LegalMonetaryTotal { get { return Get<MonetaryTotalType>(); } set { Set(value); } }
        public List<InvoiceLineType> InvoiceLine { get { return Get<List<InvoiceLineType>>(); } set { Set(value); } }
    }

    public static class BaseDocumentExtensions
    {
        private const string Cac = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2";
        private const string Cbc = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2";
        private const string InvoiceNs = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2";

        public static void Save<T>(this T document, XmlWriter writer) where T : InvoiceType
        {
            writer.WriteStartDocument();
            writer.WriteStartElement("Invoice", InvoiceNs);
            writer.WriteAttributeString("xmlns", "cac", null, Cac);
            writer.WriteAttributeString("xmlns", "cbc", null, Cbc);
            WriteMembers(writer, document);
            writer.WriteEndElement();
            writer.WriteEndDocument();
        }

        private static void WriteMembers(XmlWriter writer, UblAggregate aggregate)
        {
            foreach (var property in aggregate.GetType().GetProperties())
            {
                object value;
                if (!aggregate.Members.TryGetValue(property.Name, out value) || value == null) { continue; }
                foreach (object element in value as IList ?? new[] { value })
                {
                    UblAggregate child = element as UblAggregate;
                    if (child != null)
                    {
                        writer.WriteStartElement("cac", property.Name, Cac);
                        WriteMembers(writer, child);
                        writer.WriteEndElement();
                        continue;
                    }
                    ComponentType basic = (ComponentType)element;
                    if (basic.Text == null) { continue; }
                    writer.WriteStartElement("cbc", property.Name, Cbc);
                    foreach (var attribute in basic.Attributes())
                    {
                        if (attribute.Value != null) { writer.WriteAttributeString(attribute.Key, attribute.Value); }
                    }
                    writer.WriteString(basic.Text);
                    writer.WriteEndElement();
                }
            }
        }
    }
}

namespace UblSharp.CoreComponentTypes
{
    /// <summary>A basic component: a text value with attributes.</summary>
    public abstract class ComponentType
    {
        internal abstract string Text { get; }

        internal virtual IEnumerable<KeyValuePair<string, string>> Attributes()
        {
            yield break;
        }
    }
}

namespace UblSharp.UnqualifiedDataTypes
{
    public class IdentifierType : ComponentType
    {
        public string Value { get; set; }
        public string schemeID { get; set; }
        internal override string Text { get { return Value; } }
        internal override IEnumerable<KeyValuePair<string, string>> Attributes()
        {
            yield return new KeyValuePair<string, string>("schemeID", schemeID);
        }
        public static implicit operator IdentifierType(string value) { return new IdentifierType { Value = value }; }
    }

    public class CodeType : ComponentType
    {
        public string Value { get; set; }
        internal override string Text { get { return Value; } }
        public static implicit operator CodeType(string value) { return new CodeType { Value = value }; }
    }

    public class TextType : ComponentType
    {
        public string Value { get; set; }
        internal override string Text { get { return Value; } }
        public static implicit operator TextType(string value) { return new TextType { Value = value }; }
    }

    public class NameType : ComponentType
    {
        public string Value { get; set; }
        internal override string Text { get { return Value; } }
        public static implicit operator NameType(string value) { return new NameType { Value = value }; }
    }

    public class DateType : ComponentType
    {
        private bool set;
        private DateTime value;
        public DateTime Value { get { return value; } set { this.value = value; set = true; } }
        internal override string Text { get { return set ? value.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) : null; } }
        public static implicit operator DateType(DateTime value) { return new DateType { Value = value }; }
    }

    public class AmountType : ComponentType
    {
        private bool set;
        private decimal value;
        public decimal Value { get { return value; } set { this.value = value; set = true; } }
        public string currencyID { get; set; }
        internal override string Text { get { return set ? value.ToString(CultureInfo.InvariantCulture) : null; } }
        internal override IEnumerable<KeyValuePair<string, string>> Attributes()
        {
            yield return new KeyValuePair<string, string>("currencyID", currencyID);
        }
    }

    public class NumericType : ComponentType
    {
        public decimal Value { get; set; }
        internal override string Text { get { return Value.ToString(CultureInfo.InvariantCulture); } }
        public static implicit operator NumericType(decimal value) { return new NumericType { Value = value }; }
    }
}

namespace UblSharp.CommonAggregateComponents
{
    public class SupplierPartyType : UblAggregate
    {
        public PartyType Party { get { return Get<PartyType>(); } set { Set(value); } }
    }

    public class CustomerPartyType : UblAggregate
    {
        public PartyType Party { get { return Get<PartyType>(); } set { Set(value); } }
    }

    public class PartyType : UblAggregate
    {
        public IdentifierType EndpointID { get { return Get<IdentifierType>(); } set { Set(value); } }
        public List<PartyNameType> PartyName { get { return Get<List<PartyNameType>>(); } set { Set(value); } }
        public AddressType PostalAddress { get { return Get<AddressType>(); } set { Set(value); } }
        public List<PartyTaxSchemeType> PartyTaxScheme { get { return Get<List<PartyTaxSchemeType>>(); } set { Set(value); } }
        public List<PartyLegalEntityType> PartyLegalEntity { get { return Get<List<PartyLegalEntityType>>(); } set { Set(value); } }
        public ContactType Contact { get { return Get<ContactType>(); } set { Set(value); } }
    }

    public class PartyNameType : UblAggregate
    {
        public NameType Name { get { return Get<NameType>(); } set { Set(value); } }
    }

    public class AddressType : UblAggregate
    {
        public NameType CityName { get { return Get<NameType>(); } set { Set(value); } }
        public TextType PostalZone { get { return Get<TextType>(); } set { Set(value); } }
        public List<AddressLineType> AddressLine { get { return Get<List<AddressLineType>>(); } set { Set(value); } }
        public CountryType Country { get { return Get<CountryType>(); } set { Set(value); } }
    }

    public class AddressLineType : UblAggregate
    {
        public TextType Line { get { return Get<TextType>(); } set { Set(value); } }
    }

    public class CountryType : UblAggregate
    {
        public CodeType IdentificationCode { get { return Get<CodeType>(); } set { Set(value); } }
    }

    public class PartyTaxSchemeType : UblAggregate
    {
        public IdentifierType CompanyID { get { return Get<IdentifierType>(); } set { Set(value); } }
        public TaxSchemeType TaxScheme { get { return Get<TaxSchemeType>(); } set { Set(value); } }
    }

    public class TaxSchemeType : UblAggregate
    {
        public IdentifierType ID { get { return Get<IdentifierType>(); } set { Set(value); } }
    }

    public class PartyLegalEntityType : UblAggregate
    {
        public NameType RegistrationName { get { return Get<NameType>(); } set { Set(value); } }
        public IdentifierType CompanyID { get { return Get<IdentifierType>(); } set { Set(value); } }
    }

    public class ContactType : UblAggregate
    {
        public NameType Name { get { return Get<NameType>(); } set { Set(value); } }
    }

    public class PeriodType : UblAggregate
    {
        public DateType StartDate { get { return Get<DateType>(); } set { Set(value); } }
        public DateType EndDate { get { return Get<DateType>(); } set { Set(value); } }
    }

    public class OrderReferenceType : UblAggregate
    {
        public IdentifierType ID { get { return Get<IdentifierType>(); } set { Set(value); } }
    }

    public class PaymentMeansType : UblAggregate
    {
        public List<IdentifierType> PaymentID { get { return Get<List<IdentifierType>>(); } set { Set(value); } }
        public FinancialAccountType PayeeFinancialAccount { get { return Get<FinancialAccountType>(); } set { Set(value); } }
    }

    public class FinancialAccountType : UblAggregate
    {
        public IdentifierType ID { get { return Get<IdentifierType>(); } set { Set(value); } }
    }

    public class TaxTotalType : UblAggregate
    {
        public AmountType TaxAmount { get { return Get<AmountType>(); } set { Set(value); } }
        public List<TaxSubtotalType> TaxSubtotal { get { return Get<List<TaxSubtotalType>>(); } set { Set(value); } }
    }

    public class TaxSubtotalType : UblAggregate
    {
        public AmountType TaxableAmount { get { return Get<AmountType>(); } set { Set(value); } }
        public TaxCategoryType TaxCategory { get { return Get<TaxCategoryType>(); } set { Set(value); } }
    }

    public class TaxCategoryType : UblAggregate
    {
        public IdentifierType ID { get { return Get<IdentifierType>(); } set { Set(value); } }
        public NumericType Percent { get { return Get<NumericType>(); } set { Set(value); } }
        public List<TextType> TaxExemptionReason { get { return Get<List<TextType>>(); } set { Set(value); } }
        public TaxSchemeType TaxScheme { get { return Get<TaxSchemeType>(); } set { Set(value); } }
    }

    public class MonetaryTotalType : UblAggregate
    {
        public AmountType LineExtensionAmount { get { return Get<AmountType>(); } set { Set(value); } }
        public AmountType PayableAmount { get { return Get<AmountType>(); } set { Set(value); } }
    }

    public class InvoiceLineType : UblAggregate
    {
        public ItemType Item { get { return Get<ItemType>(); } set { Set(value); } }
        public PriceType Price { get { return Get<PriceType>(); } set { Set(value); } }
    }

    public class ItemType : UblAggregate
    {
        public NameType Name { get { return Get<NameType>(); } set { Set(value); } }
        public List<ItemPropertyType> AdditionalItemProperty { get { return Get<List<ItemPropertyType>>(); } set { Set(value); } }
    }

    public class ItemPropertyType : UblAggregate
    {
        public NameType Name { get { return Get<NameType>(); } set { Set(value); } }
        public TextType Value { get { return Get<TextType>(); } set { Set(value); } }
    }

    public class PriceType : UblAggregate
    {
        public AmountType PriceAmount { get { return Get<AmountType>(); } set { Set(value); } }
    }
}
