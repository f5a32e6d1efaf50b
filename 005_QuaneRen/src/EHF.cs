using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Text;
using System.Xml;
using QuaneRen.Extensions.Converters;
using QuaneRen.Utilities.Application;
using UblSharp;
using UblSharp.CommonAggregateComponents;
using UblSharp.CoreComponentTypes;
using UblSharp.UnqualifiedDataTypes;
// ReSharper disable AssignNullToNotNullAttribute
// ReSharper disable CommentTypo
// ReSharper disable IdentifierTypo
// ReSharper disable InconsistentNaming

namespace QuaneRen {
	[ClassInterface(ClassInterfaceType.None)]
	[Guid(ClassId)]
	[ComSourceInterfaces(typeof(IEHFEvents))]
	[ComVisible(true)]
	public class EHF : IEHF {
		internal const string ClassId = "B90BE592-C30A-4249-9ADF-2FD2EEDFCEF0";
		internal const string InterfaceId = "8837A7E6-6AE1-4DB8-A3C7-CB4EEA0B3537";
		internal const string EventsId = "60BB1B6F-4084-4B67-B8D2-4DE94BDEF9F1";
		private InvoiceType Invoice = new InvoiceType();

		/// <summary>
		/// Clears and prepare for a new data burst, calls must follow after this call:
		/// AddSupplier [Once]
		/// AddCustomer [Once]
		/// AddInvoiceDetails [Once] Proposal default values inline [optional] if not present default value is set!
		/// AddInvoiceLine [One to many]
		/// GetInvoice [Once]   call Invoice.Save(...) afterwards to construct a file if you need this,
		///                     default UTF8 is used!
		/// </summary>
		public void ClearAndPrepare() {
			Invoice = new InvoiceType();
			Invoice.CustomizationID = "urn:cen.eu:en16931:2017#compliant#urn:fdc:peppol.eu:2017:poacc:billing:3.0";
			Invoice.ProfileID = "urn:fdc:peppol.eu:2017:poacc:billing:01:1.0";
		}

		/// <summary>
		/// Add supplier details, it's mandatory to call this!
		/// </summary>
		/// <param name="EndpointId">Org no as string</param>
		/// <param name="PartyName">Name of the supplier</param>
		/// <param name="AddressLine1">Address line#1</param>
		/// <param name="AddressLine2">Address line#2</param>
		/// <param name="AddressLine3">Address line#3</param>
		/// <param name="AddressLine4">Address line#4</param>
		/// <param name="PostalZone">Eg. 1415</param>
		/// <param name="CityName">Eg. Oslo</param>
		/// <param name="CountryCode">Eg. NO, default is NO.</param>
		/// <param name="PayeeFinancialAccountId">Payee financial account id</param>
		public void AddSupplier(string EndpointId, string PartyName, string AddressLine1, string AddressLine2, string AddressLine3, string AddressLine4, string PostalZone, string CityName, string CountryCode, string PayeeFinancialAccountId) {
			Invoice.AccountingSupplierParty.Party.EndpointID.Value = EndpointId.Trim();
			Invoice.AccountingSupplierParty.Party.EndpointID.schemeID = "0192";

			string companyNo = EndpointId.Trim();
			if (!companyNo.Contains("NO"))
				companyNo = "NO" + companyNo;
			if (!companyNo.Contains("MVA"))
				companyNo = companyNo + "MVA";


			// creditor with tax registry
			Invoice.AccountingSupplierParty.Party.PartyTaxScheme.Add(new PartyTaxSchemeType() {
				CompanyID = companyNo,
				TaxScheme = new TaxSchemeType() {
					ID = "VAT"
				}
			});
			// creditors registry data
			Invoice.AccountingSupplierParty.Party.PartyTaxScheme.Add(new PartyTaxSchemeType() {
				CompanyID = "Foretaksregisteret",
				TaxScheme = new TaxSchemeType() {
					ID = "TAX"
				}
			});

			// PartyLegalEntityType
			Invoice.AccountingSupplierParty.Party.PartyLegalEntity.Add(new PartyLegalEntityType() {
				RegistrationName = PartyName.Trim(),
				CompanyID = new IdentifierType() {
					Value = EndpointId.Trim(),
					schemeID = "0192"
				}
			});

			Invoice.AccountingSupplierParty.Party.PartyName.Add(new PartyNameType() {
				Name = PartyName.Trim()
			});

			if (!string.IsNullOrWhiteSpace(PostalZone))
				Invoice.AccountingSupplierParty.Party.PostalAddress.PostalZone = PostalZone.Trim();
			if (!string.IsNullOrWhiteSpace(CityName))
				Invoice.AccountingSupplierParty.Party.PostalAddress.CityName = CityName.Trim();
			if (!string.IsNullOrWhiteSpace(AddressLine1))
				Invoice.AccountingSupplierParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine1.Trim()
				});
			if (!string.IsNullOrWhiteSpace(AddressLine2))
				Invoice.AccountingSupplierParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine2.Trim()
				});
			if (!string.IsNullOrWhiteSpace(AddressLine3))
				Invoice.AccountingSupplierParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine3.Trim()
				});
			if (!string.IsNullOrWhiteSpace(AddressLine4))
				Invoice.AccountingSupplierParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine4.Trim()
				});

			if (string.IsNullOrWhiteSpace(CountryCode))
				CountryCode = "NO";
			Invoice.AccountingSupplierParty.Party.PostalAddress.Country.IdentificationCode = CountryCode.Trim();

			// Payment Address for Supplier (money goes there)
			PaymentMeansType paymentMeansAddressType = new PaymentMeansType();
			paymentMeansAddressType.PayeeFinancialAccount = new FinancialAccountType() {
				ID = PayeeFinancialAccountId.Trim()
			};
			Invoice.PaymentMeans.Add(paymentMeansAddressType);
		}

		/// <summary>
		/// Add customer details, it's mandatory to call this!
		/// </summary>
		/// <param name="EndpointId">Org no as string</param>
		/// <param name="PartyName">Name of the customer</param>
		/// <param name="AddressLine1">Address line#1</param>
		/// <param name="AddressLine2">Address line#2</param>
		/// <param name="AddressLine3">Address line#3</param>
		/// <param name="AddressLine4">Address line#4</param>
		/// <param name="PostalZone">Eg. 1415</param>
		/// <param name="CityName">Eg. Oslo</param>
		/// <param name="CountryCode">Eg. NO, default is NO.</param>
		/// <param name="ContactName">Name of the contact person</param>
		public void AddCustomer(string EndpointId, string PartyName, string AddressLine1, string AddressLine2, string AddressLine3, string AddressLine4, string PostalZone, string CityName, string CountryCode, string ContactName) {
			Invoice.AccountingCustomerParty.Party.EndpointID.Value = EndpointId.Trim();
			Invoice.AccountingCustomerParty.Party.EndpointID.schemeID = "0192";

			Invoice.AccountingCustomerParty.Party.PartyLegalEntity.Add(new PartyLegalEntityType() {
				CompanyID = EndpointId.Trim()
			});

			Invoice.AccountingCustomerParty.Party.PartyName.Add(new PartyNameType() {
				Name = PartyName.Trim()
			});

			if (!string.IsNullOrWhiteSpace(PostalZone))
				Invoice.AccountingCustomerParty.Party.PostalAddress.PostalZone = PostalZone.Trim();
			if (!string.IsNullOrWhiteSpace(CityName))
				Invoice.AccountingCustomerParty.Party.PostalAddress.CityName = CityName.Trim();
			if (!string.IsNullOrWhiteSpace(AddressLine1))
				Invoice.AccountingCustomerParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine1.Trim()
				});
			if (!string.IsNullOrWhiteSpace(AddressLine2))
				Invoice.AccountingCustomerParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine2.Trim()
				});
			if (!string.IsNullOrWhiteSpace(AddressLine3))
				Invoice.AccountingCustomerParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine3.Trim()
				});
			if (!string.IsNullOrWhiteSpace(AddressLine4))
				Invoice.AccountingCustomerParty.Party.PostalAddress.AddressLine.Add(new AddressLineType() {
					Line = AddressLine4.Trim()
				});

			if (string.IsNullOrWhiteSpace(CountryCode))
				CountryCode = "NO";
			Invoice.AccountingCustomerParty.Party.PostalAddress.Country.IdentificationCode = CountryCode.Trim();

			if (!string.IsNullOrWhiteSpace(ContactName))
				Invoice.AccountingCustomerParty.Party.Contact.Name.Value = ContactName.Trim();
		}

		/// <summary>
		/// Add invoice details, it's mandatory to call this!
		/// </summary>
		/// <param name="PaymentID">Payment id</param>
		/// <param name="ID">Invoice id</param>
		/// <param name="IssueDate">Issue Date [dd.MM.yyyy format]</param>
		/// <param name="PaymentDueDate">Payment due date [dd.MM.yyyy format]</param>
		/// <param name="DocumentCurrencyCode">Eg. NOK</param>
		/// <param name="PeriodeStartDate">"The invoice periode start date" [dd.MM.yyyy format], optional if both is null</param>
		/// <param name="PeriodeEndDate">"The invoice periode" end date [dd.MM.yyyy format], optional if both is null</param>
		public void AddInvoiceDetails(string PaymentID, string ID, string IssueDate, string PaymentDueDate, string DocumentCurrencyCode, string PeriodeStartDate, string PeriodeEndDate) {

			if (!string.IsNullOrWhiteSpace(PaymentID))
				Invoice.PaymentMeans.Add(new PaymentMeansType() {
					PaymentID = new List<IdentifierType>() {
						new IdentifierType() {
							Value = PaymentID.Trim()
						}
					}
				});

			if (!string.IsNullOrWhiteSpace(ID))
				Invoice.ID.Value = ID.Trim();

			if (!string.IsNullOrWhiteSpace(IssueDate)) {
				DateTime dtIssueDate = DateTime.Now;
				if (DateTime.TryParseExact(IssueDate, "dd.MM.yyyy",
				     CultureInfo.InvariantCulture, DateTimeStyles.None,
				     out dtIssueDate)) {
					Invoice.IssueDate.Value = dtIssueDate;
					Invoice.TaxPointDate = dtIssueDate;
				}
			}

			if (!string.IsNullOrWhiteSpace(PaymentDueDate)) {
				DateTime dtDueDate = DateTime.Now;
				if (DateTime.TryParseExact(PaymentDueDate, "dd.MM.yyyy",
				     CultureInfo.InvariantCulture, DateTimeStyles.None,
				     out dtDueDate)) {
					Invoice.DueDate = dtDueDate;
				}
			}

			if (string.IsNullOrWhiteSpace(DocumentCurrencyCode))
				DocumentCurrencyCode = "NOK";
			Invoice.DocumentCurrencyCode.Value = DocumentCurrencyCode.Trim();

			if (!string.IsNullOrWhiteSpace(PeriodeStartDate) && !string.IsNullOrWhiteSpace(PeriodeEndDate)) {
				DateTime dtPeriodeStart = DateTime.Now, dtPeriodeEnd = DateTime.Now;
				if (DateTime.TryParseExact(PeriodeStartDate, "dd.MM.yyyy",
				     CultureInfo.InvariantCulture, DateTimeStyles.None, out dtPeriodeStart)
				    &&
				    DateTime.TryParseExact(PeriodeEndDate, "dd.MM.yyyy",
				        CultureInfo.InvariantCulture, DateTimeStyles.None, out dtPeriodeEnd)) {
					Invoice.InvoicePeriod.Add(new PeriodType() {
						StartDate = dtPeriodeStart,
						EndDate = dtPeriodeEnd
					});
				}
			}

			Invoice.InvoiceTypeCode = "380"; // billing...
		}

		/// <summary>
		/// Add one or more invoice lines
		/// </summary>
		/// <param name="ItemName">Name of item</param>
		/// <param name="PriceAmount">Decimal price</param>
		/// <param name="TreatmentDateTime">Past time of the treatment in YYYY-MM-DD HH:mm format</param>
		/// <param name="TherapistName">Name of therapist</param>
		/// <param name="TherapistHpr">Therapist health professional identification</param>
		/// <param name="Profession">Profession</param>
		/// <param name="Diagnose">Diagnose code</param>
		/// <param name="PatientId">Id of the patient</param>
		/// <param name="TreatmentId">Treatment id</param>
		/// <param name="TreatmentAddtion">Addition</param>
		/// <param name="TreatmentDuration">Duration in minutes as integer string</param>
		public void AddInvoiceLine(
			string ItemName,
			string PriceAmount,
			string TreatmentDateTime,
			string TherapistName,
			string TherapistHpr,
			string Profession,
			string Diagnose,
			string PatientId,
			string TreatmentId,
			string TreatmentAddtion,
			string TreatmentDuration) {
			InvoiceLineType invoiceLine = new InvoiceLineType();

			if (!string.IsNullOrWhiteSpace(ItemName))
				invoiceLine.Item.Name = ItemName;

			if (!string.IsNullOrWhiteSpace(PriceAmount)) {
				invoiceLine.Price.PriceAmount.Value = PriceAmount.ToDecimal();
				invoiceLine.Price.PriceAmount.currencyID = Invoice.DocumentCurrencyCode.Value;
			}

			if (!string.IsNullOrWhiteSpace(TreatmentDateTime))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "TreatmentDateTime",
					Value = TreatmentDateTime
				});
			if (!string.IsNullOrWhiteSpace(TherapistName))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "TherapistName",
					Value = TherapistName
				});
			if (!string.IsNullOrWhiteSpace(TherapistHpr))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "TherapistHpr",
					Value = TherapistHpr
				});
			if (!string.IsNullOrWhiteSpace(Profession))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "Profession",
					Value = Profession
				});
			if (!string.IsNullOrWhiteSpace(Diagnose))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "Diagnose",
					Value = Diagnose
				});
			if (!string.IsNullOrWhiteSpace(PatientId))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "PatientId",
					Value = PatientId
				});
			if (!string.IsNullOrWhiteSpace(TreatmentId))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "TreatmentId",
					Value = TreatmentId
				});
			if (!string.IsNullOrWhiteSpace(TreatmentAddtion))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "TreatmentAddtion",
					Value = TreatmentAddtion
				});
			if (!string.IsNullOrWhiteSpace(TreatmentDuration))
				invoiceLine.Item.AdditionalItemProperty.Add(new ItemPropertyType() {
					Name = "TreatmentDuration",
					Value = TreatmentDuration
				});
			Invoice.InvoiceLine.Add(invoiceLine);
		}		

		/// <summary>
		/// Get an invoice XML!
		/// </summary>
		/// <param name="ID">Document ID</param>
		/// <param name="PayableAmount">Total amount in decimal format</param>
		/// <param name="LineExtensionAmount">Total amount in decimal format</param>
		/// <returns>Full string which is the complete invoice as UTF8 XML</returns>
		public string GetInvoice(string ID, string PayableAmount, string LineExtensionAmount) {
			if (!string.IsNullOrWhiteSpace(ID))
				Invoice.OrderReference.ID.Value = ID;

			decimal decPayableAmount = PayableAmount.ToDecimal();
			decimal dLineextensionAmount = LineExtensionAmount.ToDecimal();
			Invoice.LegalMonetaryTotal.PayableAmount.Value = decPayableAmount;
			Invoice.LegalMonetaryTotal.PayableAmount.currencyID = Invoice.DocumentCurrencyCode.Value;
			Invoice.LegalMonetaryTotal.LineExtensionAmount.Value = dLineextensionAmount;
			Invoice.LegalMonetaryTotal.LineExtensionAmount.currencyID = Invoice.DocumentCurrencyCode.Value;

			Invoice.TaxTotal.Add(new TaxTotalType {
				TaxAmount = {
					Value = decPayableAmount - dLineextensionAmount,
					currencyID = Invoice.DocumentCurrencyCode.Value
				},
				TaxSubtotal = {
					new TaxSubtotalType() {
						TaxableAmount = new AmountType() {
							currencyID = Invoice.DocumentCurrencyCode.Value,
							Value = decPayableAmount
						},
						TaxCategory = new TaxCategoryType() {
							ID = "E",
							Percent = 0,
							TaxExemptionReason = {
								new TextType() {
									Value = "Helsetjenester mv."
								}
							},
							TaxScheme = new TaxSchemeType() {
								ID = "VAT"
							}
						}
					}
				}
			});

			string xml = "";
			using (MemoryStream ms = new MemoryStream())
			{
				using (XmlTextWriter writer = new XmlTextWriter(ms, new UTF8Encoding(false)) { Formatting = Formatting.Indented })
				{
					Invoice.Save(writer);
				}
				xml = Encoding.UTF8.GetString(ms.ToArray());				
			}
			
			return xml;
		}

		/// <summary>
		/// Get current version of the application
		/// </summary>
		/// <returns>Version as string, [typically] v8.10.X.Y</returns>
		public string ModulVersjon() {
			Version assVer = Assembly.GetExecutingAssembly().GetName().Version;
			return assVer.ToString();
		}

		/// <summary>
		/// Give an app the focus
		/// </summary>
		/// <param name="processName">Name of the proccess</param>
		/// <returns>String explaining success or fail</returns>
		public string GiveAppTheFocus(string processName) {
			return Focus.GiveAppTheFocus(processName);
		}

		/// <summary>
		/// Tries to set focus on the specified process id
		/// </summary>
		/// <param name="processID">Process id</param>
		/// <returns>String with result</returns>
		public string GiveSpecifiedAppTheFocus(int processID) {
			return Focus.GiveSpecifiedAppTheFocus(processID);
		}
	}
}
