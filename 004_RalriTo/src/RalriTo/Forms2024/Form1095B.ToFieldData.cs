/*
 * Flattens one Form1095B instance into a list of name/value entries for filling a PDF form. Each
 * entry is a FieldDataString, FieldDataDate or FieldDataBool that pairs a literal field name
 * ending in "_#" with the current value of one property of this partial class. ToFieldData reads
 * properties declared in the class's other parts and writes nothing back, so repeated calls on the
 * same form give lists with the same names in the same order. The list covers issuer, recipient,
 * responsible-party and employer details, then eighteen covered-individual rows of eighteen
 * entries each, then the corrected and void flags and several combined address strings. No value
 * is checked, trimmed, formatted or defaulted here, so empty or null properties pass straight into
 * the list.
 */
using System.Collections.Generic;
using FireFormInterfaces;

using FireFormInterfaces.Forms2024;
using FireFormPDF;

namespace RalriTo.Forms2024
{
	public partial class Form1095B : IForm1095B, IId, IFormValidation, IFireFormPayer, IFireFormRecipient
	{
		/// <summary>
		/// Builds the list of named PDF field values for this form.
		/// </summary>
		/// <returns>A List of FieldData</returns>
		public List<FieldData> ToFieldData()
		{
			// Each call creates a new list and hands it to the caller, so a caller can add, remove
			// or reorder entries without changing what later calls return. The finished list
			// always has 366 entries: 35 header entries, then 18 rows × 18 entries = 324, then 7
			// trailing entries. Any change to the lines below changes that count and shifts the
			// position of every later entry.
			List<FieldData> fieldDataList = new List<FieldData>();

			// The first two entries come before the issuer block, so the list order does not
			// follow the sections of the form. Code that picks entries by position rather than by
			// Name depends on this exact order. Last_suffix_ and Combined_Employer_Address_ are
			// added here as well as the separate Suffix_ and employer address parts further down;
			// neither is built from the other in this method.
			fieldDataList.Add(new FieldDataString() { Name = "Last_suffix_#", Value = Last_suffix_ });
			fieldDataList.Add(new FieldDataString() { Name = "Combined_Employer_Address_#", Value = Combined_Employer_Address_ });
			// Issuer block, running through the email line: EIN, name, two address lines, city,
			// state or province, country code, ZIP, telephone and email, all as plain text. The
			// combined issuer strings near the end of the method are added too, so the list
			// carries both the parts and the combined forms, and each is read from its own
			// property.
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_EIN_#", Value = Issuer_EIN_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Name_#", Value = Issuer_Name_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Address_#", Value = Issuer_Address_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Address2_#", Value = Issuer_Address2_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_City_town_#", Value = Issuer_City_town_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_State_province_#", Value = Issuer_State_province_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Country_code_#", Value = Issuer_Country_code_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Zipcode_#", Value = Issuer_Zipcode_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Telephone_#", Value = Issuer_Telephone_ });
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_Email_#", Value = Issuer_Email_ });
			// The field name follows the underscore pattern, but the value comes from SsnTin
			// rather than a property named SSN_TIN_. Field names are string literals and are never
			// derived from property names, so renaming either side leaves the other unchanged.
			fieldDataList.Add(new FieldDataString() { Name = "SSN_TIN_#", Value = SsnTin });
			// Recipient name parts go in as first, middle and last name. The recipient's suffix
			// follows the date of birth rather than the last name, so these four entries are not
			// contiguous in the list.
			fieldDataList.Add(new FieldDataString() { Name = "First_name_#", Value = First_name_ });
			fieldDataList.Add(new FieldDataString() { Name = "Middle_name_#", Value = Middle_name_ });
			fieldDataList.Add(new FieldDataString() { Name = "Last_name_#", Value = Last_name_ });
			// Date of birth uses FieldDataDate, so it enters the list as a date-typed entry rather
			// than as preformatted text. This method does no conversion of its own. Every
			// covered-row DOB further down uses the same entry type.
			fieldDataList.Add(new FieldDataDate() { Name = "Date_of_birth_#", Value = Date_of_birth_ });
			fieldDataList.Add(new FieldDataString() { Name = "Suffix_#", Value = Suffix_ });
			// Responsible-party address block, running through the email line, in the same part
			// order as the issuer block. The phone field here is named "Responsible_Phone_#" while
			// the issuer's is "Issuer_Telephone_#", so the names are not generated from one
			// pattern and each literal has to be kept exactly as written.
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_Address_#", Value = Responsible_Address_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_Address_2_#", Value = Responsible_Address_2_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_City_town_#", Value = Responsible_City_town_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_State_province_#", Value = Responsible_State_province_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_Country_code_#", Value = Responsible_Country_code_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_Zipcode_#", Value = Responsible_Zipcode_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_Phone_#", Value = Responsible_Phone_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_Email_#", Value = Responsible_Email_ });
			// The origin of health coverage is sent as free text. No code or allowed value is
			// checked here, so whatever string the property holds, empty included, is passed on
			// unchanged.
			fieldDataList.Add(new FieldDataString() { Name = "Origin_health_cover_#", Value = Origin_health_cover_ });
			// Employer block, running through the ZIP line. Unlike the issuer and
			// responsible-party blocks it has no phone or email entry, and its ZIP field is
			// spelled "Employer_ZIP_code_#" rather than "..._Zipcode_#".
			fieldDataList.Add(new FieldDataString() { Name = "Employer_Name_#", Value = Employer_Name_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_ID_EIN_#", Value = Employer_ID_EIN_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_Address_#", Value = Employer_Address_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_Address_2_#", Value = Employer_Address_2_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_City_town_#", Value = Employer_City_town_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_State_province_#", Value = Employer_State_province_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_Country_code_#", Value = Employer_Country_code_ });
			fieldDataList.Add(new FieldDataString() { Name = "Employer_ZIP_code_#", Value = Employer_ZIP_code_ });
			// Start of covered-individual row 1. Every row from 1 through 18 adds the same
			// eighteen entries in the same order: first name, middle initial, last name and
			// SSN/TIN as text, date of birth as a date, the all-twelve-months flag, then one flag
			// for each month from January to December. The row number is written into each field
			// name, so row 1 names end in "1_#".
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName1_#", Value = Covered_FirstName1_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial1_#", Value = Covered_MiddleInitial1_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName1_#", Value = Covered_LastName1_ });
			// The covered person's SSN/TIN is sent as text, like the recipient's, so any masking
			// or separator formatting has to be done before the value reaches this property.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN1_#", Value = Covered_SSN_TIN1_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB1_#", Value = Covered_DOB1_ });
			// The whole-year flag is added independently of the twelve monthly flags; nothing here
			// sets or clears one from the others. For example, with Covered_all_12_months1_ true
			// and Jan1_ through Dec1_ all false, row 1 carries one true and twelve false values
			// exactly as stored.
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months1_#", Value = Covered_all_12_months1_ });
			// Rows 1 to 4 read each month from a property named like the field itself: short month
			// name, row number, trailing underscore, so "Jan1_#" reads Jan1_. Later rows use
			// different property names for January to November, so the property behind a monthly
			// field can't be worked out from the field name alone.
			fieldDataList.Add(new FieldDataBool() { Name = "Jan1_#", Value = Jan1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb1_#", Value = Feb1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar1_#", Value = Mar1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr1_#", Value = Apr1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "May1_#", Value = May1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun1_#", Value = Jun1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul1_#", Value = Jul1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug1_#", Value = Aug1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep1_#", Value = Sep1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct1_#", Value = Oct1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov1_#", Value = Nov1_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec1_#", Value = Dec1_ });
			// Row 2 repeats row 1's layout, with identity fields from the Covered_*2_ properties
			// and months from Jan2_ through Dec2_.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName2_#", Value = Covered_FirstName2_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial2_#", Value = Covered_MiddleInitial2_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName2_#", Value = Covered_LastName2_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN2_#", Value = Covered_SSN_TIN2_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB2_#", Value = Covered_DOB2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months2_#", Value = Covered_all_12_months2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan2_#", Value = Jan2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb2_#", Value = Feb2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar2_#", Value = Mar2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr2_#", Value = Apr2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "May2_#", Value = May2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun2_#", Value = Jun2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul2_#", Value = Jul2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug2_#", Value = Aug2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep2_#", Value = Sep2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct2_#", Value = Oct2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov2_#", Value = Nov2_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec2_#", Value = Dec2_ });
			// Row 3 has the same layout; all eighteen of its values come from properties ending in
			// "3_".
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName3_#", Value = Covered_FirstName3_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial3_#", Value = Covered_MiddleInitial3_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName3_#", Value = Covered_LastName3_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN3_#", Value = Covered_SSN_TIN3_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB3_#", Value = Covered_DOB3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months3_#", Value = Covered_all_12_months3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan3_#", Value = Jan3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb3_#", Value = Feb3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar3_#", Value = Mar3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr3_#", Value = Apr3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "May3_#", Value = May3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun3_#", Value = Jun3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul3_#", Value = Jul3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug3_#", Value = Aug3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep3_#", Value = Sep3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct3_#", Value = Oct3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov3_#", Value = Nov3_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec3_#", Value = Dec3_ });
			// Row 4 is the last row where all twelve months read Jan<row>_-style properties.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName4_#", Value = Covered_FirstName4_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial4_#", Value = Covered_MiddleInitial4_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName4_#", Value = Covered_LastName4_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN4_#", Value = Covered_SSN_TIN4_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB4_#", Value = Covered_DOB4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months4_#", Value = Covered_all_12_months4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan4_#", Value = Jan4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb4_#", Value = Feb4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar4_#", Value = Mar4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr4_#", Value = Apr4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "May4_#", Value = May4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun4_#", Value = Jun4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul4_#", Value = Jul4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug4_#", Value = Aug4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep4_#", Value = Sep4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct4_#", Value = Oct4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov4_#", Value = Nov4_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec4_#", Value = Dec4_ });
			// Row 5 identity fields still read Covered_*5_ properties; only its month source
			// differs from rows 1 to 4.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName5_#", Value = Covered_FirstName5_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial5_#", Value = Covered_MiddleInitial5_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName5_#", Value = Covered_LastName5_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN5_#", Value = Covered_SSN_TIN5_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB5_#", Value = Covered_DOB5_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months5_#", Value = Covered_all_12_months5_ });
			// In row 5, January to November read properties named EmployeeCovered plus the full
			// month name, for example EmployeeCoveredJanuary feeding "Jan5_#". The field names
			// keep the short "Jan5_#" form, so the field name and its property name no longer
			// match.
			fieldDataList.Add(new FieldDataBool() { Name = "Jan5_#", Value = EmployeeCoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb5_#", Value = EmployeeCoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar5_#", Value = EmployeeCoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr5_#", Value = EmployeeCoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May5_#", Value = EmployeeCoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun5_#", Value = EmployeeCoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul5_#", Value = EmployeeCoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug5_#", Value = EmployeeCoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep5_#", Value = EmployeeCoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct5_#", Value = EmployeeCoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov5_#", Value = EmployeeCoveredNovember });
			// December in row 5 reads Dec5_, following the rows 1 to 4 pattern, so this row mixes
			// two naming schemes. Setting the EmployeeCovered month properties therefore fills
			// January to November of row 5 but never this December field.
			fieldDataList.Add(new FieldDataBool() { Name = "Dec5_#", Value = Dec5_ });
			// Row 6 keeps the standard identity layout; its month source changes again from the
			// one row 5 uses.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName6_#", Value = Covered_FirstName6_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial6_#", Value = Covered_MiddleInitial6_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName6_#", Value = Covered_LastName6_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN6_#", Value = Covered_SSN_TIN6_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB6_#", Value = Covered_DOB6_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months6_#", Value = Covered_all_12_months6_ });
			// From row 6 through row 16, January to November read
			// CoveredIndividual<row>Covered<Month>. For example, CoveredIndividual6CoveredMarch
			// feeds "Mar6_#" and CoveredIndividual16CoveredNovember feeds "Nov16_#".
			fieldDataList.Add(new FieldDataBool() { Name = "Jan6_#", Value = CoveredIndividual6CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb6_#", Value = CoveredIndividual6CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar6_#", Value = CoveredIndividual6CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr6_#", Value = CoveredIndividual6CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May6_#", Value = CoveredIndividual6CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun6_#", Value = CoveredIndividual6CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul6_#", Value = CoveredIndividual6CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug6_#", Value = CoveredIndividual6CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep6_#", Value = CoveredIndividual6CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct6_#", Value = CoveredIndividual6CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov6_#", Value = CoveredIndividual6CoveredNovember });
			// In every row from 6 to 16, December reads Dec<row>_ rather than
			// CoveredIndividual<row>CoveredDecember.
			fieldDataList.Add(new FieldDataBool() { Name = "Dec6_#", Value = Dec6_ });
			// Row 7 follows row 6: January to November use CoveredIndividual7Covered<Month>,
			// December uses Dec7_.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName7_#", Value = Covered_FirstName7_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial7_#", Value = Covered_MiddleInitial7_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName7_#", Value = Covered_LastName7_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN7_#", Value = Covered_SSN_TIN7_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB7_#", Value = Covered_DOB7_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months7_#", Value = Covered_all_12_months7_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan7_#", Value = CoveredIndividual7CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb7_#", Value = CoveredIndividual7CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar7_#", Value = CoveredIndividual7CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr7_#", Value = CoveredIndividual7CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May7_#", Value = CoveredIndividual7CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun7_#", Value = CoveredIndividual7CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul7_#", Value = CoveredIndividual7CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug7_#", Value = CoveredIndividual7CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep7_#", Value = CoveredIndividual7CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct7_#", Value = CoveredIndividual7CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov7_#", Value = CoveredIndividual7CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec7_#", Value = Dec7_ });
			// Row 8 has the same layout and month sources as row 7, with 8 in place of 7.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName8_#", Value = Covered_FirstName8_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial8_#", Value = Covered_MiddleInitial8_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName8_#", Value = Covered_LastName8_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN8_#", Value = Covered_SSN_TIN8_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB8_#", Value = Covered_DOB8_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months8_#", Value = Covered_all_12_months8_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan8_#", Value = CoveredIndividual8CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb8_#", Value = CoveredIndividual8CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar8_#", Value = CoveredIndividual8CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr8_#", Value = CoveredIndividual8CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May8_#", Value = CoveredIndividual8CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun8_#", Value = CoveredIndividual8CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul8_#", Value = CoveredIndividual8CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug8_#", Value = CoveredIndividual8CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep8_#", Value = CoveredIndividual8CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct8_#", Value = CoveredIndividual8CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov8_#", Value = CoveredIndividual8CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec8_#", Value = Dec8_ });
			// Row 9 is the last single-digit row; each of its names ends in "9_#".
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName9_#", Value = Covered_FirstName9_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial9_#", Value = Covered_MiddleInitial9_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName9_#", Value = Covered_LastName9_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN9_#", Value = Covered_SSN_TIN9_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB9_#", Value = Covered_DOB9_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months9_#", Value = Covered_all_12_months9_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan9_#", Value = CoveredIndividual9CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb9_#", Value = CoveredIndividual9CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar9_#", Value = CoveredIndividual9CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr9_#", Value = CoveredIndividual9CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May9_#", Value = CoveredIndividual9CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun9_#", Value = CoveredIndividual9CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul9_#", Value = CoveredIndividual9CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug9_#", Value = CoveredIndividual9CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep9_#", Value = CoveredIndividual9CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct9_#", Value = CoveredIndividual9CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov9_#", Value = CoveredIndividual9CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec9_#", Value = Dec9_ });
			// From row 10 on, the row number has two digits, which only lengthens the name suffix.
			// For example, "Jan10_#" reads CoveredIndividual10CoveredJanuary and "Dec10_#" reads
			// Dec10_.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName10_#", Value = Covered_FirstName10_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial10_#", Value = Covered_MiddleInitial10_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName10_#", Value = Covered_LastName10_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN10_#", Value = Covered_SSN_TIN10_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB10_#", Value = Covered_DOB10_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months10_#", Value = Covered_all_12_months10_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan10_#", Value = CoveredIndividual10CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb10_#", Value = CoveredIndividual10CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar10_#", Value = CoveredIndividual10CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr10_#", Value = CoveredIndividual10CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May10_#", Value = CoveredIndividual10CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun10_#", Value = CoveredIndividual10CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul10_#", Value = CoveredIndividual10CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug10_#", Value = CoveredIndividual10CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep10_#", Value = CoveredIndividual10CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct10_#", Value = CoveredIndividual10CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov10_#", Value = CoveredIndividual10CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec10_#", Value = Dec10_ });
			// Row 11 keeps the row 6 month naming.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName11_#", Value = Covered_FirstName11_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial11_#", Value = Covered_MiddleInitial11_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName11_#", Value = Covered_LastName11_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN11_#", Value = Covered_SSN_TIN11_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB11_#", Value = Covered_DOB11_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months11_#", Value = Covered_all_12_months11_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan11_#", Value = CoveredIndividual11CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb11_#", Value = CoveredIndividual11CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar11_#", Value = CoveredIndividual11CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr11_#", Value = CoveredIndividual11CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May11_#", Value = CoveredIndividual11CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun11_#", Value = CoveredIndividual11CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul11_#", Value = CoveredIndividual11CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug11_#", Value = CoveredIndividual11CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep11_#", Value = CoveredIndividual11CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct11_#", Value = CoveredIndividual11CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov11_#", Value = CoveredIndividual11CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec11_#", Value = Dec11_ });
			// Row 12 keeps the row 6 month naming. "Covered_all_12_months12_#" holds the
			// whole-year flag, and its 12 is part of the literal name, not the row number.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName12_#", Value = Covered_FirstName12_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial12_#", Value = Covered_MiddleInitial12_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName12_#", Value = Covered_LastName12_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN12_#", Value = Covered_SSN_TIN12_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB12_#", Value = Covered_DOB12_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months12_#", Value = Covered_all_12_months12_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan12_#", Value = CoveredIndividual12CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb12_#", Value = CoveredIndividual12CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar12_#", Value = CoveredIndividual12CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr12_#", Value = CoveredIndividual12CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May12_#", Value = CoveredIndividual12CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun12_#", Value = CoveredIndividual12CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul12_#", Value = CoveredIndividual12CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug12_#", Value = CoveredIndividual12CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep12_#", Value = CoveredIndividual12CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct12_#", Value = CoveredIndividual12CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov12_#", Value = CoveredIndividual12CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec12_#", Value = Dec12_ });
			// Row 13 has the same eighteen-entry layout.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName13_#", Value = Covered_FirstName13_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial13_#", Value = Covered_MiddleInitial13_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName13_#", Value = Covered_LastName13_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN13_#", Value = Covered_SSN_TIN13_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB13_#", Value = Covered_DOB13_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months13_#", Value = Covered_all_12_months13_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan13_#", Value = CoveredIndividual13CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb13_#", Value = CoveredIndividual13CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar13_#", Value = CoveredIndividual13CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr13_#", Value = CoveredIndividual13CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May13_#", Value = CoveredIndividual13CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun13_#", Value = CoveredIndividual13CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul13_#", Value = CoveredIndividual13CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug13_#", Value = CoveredIndividual13CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep13_#", Value = CoveredIndividual13CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct13_#", Value = CoveredIndividual13CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov13_#", Value = CoveredIndividual13CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec13_#", Value = Dec13_ });
			// Row 14 has the same eighteen-entry layout.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName14_#", Value = Covered_FirstName14_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial14_#", Value = Covered_MiddleInitial14_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName14_#", Value = Covered_LastName14_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN14_#", Value = Covered_SSN_TIN14_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB14_#", Value = Covered_DOB14_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months14_#", Value = Covered_all_12_months14_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan14_#", Value = CoveredIndividual14CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb14_#", Value = CoveredIndividual14CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar14_#", Value = CoveredIndividual14CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr14_#", Value = CoveredIndividual14CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May14_#", Value = CoveredIndividual14CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun14_#", Value = CoveredIndividual14CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul14_#", Value = CoveredIndividual14CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug14_#", Value = CoveredIndividual14CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep14_#", Value = CoveredIndividual14CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct14_#", Value = CoveredIndividual14CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov14_#", Value = CoveredIndividual14CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec14_#", Value = Dec14_ });
			// Row 15 has the same eighteen-entry layout.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName15_#", Value = Covered_FirstName15_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial15_#", Value = Covered_MiddleInitial15_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName15_#", Value = Covered_LastName15_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN15_#", Value = Covered_SSN_TIN15_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB15_#", Value = Covered_DOB15_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months15_#", Value = Covered_all_12_months15_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan15_#", Value = CoveredIndividual15CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb15_#", Value = CoveredIndividual15CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar15_#", Value = CoveredIndividual15CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr15_#", Value = CoveredIndividual15CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May15_#", Value = CoveredIndividual15CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun15_#", Value = CoveredIndividual15CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul15_#", Value = CoveredIndividual15CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug15_#", Value = CoveredIndividual15CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep15_#", Value = CoveredIndividual15CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct15_#", Value = CoveredIndividual15CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov15_#", Value = CoveredIndividual15CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec15_#", Value = Dec15_ });
			// Row 16 is the last row that reads January to November from
			// CoveredIndividual<row>Covered<Month> properties.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName16_#", Value = Covered_FirstName16_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial16_#", Value = Covered_MiddleInitial16_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName16_#", Value = Covered_LastName16_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN16_#", Value = Covered_SSN_TIN16_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB16_#", Value = Covered_DOB16_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months16_#", Value = Covered_all_12_months16_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Jan16_#", Value = CoveredIndividual16CoveredJanuary });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb16_#", Value = CoveredIndividual16CoveredFebruary });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar16_#", Value = CoveredIndividual16CoveredMarch });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr16_#", Value = CoveredIndividual16CoveredApril });
			fieldDataList.Add(new FieldDataBool() { Name = "May16_#", Value = CoveredIndividual16CoveredMay });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun16_#", Value = CoveredIndividual16CoveredJune });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul16_#", Value = CoveredIndividual16CoveredJuly });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug16_#", Value = CoveredIndividual16CoveredAugust });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep16_#", Value = CoveredIndividual16CoveredSeptember });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct16_#", Value = CoveredIndividual16CoveredOctober });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov16_#", Value = CoveredIndividual16CoveredNovember });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec16_#", Value = Dec16_ });
			// Row 17 identity fields and the whole-year flag still read Covered_*17_ properties;
			// only the months change source.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName17_#", Value = Covered_FirstName17_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial17_#", Value = Covered_MiddleInitial17_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName17_#", Value = Covered_LastName17_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN17_#", Value = Covered_SSN_TIN17_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB17_#", Value = Covered_DOB17_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months17_#", Value = Covered_all_12_months17_ });
			// Rows 17 and 18 switch naming once more: January to November read properties with no
			// trailing underscore (Jan17, Feb17 and so on), while December reads Dec17_ with one.
			// A search for "Jan17_" finds only the field name, not its property.
			fieldDataList.Add(new FieldDataBool() { Name = "Jan17_#", Value = Jan17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb17_#", Value = Feb17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar17_#", Value = Mar17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr17_#", Value = Apr17 });
			fieldDataList.Add(new FieldDataBool() { Name = "May17_#", Value = May17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun17_#", Value = Jun17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul17_#", Value = Jul17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug17_#", Value = Aug17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep17_#", Value = Sep17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct17_#", Value = Oct17 });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov17_#", Value = Nov17 });
			// December again breaks from the other months of its row, reading the
			// underscore-suffixed Dec17_.
			fieldDataList.Add(new FieldDataBool() { Name = "Dec17_#", Value = Dec17_ });
			// Row 18 is the last covered row. The method always adds all 18 rows whether or not
			// they hold data, so unused rows go out with whatever their properties contain.
			fieldDataList.Add(new FieldDataString() { Name = "Covered_FirstName18_#", Value = Covered_FirstName18_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_MiddleInitial18_#", Value = Covered_MiddleInitial18_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_LastName18_#", Value = Covered_LastName18_ });
			fieldDataList.Add(new FieldDataString() { Name = "Covered_SSN_TIN18_#", Value = Covered_SSN_TIN18_ });
			fieldDataList.Add(new FieldDataDate() { Name = "Covered_DOB18_#", Value = Covered_DOB18_ });
			fieldDataList.Add(new FieldDataBool() { Name = "Covered_all_12_months18_#", Value = Covered_all_12_months18_ });
			// Row 18 months follow the row 17 scheme: no underscore from January to November, then
			// Dec18_.
			fieldDataList.Add(new FieldDataBool() { Name = "Jan18_#", Value = Jan18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Feb18_#", Value = Feb18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Mar18_#", Value = Mar18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Apr18_#", Value = Apr18 });
			fieldDataList.Add(new FieldDataBool() { Name = "May18_#", Value = May18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Jun18_#", Value = Jun18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Jul18_#", Value = Jul18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Aug18_#", Value = Aug18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Sep18_#", Value = Sep18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Oct18_#", Value = Oct18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Nov18_#", Value = Nov18 });
			fieldDataList.Add(new FieldDataBool() { Name = "Dec18_#", Value = Dec18_ });
			// The corrected flag is added as a boolean entry after all covered rows.
			fieldDataList.Add(new FieldDataBool() { Name = "Corrected_#", Value = Corrected_ });
			// Void is a separate boolean. The method does not reconcile it with Corrected, so if
			// both properties are true, both entries carry true.
			fieldDataList.Add(new FieldDataBool() { Name = "Void_#", Value = Void_ });
			// Combined city/state/country/ZIP strings come from their own properties, next to the
			// separate parts added in the issuer and responsible blocks. Changing a separate part,
			// such as Issuer_City_town_, does not update these combined values in this method.
			fieldDataList.Add(new FieldDataString() { Name = "Issuer_City_state_country_zip_#", Value = Issuer_City_state_country_zip_ });
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_city_state_country_zip_#", Value = Responsible_city_state_country_zip_ });
			// The responsible party's name appears only in this combined form; the separate first,
			// middle and last name entries earlier in the list read the recipient properties.
			fieldDataList.Add(new FieldDataString() { Name = "Responsible_First_Middle_Last_#", Value = Responsible_First_Middle_Last_ });
			// The combined issuer and responsible addresses are the last two entries, after the
			// combined employer address that opened the list.
			fieldDataList.Add(new FieldDataString() { Name = "Combined_Issuer_Address_#", Value = Combined_Issuer_Address_ });
			fieldDataList.Add(new FieldDataString() { Name = "Combined_Responsible_Address_#", Value = Combined_Responsible_Address_ });


			// The list is returned with all 366 entries even when most values are empty or
			// default. No entry is dropped for a null or false value, so the caller receives every
			// field name on every call.
			return fieldDataList;
		}
	}
}
