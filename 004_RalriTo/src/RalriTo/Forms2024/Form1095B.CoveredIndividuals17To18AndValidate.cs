/*
 * Extends the 1095-B form with covered-individual rows 17 and 18, read-only display strings, a
 * mapping from the generic payer and recipient contracts onto the form's issuer and
 * responsible-individual fields, and the Validate entry point. Validate clears earlier errors,
 * records which field names belong to the payer and which to the recipient, then runs
 * PayerValidation, RecipientValidation and FormValidation, which fill _formErrors. It then groups
 * the failed entries by field name and packs them into one JSON-style string inside a
 * ValidationResult. The explicit interface members read and write the same backing fields as the
 * form's own properties.
 */
using FireFormInterfaces;
using FireFormInterfaces.Forms2024;
using System;
using System.Collections.Generic;
using System.Linq;

namespace RalriTo.Forms2024 {
    public partial class Form1095B : IForm1095B, IId, IFormValidation, IFireFormPayer, IFireFormRecipient {
		/// <summary>
		/// Each covered-person text value goes through Truncate on both set and get, with a limit
		/// of 40 for names, 1 for the middle initial and 11 for the SSN/TIN. The ?. operator keeps
		/// a null value null instead of calling Truncate on it.
		/// </summary>
		public string Covered_FirstName17_ { get { return _Covered_FirstName17_?.Truncate(40); } set { _Covered_FirstName17_ = value?.Truncate(40); } }
		public string Covered_MiddleInitial17_ { get { return _Covered_MiddleInitial17_?.Truncate(1); } set { _Covered_MiddleInitial17_ = value?.Truncate(1); } }
		public string Covered_LastName17_ { get { return _Covered_LastName17_?.Truncate(40); } set { _Covered_LastName17_ = value?.Truncate(40); } }
		public string Covered_SSN_TIN17_ { get { return _Covered_SSN_TIN17_?.Truncate(11); } set { _Covered_SSN_TIN17_ = value?.Truncate(11); } }
		public System.DateTime? Covered_DOB17_ { get; set; }
		/// <summary>
		/// Nullable, so unset (null) is kept apart from an explicit false. Nothing in this code
		/// ties this flag to the twelve month flags below.
		/// </summary>
		public bool? Covered_all_12_months17_ { get; set; }
		public bool? Jan17 { get; set; }
		public bool? Feb17 { get; set; }
		public bool? Mar17 { get; set; }
		public bool? Apr17 { get; set; }
		public bool? May17 { get; set; }
		public bool? Jun17 { get; set; }
		public bool? Jul17 { get; set; }
		public bool? Aug17 { get; set; }
		public bool? Sep17 { get; set; }
		public bool? Oct17 { get; set; }
		public bool? Nov17 { get; set; }
		public bool? Dec17_ { get; set; }
		public string Covered_FirstName18_ { get { return _Covered_FirstName18_?.Truncate(40); } set { _Covered_FirstName18_ = value?.Truncate(40); } }
		public string Covered_MiddleInitial18_ { get { return _Covered_MiddleInitial18_?.Truncate(1); } set { _Covered_MiddleInitial18_ = value?.Truncate(1); } }
		public string Covered_LastName18_ { get { return _Covered_LastName18_?.Truncate(40); } set { _Covered_LastName18_ = value?.Truncate(40); } }
		public string Covered_SSN_TIN18_ { get { return _Covered_SSN_TIN18_?.Truncate(11); } set { _Covered_SSN_TIN18_ = value?.Truncate(11); } }
		public System.DateTime? Covered_DOB18_ { get; set; }
		public bool? Covered_all_12_months18_ { get; set; }
		public bool? Jan18 { get; set; }
		public bool? Feb18 { get; set; }
		public bool? Mar18 { get; set; }
		public bool? Apr18 { get; set; }
		public bool? May18 { get; set; }
		public bool? Jun18 { get; set; }
		public bool? Jul18 { get; set; }
		public bool? Aug18 { get; set; }
		public bool? Sep18 { get; set; }
		public bool? Oct18 { get; set; }
		public bool? Nov18 { get; set; }
		public bool? Dec18_ { get; set; }
		public bool? Corrected_ { get; set; }
		public bool? Void_ { get; set; }

		/// <summary>
		/// Builds a new formatter on every read from the current issuer city, state, zip and
		/// country, so the result always reflects the latest values. There is no setter; change the
		/// parts, not this string.
		/// </summary>
		public string Issuer_City_state_country_zip_ {
			get {
				CityStateZipCountryFormatter formatter = new CityStateZipCountryFormatter();
				formatter.City = Issuer_City_town_;
				formatter.State = Issuer_State_province_;
				formatter.Zip = Issuer_Zipcode_;
				formatter.Country = Issuer_Country_code_;
				return formatter.Format();
            }
        }
		public string Responsible_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter formatter = new CityStateZipCountryFormatter();
				formatter.City = Responsible_City_town_;
				formatter.State = Responsible_State_province_;
				formatter.Zip = Responsible_Zipcode_;
				formatter.Country = Responsible_Country_code_;
				return formatter.Format();
			}
		}
		/// <summary>
		/// Combines the responsible individual's first, middle, last name and suffix, which are the
		/// same fields the IFireFormRecipient name members map to.
		/// </summary>
		public string Responsible_First_Middle_Last_ {
			get {
				FullNameFormatter formatter = new FullNameFormatter();
				formatter.First = First_name_;
				formatter.Middle = Middle_name_;
				formatter.Last = Last_name_;
				formatter.Suffix = Suffix_;
				return formatter.Format();
			}
		}
		/// <summary>
		/// Joins the two issuer street lines through the formatter; the backing fields are not
		/// changed.
		/// </summary>
		public string Combined_Issuer_Address_ {
			get {
				FullStreetAddressFormatter formatter = new FullStreetAddressFormatter();
				formatter.Street2 = Issuer_Address2_;
				formatter.Street1 = Issuer_Address_;
				return formatter.Format();
			}
		}
		public string Combined_Responsible_Address_ {
			get {
				FullStreetAddressFormatter formatter = new FullStreetAddressFormatter();
				formatter.Street2 = Responsible_Address_2_;
				formatter.Street1 = Responsible_Address_;
				return formatter.Format();
			}
		}

		/// <summary>
		/// Explicit implementation: code that holds the form as an IFireFormPayer reads and writes
		/// the Issuer_* fields directly, so changes through either view are seen by both.
		/// </summary>
		string IFireFormPayer.TinNumber { get => Issuer_EIN_; set { Issuer_EIN_ = value; } }
		string IFireFormPayer.Name { get => Issuer_Name_; set { Issuer_Name_ = value; } }
		string IFireFormPayer.StreetAddress { get => Issuer_Address_; set { Issuer_Address_ = value; } }
		string IFireFormPayer.StreetAddress2 { get => Issuer_Address2_; set { Issuer_Address2_ = value; } }
		string IFireFormPayer.City { get => Issuer_City_town_; set { Issuer_City_town_ = value; } }
		string IFireFormPayer.State { get => Issuer_State_province_; set { Issuer_State_province_ = value; } }
		string IFireFormPayer.Country { get => Issuer_Country_code_; set { Issuer_Country_code_ = value; } }
		string IFireFormPayer.PostalCode { get => Issuer_Zipcode_; set { Issuer_Zipcode_ = value; } }
		string IFireFormPayer.PhoneNumber { get => Issuer_Telephone_; set { Issuer_Telephone_ = value; } }
		string IFireFormPayer.Email { get => Issuer_Email_; set { Issuer_Email_ = value; } }

		/// <summary>
		/// The recipient TIN is stored in SsnTin, but RecipientToField and Validate refer to it by
		/// the literal "SSN_TIN_" rather than a nameof, so that literal must match the field name
		/// the validators report.
		/// </summary>
		string IFireFormRecipient.TinNumber { get => SsnTin; set { SsnTin = value; } }
		string IFireFormRecipient.FirstName { get => First_name_; set { First_name_ = value; } }
		string IFireFormRecipient.MiddleName { get => Middle_name_; set { Middle_name_ = value; } }
		string IFireFormRecipient.LastName { get => Last_name_; set { Last_name_ = value; } }
		string IFireFormRecipient.Suffix { get => Suffix_; set { Suffix_ = value; } }
		string IFireFormRecipient.StreetAddress1 { get => Responsible_Address_; set { Responsible_Address_ = value; } }
		string IFireFormRecipient.StreetAddress2 { get => Responsible_Address_2_; set { Responsible_Address_2_ = value; } }
		string IFireFormRecipient.City { get => Responsible_City_town_; set { Responsible_City_town_ = value; } }
		string IFireFormRecipient.State { get => Responsible_State_province_; set { Responsible_State_province_ = value; } }
		string IFireFormRecipient.Country { get => Responsible_Country_code_; set { Responsible_Country_code_ = value; } }
		string IFireFormRecipient.PostalCode { get => Responsible_Zipcode_; set { Responsible_Zipcode_ = value; } }
		string IFireFormRecipient.PhoneNumber { get => Responsible_Phone_; set { Responsible_Phone_ = value; } }
		string IFireFormRecipient.Email { get => Responsible_Email_; set { Responsible_Email_ = value; } }

		/// <summary>
		/// Turns a payer interface member name into the form field name used in error entries, e.g.
		/// "City" gives "Issuer_City_town_". Any unknown name gives an empty string rather than
		/// throwing.
		/// </summary>
		private string PayerToField(string payerFieldName) {
			switch (payerFieldName) {
				case nameof(IFireFormPayer.TinNumber):
					return nameof(Issuer_EIN_);
				case nameof(IFireFormPayer.Name):
					return nameof(Issuer_Name_);
				case nameof(IFireFormPayer.StreetAddress):
					return nameof(Issuer_Address_);
				case nameof(IFireFormPayer.StreetAddress2):
					return nameof(Issuer_Address2_);
				case nameof(IFireFormPayer.City):
					return nameof(Issuer_City_town_);
				case nameof(IFireFormPayer.State):
					return nameof(Issuer_State_province_);
				case nameof(IFireFormPayer.Country):
					return nameof(Issuer_Country_code_);
				case nameof(IFireFormPayer.PostalCode):
					return nameof(Issuer_Zipcode_);
				case nameof(IFireFormPayer.PhoneNumber):
					return nameof(Issuer_Telephone_);
				case nameof(IFireFormPayer.Email):
					return nameof(Issuer_Email_);
				default:
					return "";
			}
		}
		/// <summary>
		/// Recipient counterpart of PayerToField. "TinNumber" gives "SSN_TIN_", and unknown names
		/// give an empty string.
		/// </summary>
		private string RecipientToField(string recipientFieldName) {
			switch (recipientFieldName) {
				case nameof(IFireFormRecipient.TinNumber):
					return "SSN_TIN_";
				case nameof(IFireFormRecipient.FirstName):
					return nameof(First_name_);
				case nameof(IFireFormRecipient.MiddleName):
					return nameof(Middle_name_);
				case nameof(IFireFormRecipient.LastName):
					return nameof(Last_name_);
				case nameof(IFireFormRecipient.Suffix):
					return nameof(Suffix_);
				case nameof(IFireFormRecipient.StreetAddress1):
					return nameof(Responsible_Address_);
				case nameof(IFireFormRecipient.StreetAddress2):
					return nameof(Responsible_Address_2_);
				case nameof(IFireFormRecipient.City):
					return nameof(Responsible_City_town_);
				case nameof(IFireFormRecipient.State):
					return nameof(Responsible_State_province_);
				case nameof(IFireFormRecipient.Country):
					return nameof(Responsible_Country_code_);
				case nameof(IFireFormRecipient.PostalCode):
					return nameof(Responsible_Zipcode_);
				case nameof(IFireFormRecipient.PhoneNumber):
					return nameof(Responsible_Phone_);
				case nameof(IFireFormRecipient.Email):
					return nameof(Responsible_Email_);
				default:
					return "";
			}
		}
		public ValidationResult Validate() {
			// Clearing first keeps errors from an earlier call from showing up in this result.
			_formErrors.Clear();
			// These names decide, further down, whether a failed field counts against the payer or
			// the recipient. They must match the FieldName values the validators record.
			_payerFields.Add(nameof(Issuer_EIN_));
			_payerFields.Add(nameof(Issuer_Name_));
			_payerFields.Add(nameof(Issuer_Address_));
			_payerFields.Add(nameof(Issuer_Address2_));
			_payerFields.Add(nameof(Issuer_City_town_));
			_payerFields.Add(nameof(Issuer_State_province_));
			_payerFields.Add(nameof(Issuer_Country_code_));
			_payerFields.Add(nameof(Issuer_Zipcode_));
			_payerFields.Add(nameof(Issuer_Telephone_));
			_payerFields.Add(nameof(Issuer_Email_));
			_recipientFields.Add("SSN_TIN_");
			_recipientFields.Add(nameof(First_name_));
			_recipientFields.Add(nameof(Middle_name_));
			_recipientFields.Add(nameof(Last_name_));
			_recipientFields.Add(nameof(Suffix_));
			_recipientFields.Add(nameof(Responsible_Address_));
			_recipientFields.Add(nameof(Responsible_Address_2_));
			_recipientFields.Add(nameof(Responsible_City_town_));
			_recipientFields.Add(nameof(Responsible_State_province_));
			_recipientFields.Add(nameof(Responsible_Country_code_));
			_recipientFields.Add(nameof(Responsible_Zipcode_));
			_recipientFields.Add(nameof(Responsible_Phone_));
			_recipientFields.Add(nameof(Responsible_Email_));
			// Both casts are of this object, so each validation pass runs on this form's own
			// fields.
			IFireFormPayer payer = this;
			if (payer != null) {
				PayerValidation(payer);
			}
			IFireFormRecipient recipient = this;
			if (recipient != null) {
				RecipientValidation(recipient);
			}

			// Runs after the payer and recipient passes; all three add their entries to
			// _formErrors before any grouping is done.
			FormValidation();
			bool success = true;
			bool payerValid = true;
			bool recipientValid = true;
			List<string> jsonParts = new List<string>();
			HashSet<string> errorMessages = new HashSet<string>();
			// Only entries with Result == false count. They are grouped by FieldName, so one field
			// with several failures becomes a single entry in the output.
			var errorsByField = _formErrors.Where(o => o.Result == false).GroupBy(o => o.FieldName, (field, validators) => new { field, validators });
			foreach (var errorField in errorsByField) {
				success = false;
				List<string> fieldErrors = new List<string>();
				// Duplicate messages for a field are dropped while first-seen order is kept. The
				// same message is also added to the form-wide set, which holds each text at most
				// once across all fields.
				foreach (var validator in errorField.validators.Distinct()) {
					if (!fieldErrors.Contains(validator.Message))
						fieldErrors.Add(validator.Message);
					errorMessages.Add(validator.Message);
				}
				// Example: Issuer_EIN_ failing with "Required" twice and "Invalid" once gives
				// "Issuer_EIN_":"Required|Invalid", and the same field sets payerValid to false.
				string messageErrors = String.Join("|", fieldErrors);
				if (_payerFields.Contains(errorField.field)) {
					payerValid = false;
				}
				if (_recipientFields.Contains(errorField.field)) {
					recipientValid = false;
				}
				jsonParts.Add($"\"{errorField.field}\":\"{messageErrors}\"");
			}
			// A flag is written only when false; a valid side adds no key at all.
			if (!payerValid) {
				jsonParts.Add($"\"{"isPayerValid"}\":\"{"false"}\"");
			}
			if (!recipientValid) {
				jsonParts.Add($"\"{"isRecipientValid"}\":\"{"false"}\"");
			}
			// Every distinct message from all fields, joined with "|". The "form" key is added
			// only when at least one field failed.
			string formErrors = String.Join("|", errorMessages);
			if (formErrors.Length > 0) {
				jsonParts.Add($"\"{"form"}\":\"{formErrors}\"");
			}
			// With no failures jsonParts is empty and the result is "{  }", with success left
			// true. Field names and messages are placed between the quotes exactly as recorded.
			string json = "{ " + String.Join(", ", jsonParts) + " }";

			// Id identifies this form in the result, next to the pass/fail flag and the JSON text.
			return new ValidationResult(Id, success, json);
		}
	}
}
