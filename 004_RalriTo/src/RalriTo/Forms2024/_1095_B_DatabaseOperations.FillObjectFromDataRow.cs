/*
 * Copies one DataRow into an IForm1095B. A property is set only when its column name appears in
 * the column-name list fetched for "1095-B_tbl" in "Forms2024". Id is the one value read without
 * that check. Most values pass straight through DataRowExtensions.Field, so DBNull becomes null on
 * string, DateTime? and bool? properties. Twenty-one identifier columns can take a second route
 * through the _decrypt field: when that field is set and the plain column is blank, the sibling
 * column named with an extra "_enc" suffix is decrypted instead. Properties whose names are absent
 * from the list keep whatever value dataObject already held.
 */
using FireFormInterfaces;
using FireFormInterfaces.Forms2024;
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace RalriTo.Forms2024
{
    public partial class _1095_B_DatabaseOperations : IDatabaseOperations
    {
        /// <summary>
        /// Mutates dataObject in place and returns nothing. The guarded blocks are independent of
        /// one another, so their order does not change the final values. An exception thrown
        /// partway, however, leaves every property assigned before it already written and every
        /// later one untouched. Adding a property means adding one more guarded block. Its literal
        /// must match three names exactly: a name returned by GetTableParameterColumnNames, a
        /// column in row.Table, and the property on IForm1095B.
        /// </summary>
        private void FillObjectFromDataRow(DataRow row, IForm1095B dataObject)
        {
            // Both arguments are literals, so the filter list never depends on which table the row
            // actually came from. The list is fetched again on every call: filling 500 rows
            // fetches it 500 times. Membership in this list is the only gate. It is never compared
            // with row.Table.Columns, so a name listed here but missing from the row's table makes
            // the matching Field call throw ArgumentException.
            List<string> columnNames = GetTableParameterColumnNames("Forms2024", "1095-B_tbl");
            // A HashSet with the default string comparer makes each of the hundreds of Contains
            // checks below a constant-time lookup. It matches names ordinally and
            // case-sensitively: a listed "issuer_ein_" does not satisfy Contains("Issuer_EIN_"),
            // and that property silently stays unset.
            HashSet<string> columnNamesSet = new();
            // If GetTableParameterColumnNames returns null, this foreach throws
            // NullReferenceException before dataObject is touched. An empty list is accepted and
            // leaves every property except Id unassigned.
            foreach (var columnName in columnNames)
            {
                // Add returns false for a name already present, and that result is discarded. A
                // duplicate in the list, such as "Jan1_" returned twice, therefore collapses to
                // one entry and changes nothing.
                _ = columnNamesSet.Add(columnName);
            }

            // The row's table must have an "Id" column, or the indexer throws ArgumentException.
            // The cast is an unboxing, which needs the stored object to be exactly a long. DBNull
            // fails, and so does a boxed int: a stored int 42 throws InvalidCastException even
            // though 42 fits in a long. Because this is the first write, such a failure leaves
            // dataObject wholly unmodified.
            dataObject.Id = (long)row["Id"];

            // First of the decrypting blocks. Only the plain name is checked against the set; the
            // "Issuer_EIN__enc" name never is. That _enc column must therefore exist in row.Table
            // whenever _decrypt is set and the plain value can be blank, or the Field call in the
            // else branch throws ArgumentException.
            if (columnNamesSet.Contains("Issuer_EIN_"))
            {
                // _decrypt is tested separately inside each protected block. When it is null,
                // every protected field falls through to its plain column and no _enc column is
                // ever read.
                if (_decrypt is not null)
                {
                    // A value counts as blank when it is DBNull (Field returns null), empty, or
                    // whitespace only. Trace: a plain value "X1" skips decryption, while "   " or
                    // DBNull goes to the else branch. The plain column is read twice, once for
                    // this test and again for the assignment.
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Issuer_EIN_")))
                    {
                        // A non-blank plain value wins even when the _enc column also holds data.
                        // A row whose plain and encrypted values disagree therefore yields the
                        // plain one, and _decrypt is not called.
                        dataObject.Issuer_EIN_ = row.Field<string>("Issuer_EIN_");
                    }
                    else
                    {
                        // Whatever the _enc column holds is handed to _decrypt without a check,
                        // including null when that column is DBNull. The property takes the call's
                        // return value. Any exception from the call propagates out of this method,
                        // with the Id already set.
                        dataObject.Issuer_EIN_ = _decrypt.Invoke(row.Field<string>("Issuer_EIN__enc"));
                    }
                }
                else
                {
                    // Without a decryptor the plain column is the only source. A blank plain value
                    // lands in the property as it is: empty, whitespace, or null for DBNull. It is
                    // not recovered from the _enc column.
                    dataObject.Issuer_EIN_ = row.Field<string>("Issuer_EIN_");
                }
            }

            // Plain string columns like this one use Field<string>. DBNull becomes null, and a
            // stored string is assigned unchanged, with no trimming or case change. A stored value
            // of another type, such as an int, throws InvalidCastException because Field casts
            // rather than converts.
            if (columnNamesSet.Contains("Issuer_Name_"))
            {
                dataObject.Issuer_Name_ = row.Field<string>("Issuer_Name_");
            }

            // Address and Address2 are separate checks. A list naming only "Issuer_Address_" fills
            // that property and leaves Issuer_Address2_ at its prior value rather than clearing
            // it.
            if (columnNamesSet.Contains("Issuer_Address_"))
            {
                dataObject.Issuer_Address_ = row.Field<string>("Issuer_Address_");
            }

            if (columnNamesSet.Contains("Issuer_Address2_"))
            {
                dataObject.Issuer_Address2_ = row.Field<string>("Issuer_Address2_");
            }

            // Names such as _City_town_ and _State_province_ carry trailing underscores and
            // compound suffixes. Each literal must match the list, the row's table and the
            // property character for character, since nothing maps one spelling to another.
            if (columnNamesSet.Contains("Issuer_City_town_"))
            {
                dataObject.Issuer_City_town_ = row.Field<string>("Issuer_City_town_");
            }

            if (columnNamesSet.Contains("Issuer_State_province_"))
            {
                dataObject.Issuer_State_province_ = row.Field<string>("Issuer_State_province_");
            }

            if (columnNamesSet.Contains("Issuer_Country_code_"))
            {
                dataObject.Issuer_Country_code_ = row.Field<string>("Issuer_Country_code_");
            }

            // No format checks apply anywhere in this method. A zip code, phone number or email is
            // copied as whatever text the column holds, so a malformed value is never rejected
            // here.
            if (columnNamesSet.Contains("Issuer_Zipcode_"))
            {
                dataObject.Issuer_Zipcode_ = row.Field<string>("Issuer_Zipcode_");
            }

            if (columnNamesSet.Contains("Issuer_Telephone_"))
            {
                dataObject.Issuer_Telephone_ = row.Field<string>("Issuer_Telephone_");
            }

            if (columnNamesSet.Contains("Issuer_Email_"))
            {
                dataObject.Issuer_Email_ = row.Field<string>("Issuer_Email_");
            }

            // Same three-way rule as Issuer_EIN_: use the plain value if it is non-blank,
            // otherwise decrypt "SSN_TIN__enc" when _decrypt exists, otherwise take the plain
            // value even if it is blank. The double underscore in the _enc name comes from
            // appending "_enc" to a name that already ends in "_".
            if (columnNamesSet.Contains("SSN_TIN_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("SSN_TIN_")))
                    {
                        dataObject.SSN_TIN_ = row.Field<string>("SSN_TIN_");
                    }
                    else
                    {
                        // Worked case with _decrypt set. The plain SSN_TIN_ cell is DBNull, so
                        // Field gives null. IsNullOrWhiteSpace(null) is true, so this line reads
                        // SSN_TIN__enc and assigns the decrypted result.
                        dataObject.SSN_TIN_ = _decrypt.Invoke(row.Field<string>("SSN_TIN__enc"));
                    }
                }
                else
                {
                    dataObject.SSN_TIN_ = row.Field<string>("SSN_TIN_");
                }
            }

            // Name parts are copied one by one, with no concatenation or fallback between them. A
            // list lacking First_name_ leaves that property untouched even when Last_name_ is
            // filled.
            if (columnNamesSet.Contains("First_name_"))
            {
                dataObject.First_name_ = row.Field<string>("First_name_");
            }

            if (columnNamesSet.Contains("Middle_name_"))
            {
                dataObject.Middle_name_ = row.Field<string>("Middle_name_");
            }

            if (columnNamesSet.Contains("Last_name_"))
            {
                dataObject.Last_name_ = row.Field<string>("Last_name_");
            }

            if (columnNamesSet.Contains("Date_of_birth_"))
            {
                // Field<DateTime?> turns DBNull into null and unboxes a stored DateTime unchanged,
                // including its time part and Kind. A column holding text, such as a date string,
                // throws InvalidCastException, because Field does not parse.
                dataObject.Date_of_birth_ = row.Field<DateTime?>("Date_of_birth_");
            }

            // Suffix_ is read after Date_of_birth_ even though it sits with the name fields. The
            // order has no effect, because each block writes a different property and reads no
            // other property.
            if (columnNamesSet.Contains("Suffix_"))
            {
                dataObject.Suffix_ = row.Field<string>("Suffix_");
            }

            // The Responsible_ group mirrors the Issuer_ address fields but is spelled Address_2_
            // and Phone_ where the Issuer_ group has Address2_ and Telephone_. Copying a block
            // between groups means adjusting the set literal, the Field literal and the property
            // name.
            if (columnNamesSet.Contains("Responsible_Address_"))
            {
                dataObject.Responsible_Address_ = row.Field<string>("Responsible_Address_");
            }

            if (columnNamesSet.Contains("Responsible_Address_2_"))
            {
                dataObject.Responsible_Address_2_ = row.Field<string>("Responsible_Address_2_");
            }

            if (columnNamesSet.Contains("Responsible_City_town_"))
            {
                dataObject.Responsible_City_town_ = row.Field<string>("Responsible_City_town_");
            }

            if (columnNamesSet.Contains("Responsible_State_province_"))
            {
                dataObject.Responsible_State_province_ = row.Field<string>("Responsible_State_province_");
            }

            if (columnNamesSet.Contains("Responsible_Country_code_"))
            {
                dataObject.Responsible_Country_code_ = row.Field<string>("Responsible_Country_code_");
            }

            if (columnNamesSet.Contains("Responsible_Zipcode_"))
            {
                dataObject.Responsible_Zipcode_ = row.Field<string>("Responsible_Zipcode_");
            }

            // A DBNull phone or email becomes null on the property rather than an empty string.
            // Code reading these properties later sees null for cells the table left empty.
            if (columnNamesSet.Contains("Responsible_Phone_"))
            {
                dataObject.Responsible_Phone_ = row.Field<string>("Responsible_Phone_");
            }

            if (columnNamesSet.Contains("Responsible_Email_"))
            {
                dataObject.Responsible_Email_ = row.Field<string>("Responsible_Email_");
            }

            // Read as plain text. No code list or enumeration is enforced, so any stored string is
            // assigned, and DBNull becomes null.
            if (columnNamesSet.Contains("Origin_health_cover_"))
            {
                dataObject.Origin_health_cover_ = row.Field<string>("Origin_health_cover_");
            }

            if (columnNamesSet.Contains("Employer_Name_"))
            {
                dataObject.Employer_Name_ = row.Field<string>("Employer_Name_");
            }

            // The only protected field in the Employer_ group. The employer address columns that
            // follow are plain reads, even though they sit next to it in the row.
            if (columnNamesSet.Contains("Employer_ID_EIN_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Employer_ID_EIN_")))
                    {
                        dataObject.Employer_ID_EIN_ = row.Field<string>("Employer_ID_EIN_");
                    }
                    else
                    {
                        // Decryption here reads "Employer_ID_EIN__enc". As with every protected
                        // field, that column is touched only in this branch, so rows with a
                        // non-blank Employer_ID_EIN_ never read it.
                        dataObject.Employer_ID_EIN_ = _decrypt.Invoke(row.Field<string>("Employer_ID_EIN__enc"));
                    }
                }
                else
                {
                    // With _decrypt null this value is the plain column alone, so Employer_ID_EIN_
                    // can end up blank while an encrypted copy sits unread in the row.
                    dataObject.Employer_ID_EIN_ = row.Field<string>("Employer_ID_EIN_");
                }
            }

            if (columnNamesSet.Contains("Employer_Address_"))
            {
                dataObject.Employer_Address_ = row.Field<string>("Employer_Address_");
            }

            if (columnNamesSet.Contains("Employer_Address_2_"))
            {
                dataObject.Employer_Address_2_ = row.Field<string>("Employer_Address_2_");
            }

            if (columnNamesSet.Contains("Employer_City_town_"))
            {
                dataObject.Employer_City_town_ = row.Field<string>("Employer_City_town_");
            }

            if (columnNamesSet.Contains("Employer_State_province_"))
            {
                dataObject.Employer_State_province_ = row.Field<string>("Employer_State_province_");
            }

            if (columnNamesSet.Contains("Employer_Country_code_"))
            {
                dataObject.Employer_Country_code_ = row.Field<string>("Employer_Country_code_");
            }

            // Spelled ZIP_code_ here, while the Issuer_ and Responsible_ groups use Zipcode_. Each
            // block relies on its own spelling for the set check, the column and the property.
            if (columnNamesSet.Contains("Employer_ZIP_code_"))
            {
                dataObject.Employer_ZIP_code_ = row.Field<string>("Employer_ZIP_code_");
            }

            // Start of eighteen covered-person slots numbered 1 to 18. Each slot has the same
            // seventeen fields: first name, middle initial, last name, a protected SSN_TIN, DOB,
            // an all-12-months flag and twelve month flags. The slot number sits just before the
            // trailing underscore, as in "Covered_LastName7_" or "Jul7_".
            if (columnNamesSet.Contains("Covered_FirstName1_"))
            {
                dataObject.Covered_FirstName1_ = row.Field<string>("Covered_FirstName1_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial1_"))
            {
                // Only a middle-initial column exists for covered slots, and its length is not
                // checked. A full middle name stored there is copied whole.
                dataObject.Covered_MiddleInitial1_ = row.Field<string>("Covered_MiddleInitial1_");
            }

            if (columnNamesSet.Contains("Covered_LastName1_"))
            {
                dataObject.Covered_LastName1_ = row.Field<string>("Covered_LastName1_");
            }

            // Each slot's protected value has its own _enc column, here "Covered_SSN_TIN1__enc".
            // When _decrypt is set, a slot with a blank plain value still calls _decrypt with
            // whatever that column holds, null included. An unused slot therefore still costs one
            // decrypt call.
            if (columnNamesSet.Contains("Covered_SSN_TIN1_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN1_")))
                    {
                        dataObject.Covered_SSN_TIN1_ = row.Field<string>("Covered_SSN_TIN1_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN1_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN1__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN1_ = row.Field<string>("Covered_SSN_TIN1_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB1_"))
            {
                // A DBNull date gives null here, distinct from DateTime.MinValue. Code reading
                // Covered_DOB1_ can tell "no date" from an actual date.
                dataObject.Covered_DOB1_ = row.Field<DateTime?>("Covered_DOB1_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months1_"))
            {
                // Read independently of Jan1_ through Dec1_. Nothing here derives this flag from
                // the months or the months from this flag, so a row with true here and all month
                // columns false yields exactly that combination.
                dataObject.Covered_all_12_months1_ = row.Field<bool?>("Covered_all_12_months1_");
            }

            if (columnNamesSet.Contains("Jan1_"))
            {
                // Field<bool?> keeps three states: true, false, or null for DBNull. An empty cell
                // therefore arrives as null rather than false. A stored bool works, but any other
                // stored type, such as a boxed int 1, throws InvalidCastException.
                dataObject.Jan1_ = row.Field<bool?>("Jan1_");
            }

            if (columnNamesSet.Contains("Feb1_"))
            {
                dataObject.Feb1_ = row.Field<bool?>("Feb1_");
            }

            if (columnNamesSet.Contains("Mar1_"))
            {
                dataObject.Mar1_ = row.Field<bool?>("Mar1_");
            }

            if (columnNamesSet.Contains("Apr1_"))
            {
                dataObject.Apr1_ = row.Field<bool?>("Apr1_");
            }

            if (columnNamesSet.Contains("May1_"))
            {
                dataObject.May1_ = row.Field<bool?>("May1_");
            }

            if (columnNamesSet.Contains("Jun1_"))
            {
                dataObject.Jun1_ = row.Field<bool?>("Jun1_");
            }

            if (columnNamesSet.Contains("Jul1_"))
            {
                dataObject.Jul1_ = row.Field<bool?>("Jul1_");
            }

            if (columnNamesSet.Contains("Aug1_"))
            {
                dataObject.Aug1_ = row.Field<bool?>("Aug1_");
            }

            if (columnNamesSet.Contains("Sep1_"))
            {
                dataObject.Sep1_ = row.Field<bool?>("Sep1_");
            }

            if (columnNamesSet.Contains("Oct1_"))
            {
                dataObject.Oct1_ = row.Field<bool?>("Oct1_");
            }

            if (columnNamesSet.Contains("Nov1_"))
            {
                dataObject.Nov1_ = row.Field<bool?>("Nov1_");
            }

            if (columnNamesSet.Contains("Dec1_"))
            {
                dataObject.Dec1_ = row.Field<bool?>("Dec1_");
            }

            // Slot 2 repeats slot 1 field for field. Slots are not linked: slot 2 is filled
            // whether or not slot 1 is, and slots are never shifted to close gaps.
            if (columnNamesSet.Contains("Covered_FirstName2_"))
            {
                dataObject.Covered_FirstName2_ = row.Field<string>("Covered_FirstName2_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial2_"))
            {
                dataObject.Covered_MiddleInitial2_ = row.Field<string>("Covered_MiddleInitial2_");
            }

            if (columnNamesSet.Contains("Covered_LastName2_"))
            {
                dataObject.Covered_LastName2_ = row.Field<string>("Covered_LastName2_");
            }

            // Worked case with _decrypt null. If Covered_SSN_TIN2_ is DBNull, the else branch
            // assigns null, and Covered_SSN_TIN2__enc is never read even when it holds data.
            if (columnNamesSet.Contains("Covered_SSN_TIN2_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN2_")))
                    {
                        dataObject.Covered_SSN_TIN2_ = row.Field<string>("Covered_SSN_TIN2_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN2_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN2__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN2_ = row.Field<string>("Covered_SSN_TIN2_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB2_"))
            {
                dataObject.Covered_DOB2_ = row.Field<DateTime?>("Covered_DOB2_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months2_"))
            {
                dataObject.Covered_all_12_months2_ = row.Field<bool?>("Covered_all_12_months2_");
            }

            if (columnNamesSet.Contains("Jan2_"))
            {
                dataObject.Jan2_ = row.Field<bool?>("Jan2_");
            }

            if (columnNamesSet.Contains("Feb2_"))
            {
                dataObject.Feb2_ = row.Field<bool?>("Feb2_");
            }

            if (columnNamesSet.Contains("Mar2_"))
            {
                dataObject.Mar2_ = row.Field<bool?>("Mar2_");
            }

            if (columnNamesSet.Contains("Apr2_"))
            {
                dataObject.Apr2_ = row.Field<bool?>("Apr2_");
            }

            if (columnNamesSet.Contains("May2_"))
            {
                dataObject.May2_ = row.Field<bool?>("May2_");
            }

            if (columnNamesSet.Contains("Jun2_"))
            {
                dataObject.Jun2_ = row.Field<bool?>("Jun2_");
            }

            if (columnNamesSet.Contains("Jul2_"))
            {
                dataObject.Jul2_ = row.Field<bool?>("Jul2_");
            }

            if (columnNamesSet.Contains("Aug2_"))
            {
                dataObject.Aug2_ = row.Field<bool?>("Aug2_");
            }

            if (columnNamesSet.Contains("Sep2_"))
            {
                dataObject.Sep2_ = row.Field<bool?>("Sep2_");
            }

            if (columnNamesSet.Contains("Oct2_"))
            {
                dataObject.Oct2_ = row.Field<bool?>("Oct2_");
            }

            if (columnNamesSet.Contains("Nov2_"))
            {
                dataObject.Nov2_ = row.Field<bool?>("Nov2_");
            }

            if (columnNamesSet.Contains("Dec2_"))
            {
                dataObject.Dec2_ = row.Field<bool?>("Dec2_");
            }

            // If a Field call in slot 3 throws, the earlier groups and slots 1 and 2 are already
            // written. Slot 3's remaining fields and all of slots 4 to 18 keep the values they had
            // before the call.
            if (columnNamesSet.Contains("Covered_FirstName3_"))
            {
                dataObject.Covered_FirstName3_ = row.Field<string>("Covered_FirstName3_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial3_"))
            {
                dataObject.Covered_MiddleInitial3_ = row.Field<string>("Covered_MiddleInitial3_");
            }

            if (columnNamesSet.Contains("Covered_LastName3_"))
            {
                dataObject.Covered_LastName3_ = row.Field<string>("Covered_LastName3_");
            }

            // The literals inside each protected block use the same slot number, so slot 3 is
            // filled only from Covered_SSN_TIN3_ or Covered_SSN_TIN3__enc, never from another
            // slot's columns.
            if (columnNamesSet.Contains("Covered_SSN_TIN3_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN3_")))
                    {
                        dataObject.Covered_SSN_TIN3_ = row.Field<string>("Covered_SSN_TIN3_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN3_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN3__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN3_ = row.Field<string>("Covered_SSN_TIN3_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB3_"))
            {
                dataObject.Covered_DOB3_ = row.Field<DateTime?>("Covered_DOB3_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months3_"))
            {
                dataObject.Covered_all_12_months3_ = row.Field<bool?>("Covered_all_12_months3_");
            }

            if (columnNamesSet.Contains("Jan3_"))
            {
                dataObject.Jan3_ = row.Field<bool?>("Jan3_");
            }

            if (columnNamesSet.Contains("Feb3_"))
            {
                dataObject.Feb3_ = row.Field<bool?>("Feb3_");
            }

            if (columnNamesSet.Contains("Mar3_"))
            {
                dataObject.Mar3_ = row.Field<bool?>("Mar3_");
            }

            if (columnNamesSet.Contains("Apr3_"))
            {
                dataObject.Apr3_ = row.Field<bool?>("Apr3_");
            }

            if (columnNamesSet.Contains("May3_"))
            {
                dataObject.May3_ = row.Field<bool?>("May3_");
            }

            if (columnNamesSet.Contains("Jun3_"))
            {
                dataObject.Jun3_ = row.Field<bool?>("Jun3_");
            }

            if (columnNamesSet.Contains("Jul3_"))
            {
                dataObject.Jul3_ = row.Field<bool?>("Jul3_");
            }

            if (columnNamesSet.Contains("Aug3_"))
            {
                dataObject.Aug3_ = row.Field<bool?>("Aug3_");
            }

            if (columnNamesSet.Contains("Sep3_"))
            {
                dataObject.Sep3_ = row.Field<bool?>("Sep3_");
            }

            if (columnNamesSet.Contains("Oct3_"))
            {
                dataObject.Oct3_ = row.Field<bool?>("Oct3_");
            }

            if (columnNamesSet.Contains("Nov3_"))
            {
                dataObject.Nov3_ = row.Field<bool?>("Nov3_");
            }

            if (columnNamesSet.Contains("Dec3_"))
            {
                dataObject.Dec3_ = row.Field<bool?>("Dec3_");
            }

            // A list naming only slot 1 to 4 columns leaves slots 5 to 18 untouched, with no
            // exception. This is how a table with fewer slot columns is handled.
            if (columnNamesSet.Contains("Covered_FirstName4_"))
            {
                dataObject.Covered_FirstName4_ = row.Field<string>("Covered_FirstName4_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial4_"))
            {
                dataObject.Covered_MiddleInitial4_ = row.Field<string>("Covered_MiddleInitial4_");
            }

            if (columnNamesSet.Contains("Covered_LastName4_"))
            {
                dataObject.Covered_LastName4_ = row.Field<string>("Covered_LastName4_");
            }

            // IsNullOrWhiteSpace treats tabs and newlines as blank, so a plain value of "\t" takes
            // the decrypt path when _decrypt is set.
            if (columnNamesSet.Contains("Covered_SSN_TIN4_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN4_")))
                    {
                        dataObject.Covered_SSN_TIN4_ = row.Field<string>("Covered_SSN_TIN4_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN4_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN4__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN4_ = row.Field<string>("Covered_SSN_TIN4_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB4_"))
            {
                dataObject.Covered_DOB4_ = row.Field<DateTime?>("Covered_DOB4_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months4_"))
            {
                dataObject.Covered_all_12_months4_ = row.Field<bool?>("Covered_all_12_months4_");
            }

            if (columnNamesSet.Contains("Jan4_"))
            {
                dataObject.Jan4_ = row.Field<bool?>("Jan4_");
            }

            if (columnNamesSet.Contains("Feb4_"))
            {
                dataObject.Feb4_ = row.Field<bool?>("Feb4_");
            }

            if (columnNamesSet.Contains("Mar4_"))
            {
                dataObject.Mar4_ = row.Field<bool?>("Mar4_");
            }

            if (columnNamesSet.Contains("Apr4_"))
            {
                dataObject.Apr4_ = row.Field<bool?>("Apr4_");
            }

            if (columnNamesSet.Contains("May4_"))
            {
                dataObject.May4_ = row.Field<bool?>("May4_");
            }

            if (columnNamesSet.Contains("Jun4_"))
            {
                dataObject.Jun4_ = row.Field<bool?>("Jun4_");
            }

            if (columnNamesSet.Contains("Jul4_"))
            {
                dataObject.Jul4_ = row.Field<bool?>("Jul4_");
            }

            if (columnNamesSet.Contains("Aug4_"))
            {
                dataObject.Aug4_ = row.Field<bool?>("Aug4_");
            }

            if (columnNamesSet.Contains("Sep4_"))
            {
                dataObject.Sep4_ = row.Field<bool?>("Sep4_");
            }

            if (columnNamesSet.Contains("Oct4_"))
            {
                dataObject.Oct4_ = row.Field<bool?>("Oct4_");
            }

            if (columnNamesSet.Contains("Nov4_"))
            {
                dataObject.Nov4_ = row.Field<bool?>("Nov4_");
            }

            if (columnNamesSet.Contains("Dec4_"))
            {
                dataObject.Dec4_ = row.Field<bool?>("Dec4_");
            }

            // Case matters in every slot. A list entry "covered_firstname5_" would not match this
            // check, and Covered_FirstName5_ would stay at its prior value.
            if (columnNamesSet.Contains("Covered_FirstName5_"))
            {
                dataObject.Covered_FirstName5_ = row.Field<string>("Covered_FirstName5_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial5_"))
            {
                dataObject.Covered_MiddleInitial5_ = row.Field<string>("Covered_MiddleInitial5_");
            }

            if (columnNamesSet.Contains("Covered_LastName5_"))
            {
                dataObject.Covered_LastName5_ = row.Field<string>("Covered_LastName5_");
            }

            // With _decrypt set, a null Covered_SSN_TIN5_ can only come from the decryptor's
            // return value, because a non-blank plain value is never null.
            if (columnNamesSet.Contains("Covered_SSN_TIN5_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN5_")))
                    {
                        dataObject.Covered_SSN_TIN5_ = row.Field<string>("Covered_SSN_TIN5_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN5_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN5__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN5_ = row.Field<string>("Covered_SSN_TIN5_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB5_"))
            {
                dataObject.Covered_DOB5_ = row.Field<DateTime?>("Covered_DOB5_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months5_"))
            {
                dataObject.Covered_all_12_months5_ = row.Field<bool?>("Covered_all_12_months5_");
            }

            if (columnNamesSet.Contains("Jan5_"))
            {
                dataObject.Jan5_ = row.Field<bool?>("Jan5_");
            }

            if (columnNamesSet.Contains("Feb5_"))
            {
                dataObject.Feb5_ = row.Field<bool?>("Feb5_");
            }

            if (columnNamesSet.Contains("Mar5_"))
            {
                dataObject.Mar5_ = row.Field<bool?>("Mar5_");
            }

            if (columnNamesSet.Contains("Apr5_"))
            {
                dataObject.Apr5_ = row.Field<bool?>("Apr5_");
            }

            if (columnNamesSet.Contains("May5_"))
            {
                dataObject.May5_ = row.Field<bool?>("May5_");
            }

            if (columnNamesSet.Contains("Jun5_"))
            {
                dataObject.Jun5_ = row.Field<bool?>("Jun5_");
            }

            if (columnNamesSet.Contains("Jul5_"))
            {
                dataObject.Jul5_ = row.Field<bool?>("Jul5_");
            }

            if (columnNamesSet.Contains("Aug5_"))
            {
                dataObject.Aug5_ = row.Field<bool?>("Aug5_");
            }

            if (columnNamesSet.Contains("Sep5_"))
            {
                dataObject.Sep5_ = row.Field<bool?>("Sep5_");
            }

            if (columnNamesSet.Contains("Oct5_"))
            {
                dataObject.Oct5_ = row.Field<bool?>("Oct5_");
            }

            if (columnNamesSet.Contains("Nov5_"))
            {
                dataObject.Nov5_ = row.Field<bool?>("Nov5_");
            }

            if (columnNamesSet.Contains("Dec5_"))
            {
                dataObject.Dec5_ = row.Field<bool?>("Dec5_");
            }

            // Adding a slot 19 would take seventeen new blocks following this pattern, including a
            // protected block with its own "_enc" column name.
            if (columnNamesSet.Contains("Covered_FirstName6_"))
            {
                dataObject.Covered_FirstName6_ = row.Field<string>("Covered_FirstName6_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial6_"))
            {
                dataObject.Covered_MiddleInitial6_ = row.Field<string>("Covered_MiddleInitial6_");
            }

            if (columnNamesSet.Contains("Covered_LastName6_"))
            {
                dataObject.Covered_LastName6_ = row.Field<string>("Covered_LastName6_");
            }

            // A non-blank plain value keeps any surrounding whitespace, so " A1 " is assigned with
            // its spaces. Only values that are wholly blank are replaced by decryption.
            if (columnNamesSet.Contains("Covered_SSN_TIN6_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN6_")))
                    {
                        dataObject.Covered_SSN_TIN6_ = row.Field<string>("Covered_SSN_TIN6_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN6_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN6__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN6_ = row.Field<string>("Covered_SSN_TIN6_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB6_"))
            {
                dataObject.Covered_DOB6_ = row.Field<DateTime?>("Covered_DOB6_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months6_"))
            {
                dataObject.Covered_all_12_months6_ = row.Field<bool?>("Covered_all_12_months6_");
            }

            if (columnNamesSet.Contains("Jan6_"))
            {
                dataObject.Jan6_ = row.Field<bool?>("Jan6_");
            }

            if (columnNamesSet.Contains("Feb6_"))
            {
                dataObject.Feb6_ = row.Field<bool?>("Feb6_");
            }

            if (columnNamesSet.Contains("Mar6_"))
            {
                dataObject.Mar6_ = row.Field<bool?>("Mar6_");
            }

            if (columnNamesSet.Contains("Apr6_"))
            {
                dataObject.Apr6_ = row.Field<bool?>("Apr6_");
            }

            if (columnNamesSet.Contains("May6_"))
            {
                dataObject.May6_ = row.Field<bool?>("May6_");
            }

            if (columnNamesSet.Contains("Jun6_"))
            {
                dataObject.Jun6_ = row.Field<bool?>("Jun6_");
            }

            if (columnNamesSet.Contains("Jul6_"))
            {
                dataObject.Jul6_ = row.Field<bool?>("Jul6_");
            }

            if (columnNamesSet.Contains("Aug6_"))
            {
                dataObject.Aug6_ = row.Field<bool?>("Aug6_");
            }

            if (columnNamesSet.Contains("Sep6_"))
            {
                dataObject.Sep6_ = row.Field<bool?>("Sep6_");
            }

            if (columnNamesSet.Contains("Oct6_"))
            {
                dataObject.Oct6_ = row.Field<bool?>("Oct6_");
            }

            if (columnNamesSet.Contains("Nov6_"))
            {
                dataObject.Nov6_ = row.Field<bool?>("Nov6_");
            }

            if (columnNamesSet.Contains("Dec6_"))
            {
                dataObject.Dec6_ = row.Field<bool?>("Dec6_");
            }

            // Checks are made per field, not per slot. A table may list Covered_FirstName7_
            // without Covered_DOB7_, and then only the name is filled.
            if (columnNamesSet.Contains("Covered_FirstName7_"))
            {
                dataObject.Covered_FirstName7_ = row.Field<string>("Covered_FirstName7_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial7_"))
            {
                dataObject.Covered_MiddleInitial7_ = row.Field<string>("Covered_MiddleInitial7_");
            }

            if (columnNamesSet.Contains("Covered_LastName7_"))
            {
                dataObject.Covered_LastName7_ = row.Field<string>("Covered_LastName7_");
            }

            // The _enc column name is built by appending "_enc" to the plain name, so here it is
            // "Covered_SSN_TIN7__enc". A rename of the plain column needs the _enc literal renamed
            // to match.
            if (columnNamesSet.Contains("Covered_SSN_TIN7_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN7_")))
                    {
                        dataObject.Covered_SSN_TIN7_ = row.Field<string>("Covered_SSN_TIN7_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN7_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN7__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN7_ = row.Field<string>("Covered_SSN_TIN7_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB7_"))
            {
                dataObject.Covered_DOB7_ = row.Field<DateTime?>("Covered_DOB7_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months7_"))
            {
                dataObject.Covered_all_12_months7_ = row.Field<bool?>("Covered_all_12_months7_");
            }

            if (columnNamesSet.Contains("Jan7_"))
            {
                dataObject.Jan7_ = row.Field<bool?>("Jan7_");
            }

            if (columnNamesSet.Contains("Feb7_"))
            {
                dataObject.Feb7_ = row.Field<bool?>("Feb7_");
            }

            if (columnNamesSet.Contains("Mar7_"))
            {
                dataObject.Mar7_ = row.Field<bool?>("Mar7_");
            }

            if (columnNamesSet.Contains("Apr7_"))
            {
                dataObject.Apr7_ = row.Field<bool?>("Apr7_");
            }

            if (columnNamesSet.Contains("May7_"))
            {
                dataObject.May7_ = row.Field<bool?>("May7_");
            }

            if (columnNamesSet.Contains("Jun7_"))
            {
                dataObject.Jun7_ = row.Field<bool?>("Jun7_");
            }

            if (columnNamesSet.Contains("Jul7_"))
            {
                dataObject.Jul7_ = row.Field<bool?>("Jul7_");
            }

            if (columnNamesSet.Contains("Aug7_"))
            {
                dataObject.Aug7_ = row.Field<bool?>("Aug7_");
            }

            if (columnNamesSet.Contains("Sep7_"))
            {
                dataObject.Sep7_ = row.Field<bool?>("Sep7_");
            }

            if (columnNamesSet.Contains("Oct7_"))
            {
                dataObject.Oct7_ = row.Field<bool?>("Oct7_");
            }

            if (columnNamesSet.Contains("Nov7_"))
            {
                dataObject.Nov7_ = row.Field<bool?>("Nov7_");
            }

            if (columnNamesSet.Contains("Dec7_"))
            {
                dataObject.Dec7_ = row.Field<bool?>("Dec7_");
            }

            // The list is the same on every call, so filling one object from two rows in turn
            // overwrites exactly the same properties. Each ends with the second row's value, null
            // included.
            if (columnNamesSet.Contains("Covered_FirstName8_"))
            {
                dataObject.Covered_FirstName8_ = row.Field<string>("Covered_FirstName8_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial8_"))
            {
                dataObject.Covered_MiddleInitial8_ = row.Field<string>("Covered_MiddleInitial8_");
            }

            if (columnNamesSet.Contains("Covered_LastName8_"))
            {
                dataObject.Covered_LastName8_ = row.Field<string>("Covered_LastName8_");
            }

            // With _decrypt set and every plain protected value blank, one row triggers twenty-one
            // decrypt calls: the three issuer, person and employer fields plus one per covered
            // slot.
            if (columnNamesSet.Contains("Covered_SSN_TIN8_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN8_")))
                    {
                        dataObject.Covered_SSN_TIN8_ = row.Field<string>("Covered_SSN_TIN8_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN8_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN8__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN8_ = row.Field<string>("Covered_SSN_TIN8_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB8_"))
            {
                dataObject.Covered_DOB8_ = row.Field<DateTime?>("Covered_DOB8_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months8_"))
            {
                dataObject.Covered_all_12_months8_ = row.Field<bool?>("Covered_all_12_months8_");
            }

            // Month flags use three-letter names Jan to Dec, with "Sep" rather than "Sept". A
            // column spelled any other way simply never matches.
            if (columnNamesSet.Contains("Jan8_"))
            {
                dataObject.Jan8_ = row.Field<bool?>("Jan8_");
            }

            if (columnNamesSet.Contains("Feb8_"))
            {
                dataObject.Feb8_ = row.Field<bool?>("Feb8_");
            }

            if (columnNamesSet.Contains("Mar8_"))
            {
                dataObject.Mar8_ = row.Field<bool?>("Mar8_");
            }

            if (columnNamesSet.Contains("Apr8_"))
            {
                dataObject.Apr8_ = row.Field<bool?>("Apr8_");
            }

            if (columnNamesSet.Contains("May8_"))
            {
                dataObject.May8_ = row.Field<bool?>("May8_");
            }

            if (columnNamesSet.Contains("Jun8_"))
            {
                dataObject.Jun8_ = row.Field<bool?>("Jun8_");
            }

            if (columnNamesSet.Contains("Jul8_"))
            {
                dataObject.Jul8_ = row.Field<bool?>("Jul8_");
            }

            if (columnNamesSet.Contains("Aug8_"))
            {
                dataObject.Aug8_ = row.Field<bool?>("Aug8_");
            }

            if (columnNamesSet.Contains("Sep8_"))
            {
                dataObject.Sep8_ = row.Field<bool?>("Sep8_");
            }

            if (columnNamesSet.Contains("Oct8_"))
            {
                dataObject.Oct8_ = row.Field<bool?>("Oct8_");
            }

            if (columnNamesSet.Contains("Nov8_"))
            {
                dataObject.Nov8_ = row.Field<bool?>("Nov8_");
            }

            if (columnNamesSet.Contains("Dec8_"))
            {
                dataObject.Dec8_ = row.Field<bool?>("Dec8_");
            }

            if (columnNamesSet.Contains("Covered_FirstName9_"))
            {
                dataObject.Covered_FirstName9_ = row.Field<string>("Covered_FirstName9_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial9_"))
            {
                dataObject.Covered_MiddleInitial9_ = row.Field<string>("Covered_MiddleInitial9_");
            }

            if (columnNamesSet.Contains("Covered_LastName9_"))
            {
                dataObject.Covered_LastName9_ = row.Field<string>("Covered_LastName9_");
            }

            if (columnNamesSet.Contains("Covered_SSN_TIN9_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN9_")))
                    {
                        dataObject.Covered_SSN_TIN9_ = row.Field<string>("Covered_SSN_TIN9_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN9_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN9__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN9_ = row.Field<string>("Covered_SSN_TIN9_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB9_"))
            {
                dataObject.Covered_DOB9_ = row.Field<DateTime?>("Covered_DOB9_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months9_"))
            {
                dataObject.Covered_all_12_months9_ = row.Field<bool?>("Covered_all_12_months9_");
            }

            if (columnNamesSet.Contains("Jan9_"))
            {
                dataObject.Jan9_ = row.Field<bool?>("Jan9_");
            }

            if (columnNamesSet.Contains("Feb9_"))
            {
                dataObject.Feb9_ = row.Field<bool?>("Feb9_");
            }

            if (columnNamesSet.Contains("Mar9_"))
            {
                dataObject.Mar9_ = row.Field<bool?>("Mar9_");
            }

            if (columnNamesSet.Contains("Apr9_"))
            {
                dataObject.Apr9_ = row.Field<bool?>("Apr9_");
            }

            if (columnNamesSet.Contains("May9_"))
            {
                dataObject.May9_ = row.Field<bool?>("May9_");
            }

            if (columnNamesSet.Contains("Jun9_"))
            {
                dataObject.Jun9_ = row.Field<bool?>("Jun9_");
            }

            if (columnNamesSet.Contains("Jul9_"))
            {
                dataObject.Jul9_ = row.Field<bool?>("Jul9_");
            }

            if (columnNamesSet.Contains("Aug9_"))
            {
                dataObject.Aug9_ = row.Field<bool?>("Aug9_");
            }

            if (columnNamesSet.Contains("Sep9_"))
            {
                dataObject.Sep9_ = row.Field<bool?>("Sep9_");
            }

            if (columnNamesSet.Contains("Oct9_"))
            {
                dataObject.Oct9_ = row.Field<bool?>("Oct9_");
            }

            if (columnNamesSet.Contains("Nov9_"))
            {
                dataObject.Nov9_ = row.Field<bool?>("Nov9_");
            }

            if (columnNamesSet.Contains("Dec9_"))
            {
                dataObject.Dec9_ = row.Field<bool?>("Dec9_");
            }

            // "Jan1_" and "Jan10_" are distinct exact strings. Set lookup does no prefix matching,
            // so a listed "Jan10_" never fills Jan1_, and the reverse holds too.
            if (columnNamesSet.Contains("Covered_FirstName10_"))
            {
                dataObject.Covered_FirstName10_ = row.Field<string>("Covered_FirstName10_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial10_"))
            {
                dataObject.Covered_MiddleInitial10_ = row.Field<string>("Covered_MiddleInitial10_");
            }

            if (columnNamesSet.Contains("Covered_LastName10_"))
            {
                dataObject.Covered_LastName10_ = row.Field<string>("Covered_LastName10_");
            }

            // Slot 10's protected block follows the same rule as slot 1's, with
            // "Covered_SSN_TIN10__enc" as its encrypted source.
            if (columnNamesSet.Contains("Covered_SSN_TIN10_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN10_")))
                    {
                        dataObject.Covered_SSN_TIN10_ = row.Field<string>("Covered_SSN_TIN10_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN10_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN10__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN10_ = row.Field<string>("Covered_SSN_TIN10_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB10_"))
            {
                dataObject.Covered_DOB10_ = row.Field<DateTime?>("Covered_DOB10_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months10_"))
            {
                dataObject.Covered_all_12_months10_ = row.Field<bool?>("Covered_all_12_months10_");
            }

            if (columnNamesSet.Contains("Jan10_"))
            {
                dataObject.Jan10_ = row.Field<bool?>("Jan10_");
            }

            if (columnNamesSet.Contains("Feb10_"))
            {
                dataObject.Feb10_ = row.Field<bool?>("Feb10_");
            }

            if (columnNamesSet.Contains("Mar10_"))
            {
                dataObject.Mar10_ = row.Field<bool?>("Mar10_");
            }

            if (columnNamesSet.Contains("Apr10_"))
            {
                dataObject.Apr10_ = row.Field<bool?>("Apr10_");
            }

            if (columnNamesSet.Contains("May10_"))
            {
                dataObject.May10_ = row.Field<bool?>("May10_");
            }

            if (columnNamesSet.Contains("Jun10_"))
            {
                dataObject.Jun10_ = row.Field<bool?>("Jun10_");
            }

            if (columnNamesSet.Contains("Jul10_"))
            {
                dataObject.Jul10_ = row.Field<bool?>("Jul10_");
            }

            if (columnNamesSet.Contains("Aug10_"))
            {
                dataObject.Aug10_ = row.Field<bool?>("Aug10_");
            }

            if (columnNamesSet.Contains("Sep10_"))
            {
                dataObject.Sep10_ = row.Field<bool?>("Sep10_");
            }

            if (columnNamesSet.Contains("Oct10_"))
            {
                dataObject.Oct10_ = row.Field<bool?>("Oct10_");
            }

            if (columnNamesSet.Contains("Nov10_"))
            {
                dataObject.Nov10_ = row.Field<bool?>("Nov10_");
            }

            if (columnNamesSet.Contains("Dec10_"))
            {
                dataObject.Dec10_ = row.Field<bool?>("Dec10_");
            }

            if (columnNamesSet.Contains("Covered_FirstName11_"))
            {
                dataObject.Covered_FirstName11_ = row.Field<string>("Covered_FirstName11_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial11_"))
            {
                dataObject.Covered_MiddleInitial11_ = row.Field<string>("Covered_MiddleInitial11_");
            }

            if (columnNamesSet.Contains("Covered_LastName11_"))
            {
                dataObject.Covered_LastName11_ = row.Field<string>("Covered_LastName11_");
            }

            if (columnNamesSet.Contains("Covered_SSN_TIN11_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN11_")))
                    {
                        dataObject.Covered_SSN_TIN11_ = row.Field<string>("Covered_SSN_TIN11_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN11_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN11__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN11_ = row.Field<string>("Covered_SSN_TIN11_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB11_"))
            {
                dataObject.Covered_DOB11_ = row.Field<DateTime?>("Covered_DOB11_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months11_"))
            {
                dataObject.Covered_all_12_months11_ = row.Field<bool?>("Covered_all_12_months11_");
            }

            if (columnNamesSet.Contains("Jan11_"))
            {
                dataObject.Jan11_ = row.Field<bool?>("Jan11_");
            }

            if (columnNamesSet.Contains("Feb11_"))
            {
                dataObject.Feb11_ = row.Field<bool?>("Feb11_");
            }

            if (columnNamesSet.Contains("Mar11_"))
            {
                dataObject.Mar11_ = row.Field<bool?>("Mar11_");
            }

            if (columnNamesSet.Contains("Apr11_"))
            {
                dataObject.Apr11_ = row.Field<bool?>("Apr11_");
            }

            if (columnNamesSet.Contains("May11_"))
            {
                dataObject.May11_ = row.Field<bool?>("May11_");
            }

            if (columnNamesSet.Contains("Jun11_"))
            {
                dataObject.Jun11_ = row.Field<bool?>("Jun11_");
            }

            if (columnNamesSet.Contains("Jul11_"))
            {
                dataObject.Jul11_ = row.Field<bool?>("Jul11_");
            }

            if (columnNamesSet.Contains("Aug11_"))
            {
                dataObject.Aug11_ = row.Field<bool?>("Aug11_");
            }

            if (columnNamesSet.Contains("Sep11_"))
            {
                dataObject.Sep11_ = row.Field<bool?>("Sep11_");
            }

            if (columnNamesSet.Contains("Oct11_"))
            {
                dataObject.Oct11_ = row.Field<bool?>("Oct11_");
            }

            if (columnNamesSet.Contains("Nov11_"))
            {
                dataObject.Nov11_ = row.Field<bool?>("Nov11_");
            }

            if (columnNamesSet.Contains("Dec11_"))
            {
                dataObject.Dec11_ = row.Field<bool?>("Dec11_");
            }

            // In "Covered_all_12_months12_" the first 12 is part of the field name and the final
            // 12 is the slot number. Editing the slot number must leave the inner 12 alone.
            if (columnNamesSet.Contains("Covered_FirstName12_"))
            {
                dataObject.Covered_FirstName12_ = row.Field<string>("Covered_FirstName12_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial12_"))
            {
                dataObject.Covered_MiddleInitial12_ = row.Field<string>("Covered_MiddleInitial12_");
            }

            if (columnNamesSet.Contains("Covered_LastName12_"))
            {
                dataObject.Covered_LastName12_ = row.Field<string>("Covered_LastName12_");
            }

            if (columnNamesSet.Contains("Covered_SSN_TIN12_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN12_")))
                    {
                        dataObject.Covered_SSN_TIN12_ = row.Field<string>("Covered_SSN_TIN12_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN12_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN12__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN12_ = row.Field<string>("Covered_SSN_TIN12_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB12_"))
            {
                dataObject.Covered_DOB12_ = row.Field<DateTime?>("Covered_DOB12_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months12_"))
            {
                dataObject.Covered_all_12_months12_ = row.Field<bool?>("Covered_all_12_months12_");
            }

            if (columnNamesSet.Contains("Jan12_"))
            {
                dataObject.Jan12_ = row.Field<bool?>("Jan12_");
            }

            if (columnNamesSet.Contains("Feb12_"))
            {
                dataObject.Feb12_ = row.Field<bool?>("Feb12_");
            }

            if (columnNamesSet.Contains("Mar12_"))
            {
                dataObject.Mar12_ = row.Field<bool?>("Mar12_");
            }

            if (columnNamesSet.Contains("Apr12_"))
            {
                dataObject.Apr12_ = row.Field<bool?>("Apr12_");
            }

            if (columnNamesSet.Contains("May12_"))
            {
                dataObject.May12_ = row.Field<bool?>("May12_");
            }

            if (columnNamesSet.Contains("Jun12_"))
            {
                dataObject.Jun12_ = row.Field<bool?>("Jun12_");
            }

            if (columnNamesSet.Contains("Jul12_"))
            {
                dataObject.Jul12_ = row.Field<bool?>("Jul12_");
            }

            if (columnNamesSet.Contains("Aug12_"))
            {
                dataObject.Aug12_ = row.Field<bool?>("Aug12_");
            }

            if (columnNamesSet.Contains("Sep12_"))
            {
                dataObject.Sep12_ = row.Field<bool?>("Sep12_");
            }

            if (columnNamesSet.Contains("Oct12_"))
            {
                dataObject.Oct12_ = row.Field<bool?>("Oct12_");
            }

            if (columnNamesSet.Contains("Nov12_"))
            {
                dataObject.Nov12_ = row.Field<bool?>("Nov12_");
            }

            if (columnNamesSet.Contains("Dec12_"))
            {
                dataObject.Dec12_ = row.Field<bool?>("Dec12_");
            }

            // Name fields in slots such as this one accept null from DBNull, so a slot can have a
            // last name with null first name and initial.
            if (columnNamesSet.Contains("Covered_FirstName13_"))
            {
                dataObject.Covered_FirstName13_ = row.Field<string>("Covered_FirstName13_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial13_"))
            {
                dataObject.Covered_MiddleInitial13_ = row.Field<string>("Covered_MiddleInitial13_");
            }

            if (columnNamesSet.Contains("Covered_LastName13_"))
            {
                dataObject.Covered_LastName13_ = row.Field<string>("Covered_LastName13_");
            }

            // The blank test runs only when _decrypt is set. With no decryptor, Covered_SSN_TIN13_
            // is assigned without any check of its content.
            if (columnNamesSet.Contains("Covered_SSN_TIN13_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN13_")))
                    {
                        dataObject.Covered_SSN_TIN13_ = row.Field<string>("Covered_SSN_TIN13_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN13_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN13__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN13_ = row.Field<string>("Covered_SSN_TIN13_");
                }
            }

            // A date with a time-of-day part stored in Covered_DOB13_ keeps that time on the
            // property, because Field unboxes the value without truncating it.
            if (columnNamesSet.Contains("Covered_DOB13_"))
            {
                dataObject.Covered_DOB13_ = row.Field<DateTime?>("Covered_DOB13_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months13_"))
            {
                dataObject.Covered_all_12_months13_ = row.Field<bool?>("Covered_all_12_months13_");
            }

            if (columnNamesSet.Contains("Jan13_"))
            {
                dataObject.Jan13_ = row.Field<bool?>("Jan13_");
            }

            if (columnNamesSet.Contains("Feb13_"))
            {
                dataObject.Feb13_ = row.Field<bool?>("Feb13_");
            }

            if (columnNamesSet.Contains("Mar13_"))
            {
                dataObject.Mar13_ = row.Field<bool?>("Mar13_");
            }

            if (columnNamesSet.Contains("Apr13_"))
            {
                dataObject.Apr13_ = row.Field<bool?>("Apr13_");
            }

            if (columnNamesSet.Contains("May13_"))
            {
                dataObject.May13_ = row.Field<bool?>("May13_");
            }

            if (columnNamesSet.Contains("Jun13_"))
            {
                dataObject.Jun13_ = row.Field<bool?>("Jun13_");
            }

            if (columnNamesSet.Contains("Jul13_"))
            {
                dataObject.Jul13_ = row.Field<bool?>("Jul13_");
            }

            if (columnNamesSet.Contains("Aug13_"))
            {
                dataObject.Aug13_ = row.Field<bool?>("Aug13_");
            }

            if (columnNamesSet.Contains("Sep13_"))
            {
                dataObject.Sep13_ = row.Field<bool?>("Sep13_");
            }

            if (columnNamesSet.Contains("Oct13_"))
            {
                dataObject.Oct13_ = row.Field<bool?>("Oct13_");
            }

            if (columnNamesSet.Contains("Nov13_"))
            {
                dataObject.Nov13_ = row.Field<bool?>("Nov13_");
            }

            if (columnNamesSet.Contains("Dec13_"))
            {
                dataObject.Dec13_ = row.Field<bool?>("Dec13_");
            }

            // Covered_MiddleInitial14_ differs in naming from the person-level Middle_name_ field,
            // so the slot pattern cannot be reused for the person block without renaming.
            if (columnNamesSet.Contains("Covered_FirstName14_"))
            {
                dataObject.Covered_FirstName14_ = row.Field<string>("Covered_FirstName14_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial14_"))
            {
                dataObject.Covered_MiddleInitial14_ = row.Field<string>("Covered_MiddleInitial14_");
            }

            if (columnNamesSet.Contains("Covered_LastName14_"))
            {
                dataObject.Covered_LastName14_ = row.Field<string>("Covered_LastName14_");
            }

            // Any exception from _decrypt in this block stops the method. Slots 15 to 18 and the
            // Corrected_ and Void_ flags then keep their previous values.
            if (columnNamesSet.Contains("Covered_SSN_TIN14_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN14_")))
                    {
                        dataObject.Covered_SSN_TIN14_ = row.Field<string>("Covered_SSN_TIN14_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN14_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN14__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN14_ = row.Field<string>("Covered_SSN_TIN14_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB14_"))
            {
                dataObject.Covered_DOB14_ = row.Field<DateTime?>("Covered_DOB14_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months14_"))
            {
                dataObject.Covered_all_12_months14_ = row.Field<bool?>("Covered_all_12_months14_");
            }

            if (columnNamesSet.Contains("Jan14_"))
            {
                dataObject.Jan14_ = row.Field<bool?>("Jan14_");
            }

            if (columnNamesSet.Contains("Feb14_"))
            {
                dataObject.Feb14_ = row.Field<bool?>("Feb14_");
            }

            if (columnNamesSet.Contains("Mar14_"))
            {
                dataObject.Mar14_ = row.Field<bool?>("Mar14_");
            }

            if (columnNamesSet.Contains("Apr14_"))
            {
                dataObject.Apr14_ = row.Field<bool?>("Apr14_");
            }

            if (columnNamesSet.Contains("May14_"))
            {
                dataObject.May14_ = row.Field<bool?>("May14_");
            }

            if (columnNamesSet.Contains("Jun14_"))
            {
                dataObject.Jun14_ = row.Field<bool?>("Jun14_");
            }

            if (columnNamesSet.Contains("Jul14_"))
            {
                dataObject.Jul14_ = row.Field<bool?>("Jul14_");
            }

            if (columnNamesSet.Contains("Aug14_"))
            {
                dataObject.Aug14_ = row.Field<bool?>("Aug14_");
            }

            if (columnNamesSet.Contains("Sep14_"))
            {
                dataObject.Sep14_ = row.Field<bool?>("Sep14_");
            }

            if (columnNamesSet.Contains("Oct14_"))
            {
                dataObject.Oct14_ = row.Field<bool?>("Oct14_");
            }

            if (columnNamesSet.Contains("Nov14_"))
            {
                dataObject.Nov14_ = row.Field<bool?>("Nov14_");
            }

            if (columnNamesSet.Contains("Dec14_"))
            {
                dataObject.Dec14_ = row.Field<bool?>("Dec14_");
            }

            if (columnNamesSet.Contains("Covered_FirstName15_"))
            {
                dataObject.Covered_FirstName15_ = row.Field<string>("Covered_FirstName15_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial15_"))
            {
                dataObject.Covered_MiddleInitial15_ = row.Field<string>("Covered_MiddleInitial15_");
            }

            if (columnNamesSet.Contains("Covered_LastName15_"))
            {
                dataObject.Covered_LastName15_ = row.Field<string>("Covered_LastName15_");
            }

            if (columnNamesSet.Contains("Covered_SSN_TIN15_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN15_")))
                    {
                        dataObject.Covered_SSN_TIN15_ = row.Field<string>("Covered_SSN_TIN15_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN15_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN15__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN15_ = row.Field<string>("Covered_SSN_TIN15_");
                }
            }

            // Covered_DOB15_ is read regardless of whether the slot's name fields are present or
            // filled. A date can be set on a slot whose names are all null.
            if (columnNamesSet.Contains("Covered_DOB15_"))
            {
                dataObject.Covered_DOB15_ = row.Field<DateTime?>("Covered_DOB15_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months15_"))
            {
                dataObject.Covered_all_12_months15_ = row.Field<bool?>("Covered_all_12_months15_");
            }

            if (columnNamesSet.Contains("Jan15_"))
            {
                dataObject.Jan15_ = row.Field<bool?>("Jan15_");
            }

            if (columnNamesSet.Contains("Feb15_"))
            {
                dataObject.Feb15_ = row.Field<bool?>("Feb15_");
            }

            if (columnNamesSet.Contains("Mar15_"))
            {
                dataObject.Mar15_ = row.Field<bool?>("Mar15_");
            }

            if (columnNamesSet.Contains("Apr15_"))
            {
                dataObject.Apr15_ = row.Field<bool?>("Apr15_");
            }

            if (columnNamesSet.Contains("May15_"))
            {
                dataObject.May15_ = row.Field<bool?>("May15_");
            }

            if (columnNamesSet.Contains("Jun15_"))
            {
                dataObject.Jun15_ = row.Field<bool?>("Jun15_");
            }

            if (columnNamesSet.Contains("Jul15_"))
            {
                dataObject.Jul15_ = row.Field<bool?>("Jul15_");
            }

            if (columnNamesSet.Contains("Aug15_"))
            {
                dataObject.Aug15_ = row.Field<bool?>("Aug15_");
            }

            if (columnNamesSet.Contains("Sep15_"))
            {
                dataObject.Sep15_ = row.Field<bool?>("Sep15_");
            }

            if (columnNamesSet.Contains("Oct15_"))
            {
                dataObject.Oct15_ = row.Field<bool?>("Oct15_");
            }

            if (columnNamesSet.Contains("Nov15_"))
            {
                dataObject.Nov15_ = row.Field<bool?>("Nov15_");
            }

            if (columnNamesSet.Contains("Dec15_"))
            {
                dataObject.Dec15_ = row.Field<bool?>("Dec15_");
            }

            // Slot 16 behaves like slot 1; only the number embedded in each literal differs.
            if (columnNamesSet.Contains("Covered_FirstName16_"))
            {
                dataObject.Covered_FirstName16_ = row.Field<string>("Covered_FirstName16_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial16_"))
            {
                dataObject.Covered_MiddleInitial16_ = row.Field<string>("Covered_MiddleInitial16_");
            }

            if (columnNamesSet.Contains("Covered_LastName16_"))
            {
                dataObject.Covered_LastName16_ = row.Field<string>("Covered_LastName16_");
            }

            // The plain column is read before _decrypt is used, so a row whose plain
            // Covered_SSN_TIN16_ is filled never reads Covered_SSN_TIN16__enc, even if that column
            // is absent from row.Table.
            if (columnNamesSet.Contains("Covered_SSN_TIN16_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN16_")))
                    {
                        dataObject.Covered_SSN_TIN16_ = row.Field<string>("Covered_SSN_TIN16_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN16_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN16__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN16_ = row.Field<string>("Covered_SSN_TIN16_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB16_"))
            {
                dataObject.Covered_DOB16_ = row.Field<DateTime?>("Covered_DOB16_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months16_"))
            {
                dataObject.Covered_all_12_months16_ = row.Field<bool?>("Covered_all_12_months16_");
            }

            if (columnNamesSet.Contains("Jan16_"))
            {
                dataObject.Jan16_ = row.Field<bool?>("Jan16_");
            }

            if (columnNamesSet.Contains("Feb16_"))
            {
                dataObject.Feb16_ = row.Field<bool?>("Feb16_");
            }

            if (columnNamesSet.Contains("Mar16_"))
            {
                dataObject.Mar16_ = row.Field<bool?>("Mar16_");
            }

            if (columnNamesSet.Contains("Apr16_"))
            {
                dataObject.Apr16_ = row.Field<bool?>("Apr16_");
            }

            if (columnNamesSet.Contains("May16_"))
            {
                dataObject.May16_ = row.Field<bool?>("May16_");
            }

            if (columnNamesSet.Contains("Jun16_"))
            {
                dataObject.Jun16_ = row.Field<bool?>("Jun16_");
            }

            if (columnNamesSet.Contains("Jul16_"))
            {
                dataObject.Jul16_ = row.Field<bool?>("Jul16_");
            }

            if (columnNamesSet.Contains("Aug16_"))
            {
                dataObject.Aug16_ = row.Field<bool?>("Aug16_");
            }

            if (columnNamesSet.Contains("Sep16_"))
            {
                dataObject.Sep16_ = row.Field<bool?>("Sep16_");
            }

            if (columnNamesSet.Contains("Oct16_"))
            {
                dataObject.Oct16_ = row.Field<bool?>("Oct16_");
            }

            if (columnNamesSet.Contains("Nov16_"))
            {
                dataObject.Nov16_ = row.Field<bool?>("Nov16_");
            }

            if (columnNamesSet.Contains("Dec16_"))
            {
                dataObject.Dec16_ = row.Field<bool?>("Dec16_");
            }

            // In slot 17, a false month flag and a null one stay distinct on the object, since
            // each comes directly from Field<bool?>.
            if (columnNamesSet.Contains("Covered_FirstName17_"))
            {
                dataObject.Covered_FirstName17_ = row.Field<string>("Covered_FirstName17_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial17_"))
            {
                dataObject.Covered_MiddleInitial17_ = row.Field<string>("Covered_MiddleInitial17_");
            }

            if (columnNamesSet.Contains("Covered_LastName17_"))
            {
                dataObject.Covered_LastName17_ = row.Field<string>("Covered_LastName17_");
            }

            if (columnNamesSet.Contains("Covered_SSN_TIN17_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN17_")))
                    {
                        dataObject.Covered_SSN_TIN17_ = row.Field<string>("Covered_SSN_TIN17_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN17_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN17__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN17_ = row.Field<string>("Covered_SSN_TIN17_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB17_"))
            {
                dataObject.Covered_DOB17_ = row.Field<DateTime?>("Covered_DOB17_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months17_"))
            {
                dataObject.Covered_all_12_months17_ = row.Field<bool?>("Covered_all_12_months17_");
            }

            if (columnNamesSet.Contains("Jan17_"))
            {
                dataObject.Jan17_ = row.Field<bool?>("Jan17_");
            }

            if (columnNamesSet.Contains("Feb17_"))
            {
                dataObject.Feb17_ = row.Field<bool?>("Feb17_");
            }

            if (columnNamesSet.Contains("Mar17_"))
            {
                dataObject.Mar17_ = row.Field<bool?>("Mar17_");
            }

            if (columnNamesSet.Contains("Apr17_"))
            {
                dataObject.Apr17_ = row.Field<bool?>("Apr17_");
            }

            if (columnNamesSet.Contains("May17_"))
            {
                dataObject.May17_ = row.Field<bool?>("May17_");
            }

            if (columnNamesSet.Contains("Jun17_"))
            {
                dataObject.Jun17_ = row.Field<bool?>("Jun17_");
            }

            if (columnNamesSet.Contains("Jul17_"))
            {
                dataObject.Jul17_ = row.Field<bool?>("Jul17_");
            }

            if (columnNamesSet.Contains("Aug17_"))
            {
                dataObject.Aug17_ = row.Field<bool?>("Aug17_");
            }

            if (columnNamesSet.Contains("Sep17_"))
            {
                dataObject.Sep17_ = row.Field<bool?>("Sep17_");
            }

            if (columnNamesSet.Contains("Oct17_"))
            {
                dataObject.Oct17_ = row.Field<bool?>("Oct17_");
            }

            if (columnNamesSet.Contains("Nov17_"))
            {
                dataObject.Nov17_ = row.Field<bool?>("Nov17_");
            }

            if (columnNamesSet.Contains("Dec17_"))
            {
                dataObject.Dec17_ = row.Field<bool?>("Dec17_");
            }

            // Slot 18 is the last covered slot. Columns for higher slot numbers, if a table had
            // them, are never read here.
            if (columnNamesSet.Contains("Covered_FirstName18_"))
            {
                dataObject.Covered_FirstName18_ = row.Field<string>("Covered_FirstName18_");
            }

            if (columnNamesSet.Contains("Covered_MiddleInitial18_"))
            {
                dataObject.Covered_MiddleInitial18_ = row.Field<string>("Covered_MiddleInitial18_");
            }

            if (columnNamesSet.Contains("Covered_LastName18_"))
            {
                dataObject.Covered_LastName18_ = row.Field<string>("Covered_LastName18_");
            }

            // The final protected block. After it only plain flag reads remain, so _decrypt is not
            // called again past this point.
            if (columnNamesSet.Contains("Covered_SSN_TIN18_"))
            {
                if (_decrypt is not null)
                {
                    if (!string.IsNullOrWhiteSpace(row.Field<string>("Covered_SSN_TIN18_")))
                    {
                        dataObject.Covered_SSN_TIN18_ = row.Field<string>("Covered_SSN_TIN18_");
                    }
                    else
                    {
                        dataObject.Covered_SSN_TIN18_ = _decrypt.Invoke(row.Field<string>("Covered_SSN_TIN18__enc"));
                    }
                }
                else
                {
                    dataObject.Covered_SSN_TIN18_ = row.Field<string>("Covered_SSN_TIN18_");
                }
            }

            if (columnNamesSet.Contains("Covered_DOB18_"))
            {
                dataObject.Covered_DOB18_ = row.Field<DateTime?>("Covered_DOB18_");
            }

            if (columnNamesSet.Contains("Covered_all_12_months18_"))
            {
                dataObject.Covered_all_12_months18_ = row.Field<bool?>("Covered_all_12_months18_");
            }

            if (columnNamesSet.Contains("Jan18_"))
            {
                dataObject.Jan18_ = row.Field<bool?>("Jan18_");
            }

            if (columnNamesSet.Contains("Feb18_"))
            {
                dataObject.Feb18_ = row.Field<bool?>("Feb18_");
            }

            if (columnNamesSet.Contains("Mar18_"))
            {
                dataObject.Mar18_ = row.Field<bool?>("Mar18_");
            }

            if (columnNamesSet.Contains("Apr18_"))
            {
                dataObject.Apr18_ = row.Field<bool?>("Apr18_");
            }

            if (columnNamesSet.Contains("May18_"))
            {
                dataObject.May18_ = row.Field<bool?>("May18_");
            }

            if (columnNamesSet.Contains("Jun18_"))
            {
                dataObject.Jun18_ = row.Field<bool?>("Jun18_");
            }

            if (columnNamesSet.Contains("Jul18_"))
            {
                dataObject.Jul18_ = row.Field<bool?>("Jul18_");
            }

            if (columnNamesSet.Contains("Aug18_"))
            {
                dataObject.Aug18_ = row.Field<bool?>("Aug18_");
            }

            if (columnNamesSet.Contains("Sep18_"))
            {
                dataObject.Sep18_ = row.Field<bool?>("Sep18_");
            }

            if (columnNamesSet.Contains("Oct18_"))
            {
                dataObject.Oct18_ = row.Field<bool?>("Oct18_");
            }

            if (columnNamesSet.Contains("Nov18_"))
            {
                dataObject.Nov18_ = row.Field<bool?>("Nov18_");
            }

            if (columnNamesSet.Contains("Dec18_"))
            {
                dataObject.Dec18_ = row.Field<bool?>("Dec18_");
            }

            // Read as a plain bool? with no link to any other field. DBNull gives null.
            if (columnNamesSet.Contains("Corrected_"))
            {
                dataObject.Corrected_ = row.Field<bool?>("Corrected_");
            }

            // The last block. Nothing here rejects a row where both Corrected_ and Void_ are true;
            // each flag is copied as stored, and then the method returns with dataObject filled.
            if (columnNamesSet.Contains("Void_"))
            {
                dataObject.Void_ = row.Field<bool?>("Void_");
            }

        }
    }
}
