/*
 * Holds one recipient's 2024 Form 1095-B record: issuer, responsible individual, employer and
 * covered-individual data, with the form year, form type and database-operations class attached as
 * attributes. Each string property is stored in a private backing field and passed through
 * Truncate with a fixed per-field limit on both write and read; state, country and
 * origin-of-coverage values are also upper-cased. Because every string chain starts with ?., a
 * null value stays null instead of throwing. Dates and monthly coverage flags are plain nullable
 * auto-properties with no clamping. Two computed properties build combined display strings through
 * FullStreetAddressFormatter.
 */
using System;
using FireFormCode;
using FireFormInterfaces;
using FireFormInterfaces.Forms2024;
using System.Linq;
using System.Collections.Generic;
using RalriTo;

namespace RalriTo.Forms2024
{
    /// <summary>
    /// This class inherits from Interface 1095B
	/// </summary>
	[FormYear(2024)]
	[FormType("1095-B")]
	[DataObject]
	[DataOperationClass(typeof(_1095_B_DatabaseOperations))]
	public partial class Form1095B : IForm1095B, IId, IFormValidation, IFireFormPayer, IFireFormRecipient
	{
		/// <summary>
		/// Backing stores for the clamped string properties below; values written through the
		/// setters are already truncated and, where applicable, upper-cased.
		/// </summary>
		private string _Issuer_EIN_;
		private string _Issuer_Name_;
		private string _Issuer_Address_;
		private string _Issuer_Address2_;
		private string _Issuer_City_town_;
		private string _Issuer_State_province_;
		private string _Issuer_Country_code_;
		private string _Issuer_Zipcode_;
		private string _Issuer_Telephone_;
		private string _Issuer_Email_;
		/// <summary>
		/// Backs the SsnTin property, whose public name differs from this field's.
		/// </summary>
		private string _SSN_TIN_;
		private string _First_name_;
		private string _Middle_name_;
		private string _Last_name_;
		private string _Suffix_;
		private string _Responsible_Address_;
		private string _Responsible_Address_2_;
		private string _Responsible_City_town_;
		private string _Responsible_State_province_;
		private string _Responsible_Country_code_;
		private string _Responsible_Zipcode_;
		private string _Responsible_Phone_;
		private string _Responsible_Email_;
		private string _Origin_health_cover_;
		private string _Employer_Name_;
		private string _Employer_ID_EIN_;
		private string _Employer_Address_;
		private string _Employer_Address_2_;
		private string _Employer_City_town_;
		private string _Employer_State_province_;
		private string _Employer_Country_code_;
		private string _Employer_ZIP_code_;
		/// <summary>
		/// Covered-individual storage repeats in groups of four (first name, middle initial, last
		/// name, SSN/TIN), numbered 1 to 18.
		/// </summary>
		private string _Covered_FirstName1_;
		private string _Covered_MiddleInitial1_;
		private string _Covered_LastName1_;
		private string _Covered_SSN_TIN1_;
		private string _Covered_FirstName2_;
		private string _Covered_MiddleInitial2_;
		private string _Covered_LastName2_;
		private string _Covered_SSN_TIN2_;
		private string _Covered_FirstName3_;
		private string _Covered_MiddleInitial3_;
		private string _Covered_LastName3_;
		private string _Covered_SSN_TIN3_;
		private string _Covered_FirstName4_;
		private string _Covered_MiddleInitial4_;
		private string _Covered_LastName4_;
		private string _Covered_SSN_TIN4_;
		private string _Covered_FirstName5_;
		private string _Covered_MiddleInitial5_;
		private string _Covered_LastName5_;
		private string _Covered_SSN_TIN5_;
		private string _Covered_FirstName6_;
		private string _Covered_MiddleInitial6_;
		private string _Covered_LastName6_;
		private string _Covered_SSN_TIN6_;
		private string _Covered_FirstName7_;
		private string _Covered_MiddleInitial7_;
		private string _Covered_LastName7_;
		private string _Covered_SSN_TIN7_;
		private string _Covered_FirstName8_;
		private string _Covered_MiddleInitial8_;
		private string _Covered_LastName8_;
		private string _Covered_SSN_TIN8_;
		private string _Covered_FirstName9_;
		private string _Covered_MiddleInitial9_;
		private string _Covered_LastName9_;
		private string _Covered_SSN_TIN9_;
		private string _Covered_FirstName10_;
		private string _Covered_MiddleInitial10_;
		private string _Covered_LastName10_;
		private string _Covered_SSN_TIN10_;
		private string _Covered_FirstName11_;
		private string _Covered_MiddleInitial11_;
		private string _Covered_LastName11_;
		private string _Covered_SSN_TIN11_;
		private string _Covered_FirstName12_;
		private string _Covered_MiddleInitial12_;
		private string _Covered_LastName12_;
		private string _Covered_SSN_TIN12_;
		private string _Covered_FirstName13_;
		private string _Covered_MiddleInitial13_;
		private string _Covered_LastName13_;
		private string _Covered_SSN_TIN13_;
		private string _Covered_FirstName14_;
		private string _Covered_MiddleInitial14_;
		private string _Covered_LastName14_;
		private string _Covered_SSN_TIN14_;
		private string _Covered_FirstName15_;
		private string _Covered_MiddleInitial15_;
		private string _Covered_LastName15_;
		private string _Covered_SSN_TIN15_;
		private string _Covered_FirstName16_;
		private string _Covered_MiddleInitial16_;
		private string _Covered_LastName16_;
		private string _Covered_SSN_TIN16_;
		private string _Covered_FirstName17_;
		private string _Covered_MiddleInitial17_;
		private string _Covered_LastName17_;
		private string _Covered_SSN_TIN17_;
		private string _Covered_FirstName18_;
		private string _Covered_MiddleInitial18_;
		private string _Covered_LastName18_;
		private string _Covered_SSN_TIN18_;


		/// <summary>
		/// Builds a new list from StateFiling, so callers can add or remove entries without
		/// changing StateFiling itself; the List constructor throws if StateFiling is null.
		/// </summary>
		public List<string> StateFilingList() =>  new List<string>(StateFiling);
		
        /// <summary>
        /// Record key, exposed through IId.
        /// </summary>
        public long Id { get; set; }


		#region Validation
        /// <summary>
        /// Validation results collection, created empty with the instance.
        /// </summary>
        private List<ValidatorResult> _formErrors = new();

		/// <summary>
		/// Set of payer field names; a HashSet ignores duplicate names, so adding one twice leaves
		/// a single entry.
		/// </summary>
		private HashSet<string> _payerFields = new();

		/// <summary>
		/// Set of recipient field names, kept separately from the payer set with the same
		/// no-duplicates behaviour.
		/// </summary>
		private HashSet<string> _recipientFields = new();
		#endregion

        #region Virtual Fields

		/// <summary>
		/// Reuses the street-address formatter to join the last name (as Street1) and the suffix
		/// (as Street2). It is rebuilt on each read, so it always reflects the current values and
		/// has no setter.
		/// </summary>
		public string Last_suffix_ => new FullStreetAddressFormatter()
        {
            Street2 = Suffix_,
            Street1 = Last_name_
        }.Format();

		/// <summary>
		/// Combines the two employer address lines through the same formatter, rebuilt on every
		/// read with no stored state.
		/// </summary>
		public string Combined_Employer_Address_ => new FullStreetAddressFormatter()
{
    Street2 = Employer_Address_2_,
    Street1 = Employer_Address_
}.Format();

		#endregion virtual fields
        public string Issuer_EIN_
		{
			// Truncating again on read keeps the 11-character limit even if the field was assigned
			// without going through the setter.
			get => _Issuer_EIN_?.Truncate(11);
			set => _Issuer_EIN_ = value?.Truncate(11);
		}
        public string Issuer_Name_
		{
			get => _Issuer_Name_?.Truncate(250);
			set => _Issuer_Name_ = value?.Truncate(250);
		}
        public string Issuer_Address_
		{
			get => _Issuer_Address_?.Truncate(250);
			set => _Issuer_Address_ = value?.Truncate(250);
		}
        public string Issuer_Address2_
		{
			get => _Issuer_Address2_?.Truncate(250);
			set => _Issuer_Address2_ = value?.Truncate(250);
		}
        public string Issuer_City_town_
		{
			get => _Issuer_City_town_?.Truncate(60);
			set => _Issuer_City_town_ = value?.Truncate(60);
		}
        public string Issuer_State_province_
		{
			// Truncation runs before ToUpper, so the 25-character limit counts the input as given;
			// a null input short-circuits the whole chain and yields null.
			get => _Issuer_State_province_?.Truncate(25).ToUpper();
			set => _Issuer_State_province_ = value?.Truncate(25).ToUpper();
		}
        public string Issuer_Country_code_
		{
			get => _Issuer_Country_code_?.Truncate(15).ToUpper();
			set => _Issuer_Country_code_ = value?.Truncate(15).ToUpper();
		}
        public string Issuer_Zipcode_
		{
			get => _Issuer_Zipcode_?.Truncate(15);
			set => _Issuer_Zipcode_ = value?.Truncate(15);
		}
        public string Issuer_Telephone_
		{
			get => _Issuer_Telephone_?.Truncate(25);
			set => _Issuer_Telephone_ = value?.Truncate(25);
		}
        public string Issuer_Email_
		{
			get => _Issuer_Email_?.Truncate(250);
			set => _Issuer_Email_ = value?.Truncate(250);
		}
        /// <summary>
        /// The property name differs from its backing field _SSN_TIN_, with the same 11-character
        /// limit as the EIN fields.
        /// </summary>
        public string SsnTin
		{
			get => _SSN_TIN_?.Truncate(11);
			set => _SSN_TIN_ = value?.Truncate(11);
		}
        public string First_name_
		{
			get => _First_name_?.Truncate(250);
			set => _First_name_ = value?.Truncate(250);
		}
        public string Middle_name_
		{
			// The middle name is limited to 20 characters, while the first name allows 250.
			get => _Middle_name_?.Truncate(20);
			set => _Middle_name_ = value?.Truncate(20);
		}
        public string Last_name_
		{
			get => _Last_name_?.Truncate(20);
			set => _Last_name_ = value?.Truncate(20);
		}
        /// <summary>
        /// Stored as a nullable date with no clamping; null means no date was supplied.
        /// </summary>
        public DateTime? Date_of_birth_ { get; set; }

        public string Suffix_
		{
			get => _Suffix_?.Truncate(25);
			set => _Suffix_ = value?.Truncate(25);
		}
        public string Responsible_Address_
		{
			get => _Responsible_Address_?.Truncate(250);
			set => _Responsible_Address_ = value?.Truncate(250);
		}
        public string Responsible_Address_2_
		{
			get => _Responsible_Address_2_?.Truncate(250);
			set => _Responsible_Address_2_ = value?.Truncate(250);
		}
        public string Responsible_City_town_
		{
			get => _Responsible_City_town_?.Truncate(60);
			set => _Responsible_City_town_ = value?.Truncate(60);
		}
        public string Responsible_State_province_
		{
			// The responsible individual's state is limited to 17 characters, unlike 25 for the
			// issuer and 2 for the employer, so values copied between these properties can be
			// shortened.
			get => _Responsible_State_province_?.Truncate(17).ToUpper();
			set => _Responsible_State_province_ = value?.Truncate(17).ToUpper();
		}
        public string Responsible_Country_code_
		{
			// Country codes for the responsible individual and the employer allow 100 characters,
			// while the issuer allows only 15.
			get => _Responsible_Country_code_?.Truncate(100).ToUpper();
			set => _Responsible_Country_code_ = value?.Truncate(100).ToUpper();
		}
        public string Responsible_Zipcode_
		{
			get => _Responsible_Zipcode_?.Truncate(15);
			set => _Responsible_Zipcode_ = value?.Truncate(15);
		}
        public string Responsible_Phone_
		{
			get => _Responsible_Phone_?.Truncate(25);
			set => _Responsible_Phone_ = value?.Truncate(25);
		}
        public string Responsible_Email_
		{
			get => _Responsible_Email_?.Truncate(250);
			set => _Responsible_Email_ = value?.Truncate(250);
		}
        public string Origin_health_cover_
		{
			// Stored upper-cased, so any code comparing this value against fixed codes must use
			// the upper-case form.
			get => _Origin_health_cover_?.Truncate(60).ToUpper();
			set => _Origin_health_cover_ = value?.Truncate(60).ToUpper();
		}
        public string Employer_Name_
		{
			get => _Employer_Name_?.Truncate(250);
			set => _Employer_Name_ = value?.Truncate(250);
		}
        public string Employer_ID_EIN_
		{
			get => _Employer_ID_EIN_?.Truncate(11);
			set => _Employer_ID_EIN_ = value?.Truncate(11);
		}
        public string Employer_Address_
		{
			// Employer address lines are limited to 40 characters each, much shorter than the 250
			// allowed for issuer and responsible addresses.
			get => _Employer_Address_?.Truncate(40);
			set => _Employer_Address_ = value?.Truncate(40);
		}
        public string Employer_Address_2_
		{
			get => _Employer_Address_2_?.Truncate(40);
			set => _Employer_Address_2_ = value?.Truncate(40);
		}
        public string Employer_City_town_
		{
			get => _Employer_City_town_?.Truncate(60);
			set => _Employer_City_town_ = value?.Truncate(60);
		}
        public string Employer_State_province_
		{
			// Keeps at most two characters, then upper-cases them; longer input is cut before the
			// case change.
			get => _Employer_State_province_?.Truncate(2).ToUpper();
			set => _Employer_State_province_ = value?.Truncate(2).ToUpper();
		}
        public string Employer_Country_code_
		{
			get => _Employer_Country_code_?.Truncate(100).ToUpper();
			set => _Employer_Country_code_ = value?.Truncate(100).ToUpper();
		}
        public string Employer_ZIP_code_
		{
			get => _Employer_ZIP_code_?.Truncate(15);
			set => _Employer_ZIP_code_ = value?.Truncate(15);
		}
        /// <summary>
        /// Covered individual 1: first and last names are limited to 40 characters, the middle
        /// initial to 1, and the SSN/TIN to 11. Every numbered group below uses the same limits.
        /// </summary>
        public string Covered_FirstName1_
		{
			get => _Covered_FirstName1_?.Truncate(40);
			set => _Covered_FirstName1_ = value?.Truncate(40);
		}
        public string Covered_MiddleInitial1_
		{
			// A limit of 1 means any longer middle name passed in is cut to a single character.
			get => _Covered_MiddleInitial1_?.Truncate(1);
			set => _Covered_MiddleInitial1_ = value?.Truncate(1);
		}
        public string Covered_LastName1_
		{
			get => _Covered_LastName1_?.Truncate(40);
			set => _Covered_LastName1_ = value?.Truncate(40);
		}
        public string Covered_SSN_TIN1_
		{
			get => _Covered_SSN_TIN1_?.Truncate(11);
			set => _Covered_SSN_TIN1_ = value?.Truncate(11);
		}
        /// <summary>
        /// Optional birth date for covered individual 1, stored unclamped and nullable.
        /// </summary>
        public DateTime? Covered_DOB1_ { get; set; }

        /// <summary>
        /// A three-state flag where null means unset. Setting it does not change the monthly flags
        /// below, and setting them does not change it, so keeping the two consistent is up to the
        /// caller.
        /// </summary>
        public bool? Covered_all_12_months1_ { get; set; }

        /// <summary>
        /// The twelve monthly coverage flags for individual 1 are independent nullable booleans;
        /// each stays null until assigned.
        /// </summary>
        public bool? Jan1_ { get; set; }

        public bool? Feb1_ { get; set; }

        public bool? Mar1_ { get; set; }

        public bool? Apr1_ { get; set; }

        public bool? May1_ { get; set; }

        public bool? Jun1_ { get; set; }

        public bool? Jul1_ { get; set; }

        public bool? Aug1_ { get; set; }

        public bool? Sep1_ { get; set; }

        public bool? Oct1_ { get; set; }

        public bool? Nov1_ { get; set; }

        public bool? Dec1_ { get; set; }

        /// <summary>
        /// Covered individual 2 uses the same four clamped fields and limits as group 1.
        /// </summary>
        public string Covered_FirstName2_
		{
			get => _Covered_FirstName2_?.Truncate(40);
			set => _Covered_FirstName2_ = value?.Truncate(40);
		}
        public string Covered_MiddleInitial2_
		{
			get => _Covered_MiddleInitial2_?.Truncate(1);
			set => _Covered_MiddleInitial2_ = value?.Truncate(1);
		}
        public string Covered_LastName2_
		{
			get => _Covered_LastName2_?.Truncate(40);
			set => _Covered_LastName2_ = value?.Truncate(40);
		}
        public string Covered_SSN_TIN2_
		{
			get => _Covered_SSN_TIN2_?.Truncate(11);
			set => _Covered_SSN_TIN2_ = value?.Truncate(11);
		}
        /// <summary>
        /// Birth date and all-12-months flag for individual 2 follow the same nullable, unclamped
        /// pattern as group 1.
        /// </summary>
        public DateTime? Covered_DOB2_ { get; set; }

        public bool? Covered_all_12_months2_ { get; set; }

        /// <summary>
        /// The monthly flags for individual 2 are independent of both the all-12-months flag and
        /// the other groups' flags.
        /// </summary>
        public bool? Jan2_ { get; set; }

        public bool? Feb2_ { get; set; }

        public bool? Mar2_ { get; set; }

        public bool? Apr2_ { get; set; }

        public bool? May2_ { get; set; }

        public bool? Jun2_ { get; set; }

        public bool? Jul2_ { get; set; }

        public bool? Aug2_ { get; set; }

        public bool? Sep2_ { get; set; }

        public bool? Oct2_ { get; set; }

        public bool? Nov2_ { get; set; }

        public bool? Dec2_ { get; set; }

        /// <summary>
        /// Covered individual 3 uses the same 40/1/40/11 character limits.
        /// </summary>
        public string Covered_FirstName3_
		{
			get => _Covered_FirstName3_?.Truncate(40);
			set => _Covered_FirstName3_ = value?.Truncate(40);
		}
        public string Covered_MiddleInitial3_
		{
			get => _Covered_MiddleInitial3_?.Truncate(1);
			set => _Covered_MiddleInitial3_ = value?.Truncate(1);
		}
        public string Covered_LastName3_
		{
			get => _Covered_LastName3_?.Truncate(40);
			set => _Covered_LastName3_ = value?.Truncate(40);
		}
        public string Covered_SSN_TIN3_
		{
			get => _Covered_SSN_TIN3_?.Truncate(11);
			set => _Covered_SSN_TIN3_ = value?.Truncate(11);
		}
        public DateTime? Covered_DOB3_ { get; set; }

        public bool? Covered_all_12_months3_ { get; set; }

        /// <summary>
        /// The monthly flags for individual 3 are separate nullable booleans with no
        /// cross-checking.
        /// </summary>
        public bool? Jan3_ { get; set; }

        public bool? Feb3_ { get; set; }

        public bool? Mar3_ { get; set; }

        public bool? Apr3_ { get; set; }

        public bool? May3_ { get; set; }

        public bool? Jun3_ { get; set; }

        public bool? Jul3_ { get; set; }

        public bool? Aug3_ { get; set; }

        public bool? Sep3_ { get; set; }

        public bool? Oct3_ { get; set; }

        public bool? Nov3_ { get; set; }

        public bool? Dec3_ { get; set; }

        /// <summary>
        /// Covered individual 4 uses the same clamping pattern, applied on both read and write.
        /// </summary>
        public string Covered_FirstName4_
		{
			get => _Covered_FirstName4_?.Truncate(40);
			set => _Covered_FirstName4_ = value?.Truncate(40);
		}
        public string Covered_MiddleInitial4_
		{
			get => _Covered_MiddleInitial4_?.Truncate(1);
			set => _Covered_MiddleInitial4_ = value?.Truncate(1);
		}
        public string Covered_LastName4_
		{
			get => _Covered_LastName4_?.Truncate(40);
			set => _Covered_LastName4_ = value?.Truncate(40);
		}
        public string Covered_SSN_TIN4_
		{
			get => _Covered_SSN_TIN4_?.Truncate(11);
			set => _Covered_SSN_TIN4_ = value?.Truncate(11);
		}
        public DateTime? Covered_DOB4_ { get; set; }

        public bool? Covered_all_12_months4_ { get; set; }

        /// <summary>
        /// The monthly flags for individual 4 are stored independently, with null meaning unset.
        /// </summary>
        public bool? Jan4_ { get; set; }

        public bool? Feb4_ { get; set; }

        public bool? Mar4_ { get; set; }

        public bool? Apr4_ { get; set; }

        public bool? May4_ { get; set; }

        public bool? Jun4_ { get; set; }

        public bool? Jul4_ { get; set; }

        public bool? Aug4_ { get; set; }

        public bool? Sep4_ { get; set; }

        public bool? Oct4_ { get; set; }

        public bool? Nov4_ { get; set; }

        public bool? Dec4_ { get; set; }

        /// <summary>
        /// Covered individual 5 uses the same limits; null names and SSN/TIN values stay null.
        /// </summary>
        public string Covered_FirstName5_
		{
			get => _Covered_FirstName5_?.Truncate(40);
			set => _Covered_FirstName5_ = value?.Truncate(40);
		}
        public string Covered_MiddleInitial5_
		{
			get => _Covered_MiddleInitial5_?.Truncate(1);
			set => _Covered_MiddleInitial5_ = value?.Truncate(1);
		}
        public string Covered_LastName5_
		{
			get => _Covered_LastName5_?.Truncate(40);
			set => _Covered_LastName5_ = value?.Truncate(40);
		}
        public string Covered_SSN_TIN5_
		{
			get => _Covered_SSN_TIN5_?.Truncate(11);
			set => _Covered_SSN_TIN5_ = value?.Truncate(11);
		}
        /// <summary>
        /// Optional birth date for individual 5, with no clamping or validation in the property
        /// itself.
        /// </summary>
        public DateTime? Covered_DOB5_ { get; set; }

        /// <summary>
        /// The all-12-months flag for individual 5 is a plain nullable boolean, not derived from
        /// any monthly values.
        /// </summary>
        public bool? Covered_all_12_months5_ { get; set; }
    }
}
