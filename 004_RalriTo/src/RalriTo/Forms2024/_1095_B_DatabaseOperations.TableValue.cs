/*
 * Copies a list of IForm1095B items into an in-memory DataTable whose shape comes from the column
 * list that GetTableParameterColumnNames returns for "Forms2024" and "1095-B_tbl". The work runs
 * in two passes. First the column list sets both the table schema and a lookup set. Then each item
 * is copied field by field, and every field except "Id" is guarded by a lookup in that set. The
 * one field the method reads is the _encrypt delegate, which decides for each tax ID whether the
 * value lands in its plain column or in its "__enc" companion. "Id" is written for every row
 * without a guard, so the column list must contain "Id" whenever the input list has any items.
 */
using FireFormInterfaces;
using FireFormInterfaces.Forms2024;
using System;
using System.Collections.Generic;

namespace RalriTo.Forms2024;

public partial class _1095_B_DatabaseOperations: IDatabaseOperations
{
    /// <summary>
    /// Builds one row per return, with columns taken from the table's parameter list rather than
    /// from the item's properties. An empty list gives a table with every column and no rows.
    /// Columns added without a type hold strings, so every value is stored as its string form, and
    /// nulls are kept as DBNull.
    /// </summary>
    private System.Data.DataTable GetDataIntoTableValue(List<IForm1095B> dataItems)
    {
        // Create table for data
        System.Data.DataTable dt = new();

        // Get the table parameters
        List<string> columnNames = GetTableParameterColumnNames("Forms2024", "1095-B_tbl");

        // Allow checking for contains only
        HashSet<string> columnNameSet = new();

        // Setup columns for table
        foreach (string columnName in columnNames)
        {
            // Columns have no DefaultValue, so any column no block below writes stays DBNull in
            // every row.
            dt.Columns.Add(columnName);
            // The set mirrors the table's columns one for one, so a Contains hit guarantees the
            // indexer below finds that column. Its default string comparer is ordinal and
            // case-sensitive. If the list named a column "void_", the "Void_" check would miss it
            // and the column would stay DBNull, even though the DataRow indexer alone would have
            // found it with a case-insensitive match. A duplicate name never reaches this line,
            // because DataColumnCollection.Add throws DuplicateNameException first and the method
            // ends before any row is built.
            columnNameSet.Add(columnName);
        }

        // Loop through records
        foreach (IForm1095B item in dataItems)
        {
            // Add new row for save
            System.Data.DataRow dr = dt.NewRow();

            // Set data row cells
            dr["Id"] = item.Id;

             // Nullable fields map null to DBNull.Value, so the saved column holds a database NULL
             // rather than an empty string. Every "is not null" block below follows this same
             // rule.
             if (columnNameSet.Contains("Void_"))
            {
                // Void_ is the first of the guarded nullable blocks. A value is boxed into the row
                // and then stored by the string column. A null gives DBNull.Value, so
                // row.IsNull("Void_") is true for that item and false for any item whose Void_
                // holds a value.
                if(item.Void_ is not null)
                {
                    dr["Void_"] = item.Void_;
                }
                else
                {
                    // DBNull.Value is written even though a fresh row from NewRow already holds
                    // DBNull in this column. The branch makes the null case explicit, and it would
                    // also clear the cell if an earlier step had filled it.
                    dr["Void_"] = System.DBNull.Value;
                }
            }

            // Plain text fields are copied as-is with no null mapping, only when the table has the
            // column.
            if (columnNameSet.Contains("Responsible_State_province_"))
            {
               // The value goes in exactly as the item holds it. No trimming, casing or length
               // check happens here, so a state entry with stray spaces reaches the table with
               // those spaces.
               dr["Responsible_State_province_"] = item.Responsible_State_province_; 
            }

            // If the parameter list leaves out "Employer_Name_", the table has no such column and
            // this block is skipped. The employer name is then dropped without any error, so the
            // column list, not the item, decides what is kept.
            if (columnNameSet.Contains("Employer_Name_"))
            {
               dr["Employer_Name_"] = item.Employer_Name_; 
            }

            // Only the plain column is checked here, but both branches also write the "__enc"
            // companion column. The parameter list must contain both names, or the indexer throws
            // ArgumentException.
            if (columnNameSet.Contains("Employer_ID_EIN_"))
            {
               {
                // When an encryptor is set, the plain column is blanked and only the encrypted
                // value is kept. Without one, the value stays in plain form and the companion
                // column is blank. Exactly one of the pair carries the value, which never appears
                // in both.
                if (_encrypt is not null)
                    { 
                      // The plain column is blanked with string.Empty, not DBNull, so
                      // row.IsNull("Employer_ID_EIN_") stays false on encrypted rows. To tell
                      // which side of the pair holds the value, test the companion for an empty
                      // string rather than for NULL. For example, with an encryptor set and an EIN
                      // value E, the row holds "" here and _encrypt(E) in the companion.
                      dr["Employer_ID_EIN_"] = string.Empty; 
                      // The encryptor receives the raw property value, so it has to cope with a
                      // null or empty value itself.
                      dr["Employer_ID_EIN__enc"] = _encrypt(item.Employer_ID_EIN_);
                    }
                else
                    {
                      // With no encryptor, the raw property is copied. This path does no DBNull
                      // mapping of its own, unlike the nullable blocks, so an unset EIN is handed
                      // to the indexer exactly as the property returns it.
                      dr["Employer_ID_EIN_"] = item.Employer_ID_EIN_; 
                      // The companion is still written in plain mode, because both columns exist
                      // in the table, and skipping this line would leave DBNull there. The empty
                      // string gives the pair the same shape in both modes: one side filled and
                      // the other side "".
                      dr["Employer_ID_EIN__enc"] = string.Empty;
                    }
                }
            }

            // The employer's city and state are copied as plain text here. The employer's street,
            // second address line, ZIP and country code are written near the end of the loop, so a
            // change to how employer fields are handled has to touch both places.
            if (columnNameSet.Contains("Employer_City_town_"))
            {
               dr["Employer_City_town_"] = item.Employer_City_town_; 
            }

            // The state field is copied unchanged. Nothing here checks it against a list of codes
            // or converts its case.
            if (columnNameSet.Contains("Employer_State_province_"))
            {
               dr["Employer_State_province_"] = item.Employer_State_province_; 
            }

            // The issuer name is plain text with no null mapping. It appears only if
            // "Issuer_Name_" is in the parameter list.
            if (columnNameSet.Contains("Issuer_Name_"))
            {
               dr["Issuer_Name_"] = item.Issuer_Name_; 
            }

            // Same plain/encrypted pairing as the employer ID. It needs "Issuer_EIN__enc" in the
            // parameter list whenever "Issuer_EIN_" is present.
            if (columnNameSet.Contains("Issuer_EIN_"))
            {
               {
                // _encrypt is read again for each tax ID rather than once per row. That makes 21
                // checks per row when all pairs are present: employer EIN, issuer EIN, SSN_TIN_,
                // and covered persons 1 to 18. All of them see the same delegate only as long as
                // nothing replaces the field while the loop runs.
                if (_encrypt is not null)
                    { 
                      dr["Issuer_EIN_"] = string.Empty; 
                      // The encryptor runs once per item for each tax ID pair that is present. For
                      // example, with two items and all 21 pairs in the parameter list, _encrypt
                      // is called 42 times, twice for this issuer EIN alone.
                      dr["Issuer_EIN__enc"] = _encrypt(item.Issuer_EIN_);
                    }
                else
                    {
                      // Plain mode stores the issuer EIN exactly as the item holds it. The schema
                      // is the same in both modes, so one parameter list serves runs with and
                      // without an encryptor.
                      dr["Issuer_EIN_"] = item.Issuer_EIN_; 
                      dr["Issuer_EIN__enc"] = string.Empty;
                    }
                }
            }

            // Phone numbers are stored as given, with no digits stripped and no formatting added.
            // Two spellings of the same number therefore stay two different values in the table.
            if (columnNameSet.Contains("Issuer_Telephone_"))
            {
               dr["Issuer_Telephone_"] = item.Issuer_Telephone_; 
            }

            // "Issuer_Address_" here and "Issuer_Address2_" near the end are spelled differently
            // from the "_Address_2_" form used for the employer and the responsible person. The
            // lookup is an exact match, so a list that used "Issuer_Address_2_" would leave out
            // the issuer's second address line.
            if (columnNameSet.Contains("Issuer_Address_"))
            {
               dr["Issuer_Address_"] = item.Issuer_Address_; 
            }

            // The issuer's city is plain text. It is copied only when its exact name is in the
            // column set.
            if (columnNameSet.Contains("Issuer_City_town_"))
            {
               dr["Issuer_City_town_"] = item.Issuer_City_town_; 
            }

            // The issuer's state is plain text and is copied unchanged, like the employer and
            // responsible state fields.
            if (columnNameSet.Contains("Issuer_State_province_"))
            {
               dr["Issuer_State_province_"] = item.Issuer_State_province_; 
            }

            // The numbered suffix ties each field to one covered person. For example,
            // Covered_DOB3_, Jan3_ and Covered_all_12_months3_ all belong to the third one. Blocks
            // appear in no fixed order, and each writes its own column, so reordering them does
            // not change the result.
            if (columnNameSet.Contains("Covered_all_12_months1_"))
            {
                // The all-year flag for covered person 1 is copied as its own value. Nothing here
                // derives it from the twelve month fields or checks it against them, so a row can
                // hold a set flag next to months that are DBNull, or the reverse.
                if(item.Covered_all_12_months1_ is not null)
                {
                    dr["Covered_all_12_months1_"] = item.Covered_all_12_months1_;
                }
                else
                {
                    // For example, an item with Covered_all_12_months1_ null and Jan1_ through
                    // Dec1_ all set ends up with DBNull here and values in all twelve month
                    // columns of person 1.
                    dr["Covered_all_12_months1_"] = System.DBNull.Value;
                }
            }

            // Covered person 1's date of birth follows the same null rule as the month fields. No
            // range or format check is made, so whatever the property holds is stored in its
            // string form.
            if (columnNameSet.Contains("Covered_DOB1_"))
            {
                if(item.Covered_DOB1_ is not null)
                {
                    dr["Covered_DOB1_"] = item.Covered_DOB1_;
                }
                else
                {
                    // An unset date of birth stays NULL-like in the row rather than becoming a
                    // placeholder date. row.IsNull("Covered_DOB1_") tells the two cases apart.
                    dr["Covered_DOB1_"] = System.DBNull.Value;
                }
            }

                // Month fields are nullable, and null becomes DBNull rather than false or an empty
                // string, so an unset month stays distinguishable from a set one.
                if (columnNameSet.Contains("Feb1_"))
            {
                // Person 1's months are spread over two places. Feb1_ and Nov1_ are here, and the
                // other ten come after the all-year flags for persons 2 to 6.
                if(item.Feb1_ is not null)
                {
                    dr["Feb1_"] = item.Feb1_;
                }
                else
                {
                    dr["Feb1_"] = System.DBNull.Value;
                }
            }

                // Nov1_ is written well before Oct1_ and Dec1_. To find the November block for
                // person 1, search by name rather than by calendar position.
                if (columnNameSet.Contains("Nov1_"))
            {
                if(item.Nov1_ is not null)
                {
                    dr["Nov1_"] = item.Nov1_;
                }
                else
                {
                    dr["Nov1_"] = System.DBNull.Value;
                }
            }

                // Apr2_ is the only person-2 month written this early. Person 2's other eleven
                // months come after Dec1_.
                if (columnNameSet.Contains("Apr2_"))
            {
                if(item.Apr2_ is not null)
                {
                    dr["Apr2_"] = item.Apr2_;
                }
                else
                {
                    dr["Apr2_"] = System.DBNull.Value;
                }
            }

            // Every covered-person tax ID uses the encrypted pairing and needs its "__enc"
            // companion column. This holds for suffixes 1 through 18.
            if (columnNameSet.Contains("Covered_SSN_TIN3_"))
            {
               {
                // Tax IDs for covered persons appear as 3 and 5 first, then 1, 2, 4 and 6, and
                // then 7 to 18 after all month fields. Each pair is independent, so any subset may
                // be in the parameter list, as long as each plain name that is present also has
                // its companion.
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN3_"] = string.Empty; 
                      // The encrypted value for person 3 comes from the same delegate as the
                      // employer and issuer IDs. Only the raw value is passed, with no field name
                      // or other context, so equal inputs in different fields reach _encrypt in
                      // exactly the same way.
                      dr["Covered_SSN_TIN3__enc"] = _encrypt(item.Covered_SSN_TIN3_);
                    }
                else
                    {
                      // Plain mode keeps person 3's tax ID in readable form in the row. Nothing
                      // here masks or shortens it.
                      dr["Covered_SSN_TIN3_"] = item.Covered_SSN_TIN3_; 
                      dr["Covered_SSN_TIN3__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN5_"))
            {
               {
                // Person 5's tax ID takes the same two-way branch. Its position between persons 3
                // and 1 has no effect on the row.
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN5_"] = string.Empty; 
                      dr["Covered_SSN_TIN5__enc"] = _encrypt(item.Covered_SSN_TIN5_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN5_"] = item.Covered_SSN_TIN5_; 
                      dr["Covered_SSN_TIN5__enc"] = string.Empty;
                    }
                }
            }

             // Corrected_ follows the same nullable rule as Void_. The two are written
             // independently, so a row may carry values in both, and each null maps to DBNull on
             // its own.
             if (columnNameSet.Contains("Corrected_"))
            {
                if(item.Corrected_ is not null)
                {
                    dr["Corrected_"] = item.Corrected_;
                }
                else
                {
                    dr["Corrected_"] = System.DBNull.Value;
                }
            }

            // The middle initial is copied whole. No step here cuts it to one character, so a full
            // middle name in the property is stored in full.
            if (columnNameSet.Contains("Covered_MiddleInitial1_"))
            {
               dr["Covered_MiddleInitial1_"] = item.Covered_MiddleInitial1_; 
            }

            // Covered person 1's tax ID, like those of persons 2, 4 and 6 below, sits between name
            // fields rather than next to its date of birth. The pairing rule is the same wherever
            // the block sits.
            if (columnNameSet.Contains("Covered_SSN_TIN1_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN1_"] = string.Empty; 
                      // For example, with Covered_SSN_TIN1_ = T and an encryptor set, the row gets
                      // "" and _encrypt(T). With no encryptor, it gets T and "".
                      dr["Covered_SSN_TIN1__enc"] = _encrypt(item.Covered_SSN_TIN1_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN1_"] = item.Covered_SSN_TIN1_; 
                      dr["Covered_SSN_TIN1__enc"] = string.Empty;
                    }
                }
            }

            // First and last name of person 1 are plain text with no null mapping. Person 1's
            // middle initial is written just above.
            if (columnNameSet.Contains("Covered_FirstName1_"))
            {
               dr["Covered_FirstName1_"] = item.Covered_FirstName1_; 
            }

            // The last name is copied unchanged, and nothing checks that a first and a last name
            // are both present.
            if (columnNameSet.Contains("Covered_LastName1_"))
            {
               dr["Covered_LastName1_"] = item.Covered_LastName1_; 
            }

            // Only the plain name gates the pair. If the list holds "Covered_SSN_TIN2__enc" but
            // not "Covered_SSN_TIN2_", this block is skipped and the companion stays DBNull in
            // every row.
            if (columnNameSet.Contains("Covered_SSN_TIN2_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN2_"] = string.Empty; 
                      dr["Covered_SSN_TIN2__enc"] = _encrypt(item.Covered_SSN_TIN2_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN2_"] = item.Covered_SSN_TIN2_; 
                      dr["Covered_SSN_TIN2__enc"] = string.Empty;
                    }
                }
            }

            // A parameter list cut down to fewer covered persons, say persons 1 to 4, simply lacks
            // the higher names. The blocks for persons 5 and up are then skipped, and each costs
            // only one set lookup per row.
            if (columnNameSet.Contains("Covered_SSN_TIN4_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN4_"] = string.Empty; 
                      dr["Covered_SSN_TIN4__enc"] = _encrypt(item.Covered_SSN_TIN4_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN4_"] = item.Covered_SSN_TIN4_; 
                      dr["Covered_SSN_TIN4__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN6_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN6_"] = string.Empty; 
                      // If the encryptor throws for person 6, the exception leaves from this line
                      // with the plain column already blanked. The row has not yet been added to
                      // the table, so nothing of this item is kept, and the rows built for earlier
                      // items are lost along with the unreturned table.
                      dr["Covered_SSN_TIN6__enc"] = _encrypt(item.Covered_SSN_TIN6_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN6_"] = item.Covered_SSN_TIN6_; 
                      dr["Covered_SSN_TIN6__enc"] = string.Empty;
                    }
                }
            }

            // Dates of birth for persons 2, 4 and 6 are grouped here. Those for persons 3 and 5
            // sit just before their own month blocks further down.
            if (columnNameSet.Contains("Covered_DOB2_"))
            {
                if(item.Covered_DOB2_ is not null)
                {
                    dr["Covered_DOB2_"] = item.Covered_DOB2_;
                }
                else
                {
                    dr["Covered_DOB2_"] = System.DBNull.Value;
                }
            }

            // Person 4's date of birth uses the same null-to-DBNull rule. It is written here,
            // apart from person 4's middle initial and months.
            if (columnNameSet.Contains("Covered_DOB4_"))
            {
                if(item.Covered_DOB4_ is not null)
                {
                    dr["Covered_DOB4_"] = item.Covered_DOB4_;
                }
                else
                {
                    dr["Covered_DOB4_"] = System.DBNull.Value;
                }
            }

            // Person 6's date of birth is also written early. Person 6's months come much later,
            // after person 5's.
            if (columnNameSet.Contains("Covered_DOB6_"))
            {
                if(item.Covered_DOB6_ is not null)
                {
                    dr["Covered_DOB6_"] = item.Covered_DOB6_;
                }
                else
                {
                    dr["Covered_DOB6_"] = System.DBNull.Value;
                }
            }

            // The all-year flags for persons 2 to 6 are grouped here. Person 1's flag sits near
            // the top, and persons 7 to 18 each have theirs next to their own January field.
            if (columnNameSet.Contains("Covered_all_12_months2_"))
            {
                if(item.Covered_all_12_months2_ is not null)
                {
                    dr["Covered_all_12_months2_"] = item.Covered_all_12_months2_;
                }
                else
                {
                    dr["Covered_all_12_months2_"] = System.DBNull.Value;
                }
            }

            // The flag for person 3 is independent of Jan3_ to Dec3_, which are written further
            // down. Both the flag and the months may hold values in the same row.
            if (columnNameSet.Contains("Covered_all_12_months3_"))
            {
                if(item.Covered_all_12_months3_ is not null)
                {
                    dr["Covered_all_12_months3_"] = item.Covered_all_12_months3_;
                }
                else
                {
                    dr["Covered_all_12_months3_"] = System.DBNull.Value;
                }
            }

            // For example, with three items where only the second has Covered_all_12_months4_ set,
            // this column holds DBNull, the stored value and DBNull, in that row order.
            if (columnNameSet.Contains("Covered_all_12_months4_"))
            {
                if(item.Covered_all_12_months4_ is not null)
                {
                    dr["Covered_all_12_months4_"] = item.Covered_all_12_months4_;
                }
                else
                {
                    dr["Covered_all_12_months4_"] = System.DBNull.Value;
                }
            }

            // Person 5's flag follows the same rule. It has no link to person 5's date of birth or
            // months.
            if (columnNameSet.Contains("Covered_all_12_months5_"))
            {
                if(item.Covered_all_12_months5_ is not null)
                {
                    dr["Covered_all_12_months5_"] = item.Covered_all_12_months5_;
                }
                else
                {
                    dr["Covered_all_12_months5_"] = System.DBNull.Value;
                }
            }

            // Person 6's flag closes this group. After it come the remaining ten months of person
            // 1.
            if (columnNameSet.Contains("Covered_all_12_months6_"))
            {
                if(item.Covered_all_12_months6_ is not null)
                {
                    dr["Covered_all_12_months6_"] = item.Covered_all_12_months6_;
                }
                else
                {
                    dr["Covered_all_12_months6_"] = System.DBNull.Value;
                }
            }

                // Jan1_ starts the run of person 1's other ten months: January, March to October,
                // and December. Together with Feb1_ and Nov1_ above, all twelve months of person 1
                // are covered.
                if (columnNameSet.Contains("Jan1_"))
            {
                if(item.Jan1_ is not null)
                {
                    dr["Jan1_"] = item.Jan1_;
                }
                else
                {
                    dr["Jan1_"] = System.DBNull.Value;
                }
            }

                // Each month block reads its property twice, once to test for null and once to
                // write the value. The value written is the non-null one just tested.
                if (columnNameSet.Contains("Mar1_"))
            {
                if(item.Mar1_ is not null)
                {
                    dr["Mar1_"] = item.Mar1_;
                }
                else
                {
                    dr["Mar1_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr1_"))
            {
                if(item.Apr1_ is not null)
                {
                    dr["Apr1_"] = item.Apr1_;
                }
                else
                {
                    dr["Apr1_"] = System.DBNull.Value;
                }
            }

                // May1_ falls between Apr1_ and Jun1_ in calendar order. Person 1's only months
                // out of order are February and November.
                if (columnNameSet.Contains("May1_"))
            {
                if(item.May1_ is not null)
                {
                    dr["May1_"] = item.May1_;
                }
                else
                {
                    dr["May1_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun1_"))
            {
                if(item.Jun1_ is not null)
                {
                    dr["Jun1_"] = item.Jun1_;
                }
                else
                {
                    dr["Jun1_"] = System.DBNull.Value;
                }
            }

                // The July column for person 1 is checked and written like every other month. A
                // null here does not affect the all-year flag for person 1.
                if (columnNameSet.Contains("Jul1_"))
            {
                if(item.Jul1_ is not null)
                {
                    dr["Jul1_"] = item.Jul1_;
                }
                else
                {
                    dr["Jul1_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug1_"))
            {
                if(item.Aug1_ is not null)
                {
                    dr["Aug1_"] = item.Aug1_;
                }
                else
                {
                    dr["Aug1_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep1_"))
            {
                if(item.Sep1_ is not null)
                {
                    dr["Sep1_"] = item.Sep1_;
                }
                else
                {
                    dr["Sep1_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct1_"))
            {
                if(item.Oct1_ is not null)
                {
                    dr["Oct1_"] = item.Oct1_;
                }
                else
                {
                    dr["Oct1_"] = System.DBNull.Value;
                }
            }

                // Dec1_ ends person 1's months. Person 2's Feb2_ and Nov2_ come next, the same
                // February and November split used for person 1.
                if (columnNameSet.Contains("Dec1_"))
            {
                if(item.Dec1_ is not null)
                {
                    dr["Dec1_"] = item.Dec1_;
                }
                else
                {
                    dr["Dec1_"] = System.DBNull.Value;
                }
            }

                // Feb2_ is written ahead of Jan2_. Position has no meaning here, since each block
                // writes only its own named cell.
                if (columnNameSet.Contains("Feb2_"))
            {
                if(item.Feb2_ is not null)
                {
                    dr["Feb2_"] = item.Feb2_;
                }
                else
                {
                    dr["Feb2_"] = System.DBNull.Value;
                }
            }

                // Nov2_ is also written ahead of the main run for person 2. Together with Apr2_
                // near the top, that makes three person-2 months outside this run.
                if (columnNameSet.Contains("Nov2_"))
            {
                if(item.Nov2_ is not null)
                {
                    dr["Nov2_"] = item.Nov2_;
                }
                else
                {
                    dr["Nov2_"] = System.DBNull.Value;
                }
            }

                // The run from Jan2_ to Dec2_ here leaves out Feb2_, Nov2_ and Apr2_, which are
                // written earlier. That leaves nine of person 2's months in this run.
                if (columnNameSet.Contains("Jan2_"))
            {
                if(item.Jan2_ is not null)
                {
                    dr["Jan2_"] = item.Jan2_;
                }
                else
                {
                    dr["Jan2_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar2_"))
            {
                if(item.Mar2_ is not null)
                {
                    dr["Mar2_"] = item.Mar2_;
                }
                else
                {
                    dr["Mar2_"] = System.DBNull.Value;
                }
            }

                // May2_ follows Mar2_ directly because Apr2_ was written near the top. Looking
                // person 2's months up by name finds all twelve.
                if (columnNameSet.Contains("May2_"))
            {
                if(item.May2_ is not null)
                {
                    dr["May2_"] = item.May2_;
                }
                else
                {
                    dr["May2_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun2_"))
            {
                if(item.Jun2_ is not null)
                {
                    dr["Jun2_"] = item.Jun2_;
                }
                else
                {
                    dr["Jun2_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul2_"))
            {
                if(item.Jul2_ is not null)
                {
                    dr["Jul2_"] = item.Jul2_;
                }
                else
                {
                    dr["Jul2_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug2_"))
            {
                if(item.Aug2_ is not null)
                {
                    dr["Aug2_"] = item.Aug2_;
                }
                else
                {
                    dr["Aug2_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep2_"))
            {
                if(item.Sep2_ is not null)
                {
                    dr["Sep2_"] = item.Sep2_;
                }
                else
                {
                    dr["Sep2_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct2_"))
            {
                if(item.Oct2_ is not null)
                {
                    dr["Oct2_"] = item.Oct2_;
                }
                else
                {
                    dr["Oct2_"] = System.DBNull.Value;
                }
            }

                // Dec2_ closes person 2's months. Person 2's date of birth, tax ID and all-year
                // flag are written in other places.
                if (columnNameSet.Contains("Dec2_"))
            {
                if(item.Dec2_ is not null)
                {
                    dr["Dec2_"] = item.Dec2_;
                }
                else
                {
                    dr["Dec2_"] = System.DBNull.Value;
                }
            }

            // Only the middle initials for persons 2 and 3 appear here. Their first and last names
            // are written much later, after person 6's months.
            if (columnNameSet.Contains("Covered_MiddleInitial2_"))
            {
               dr["Covered_MiddleInitial2_"] = item.Covered_MiddleInitial2_; 
            }

            // Person 3's middle initial is copied whole, like every middle initial field.
            if (columnNameSet.Contains("Covered_MiddleInitial3_"))
            {
               dr["Covered_MiddleInitial3_"] = item.Covered_MiddleInitial3_; 
            }

            // Person 3's date of birth opens a block that then lists all twelve of person 3's
            // months, starting with Mar3_ and Apr3_. Jan3_ is the fifth month written.
            if (columnNameSet.Contains("Covered_DOB3_"))
            {
                if(item.Covered_DOB3_ is not null)
                {
                    dr["Covered_DOB3_"] = item.Covered_DOB3_;
                }
                else
                {
                    dr["Covered_DOB3_"] = System.DBNull.Value;
                }
            }

                // Person 3's months begin in March, not January. The order only matters to someone
                // reading the code.
                if (columnNameSet.Contains("Mar3_"))
            {
                if(item.Mar3_ is not null)
                {
                    dr["Mar3_"] = item.Mar3_;
                }
                else
                {
                    dr["Mar3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr3_"))
            {
                if(item.Apr3_ is not null)
                {
                    dr["Apr3_"] = item.Apr3_;
                }
                else
                {
                    dr["Apr3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb3_"))
            {
                if(item.Feb3_ is not null)
                {
                    dr["Feb3_"] = item.Feb3_;
                }
                else
                {
                    dr["Feb3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov3_"))
            {
                if(item.Nov3_ is not null)
                {
                    dr["Nov3_"] = item.Nov3_;
                }
                else
                {
                    dr["Nov3_"] = System.DBNull.Value;
                }
            }

                // Jan3_ comes after Nov3_ here. Like every month field, a null maps to DBNull and
                // anything else is stored as its string form.
                if (columnNameSet.Contains("Jan3_"))
            {
                if(item.Jan3_ is not null)
                {
                    dr["Jan3_"] = item.Jan3_;
                }
                else
                {
                    dr["Jan3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May3_"))
            {
                if(item.May3_ is not null)
                {
                    dr["May3_"] = item.May3_;
                }
                else
                {
                    dr["May3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun3_"))
            {
                if(item.Jun3_ is not null)
                {
                    dr["Jun3_"] = item.Jun3_;
                }
                else
                {
                    dr["Jun3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul3_"))
            {
                if(item.Jul3_ is not null)
                {
                    dr["Jul3_"] = item.Jul3_;
                }
                else
                {
                    dr["Jul3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug3_"))
            {
                if(item.Aug3_ is not null)
                {
                    dr["Aug3_"] = item.Aug3_;
                }
                else
                {
                    dr["Aug3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep3_"))
            {
                if(item.Sep3_ is not null)
                {
                    dr["Sep3_"] = item.Sep3_;
                }
                else
                {
                    dr["Sep3_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct3_"))
            {
                if(item.Oct3_ is not null)
                {
                    dr["Oct3_"] = item.Oct3_;
                }
                else
                {
                    dr["Oct3_"] = System.DBNull.Value;
                }
            }

                // Dec3_ ends person 3's twelve months. Person 4's block starts next with its
                // middle initial.
                if (columnNameSet.Contains("Dec3_"))
            {
                if(item.Dec3_ is not null)
                {
                    dr["Dec3_"] = item.Dec3_;
                }
                else
                {
                    dr["Dec3_"] = System.DBNull.Value;
                }
            }

            // Person 4's block opens with its middle initial. Unlike persons 3 and 5, it has no
            // date of birth here, because Covered_DOB4_ is written earlier with persons 2 and 6.
            if (columnNameSet.Contains("Covered_MiddleInitial4_"))
            {
               dr["Covered_MiddleInitial4_"] = item.Covered_MiddleInitial4_; 
            }

                // Person 4's months follow the same March-first order as person 3's: Mar, Apr,
                // Feb, Nov, Jan, and then May to Dec without November.
                if (columnNameSet.Contains("Mar4_"))
            {
                if(item.Mar4_ is not null)
                {
                    dr["Mar4_"] = item.Mar4_;
                }
                else
                {
                    dr["Mar4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr4_"))
            {
                if(item.Apr4_ is not null)
                {
                    dr["Apr4_"] = item.Apr4_;
                }
                else
                {
                    dr["Apr4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb4_"))
            {
                if(item.Feb4_ is not null)
                {
                    dr["Feb4_"] = item.Feb4_;
                }
                else
                {
                    dr["Feb4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov4_"))
            {
                if(item.Nov4_ is not null)
                {
                    dr["Nov4_"] = item.Nov4_;
                }
                else
                {
                    dr["Nov4_"] = System.DBNull.Value;
                }
            }

                // Jan4_ comes fifth among person 4's months. An unset January gives DBNull, which
                // is kept apart from any stored value.
                if (columnNameSet.Contains("Jan4_"))
            {
                if(item.Jan4_ is not null)
                {
                    dr["Jan4_"] = item.Jan4_;
                }
                else
                {
                    dr["Jan4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May4_"))
            {
                if(item.May4_ is not null)
                {
                    dr["May4_"] = item.May4_;
                }
                else
                {
                    dr["May4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun4_"))
            {
                if(item.Jun4_ is not null)
                {
                    dr["Jun4_"] = item.Jun4_;
                }
                else
                {
                    dr["Jun4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul4_"))
            {
                if(item.Jul4_ is not null)
                {
                    dr["Jul4_"] = item.Jul4_;
                }
                else
                {
                    dr["Jul4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug4_"))
            {
                if(item.Aug4_ is not null)
                {
                    dr["Aug4_"] = item.Aug4_;
                }
                else
                {
                    dr["Aug4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep4_"))
            {
                if(item.Sep4_ is not null)
                {
                    dr["Sep4_"] = item.Sep4_;
                }
                else
                {
                    dr["Sep4_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct4_"))
            {
                if(item.Oct4_ is not null)
                {
                    dr["Oct4_"] = item.Oct4_;
                }
                else
                {
                    dr["Oct4_"] = System.DBNull.Value;
                }
            }

                // Dec4_ ends person 4's months. Person 5's middle initial and date of birth
                // follow.
                if (columnNameSet.Contains("Dec4_"))
            {
                if(item.Dec4_ is not null)
                {
                    dr["Dec4_"] = item.Dec4_;
                }
                else
                {
                    dr["Dec4_"] = System.DBNull.Value;
                }
            }

            // Person 5's middle initial opens its block. Person 5's first and last names come
            // later, with those of persons 2 to 6.
            if (columnNameSet.Contains("Covered_MiddleInitial5_"))
            {
               dr["Covered_MiddleInitial5_"] = item.Covered_MiddleInitial5_; 
            }

            // Person 5's date of birth is written just before person 5's months. The null rule is
            // the same as for every date of birth.
            if (columnNameSet.Contains("Covered_DOB5_"))
            {
                if(item.Covered_DOB5_ is not null)
                {
                    dr["Covered_DOB5_"] = item.Covered_DOB5_;
                }
                else
                {
                    dr["Covered_DOB5_"] = System.DBNull.Value;
                }
            }

                // Person 5's months use the same March-first order as persons 3 and 4. All twelve
                // are present.
                if (columnNameSet.Contains("Mar5_"))
            {
                if(item.Mar5_ is not null)
                {
                    dr["Mar5_"] = item.Mar5_;
                }
                else
                {
                    dr["Mar5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr5_"))
            {
                if(item.Apr5_ is not null)
                {
                    dr["Apr5_"] = item.Apr5_;
                }
                else
                {
                    dr["Apr5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb5_"))
            {
                if(item.Feb5_ is not null)
                {
                    dr["Feb5_"] = item.Feb5_;
                }
                else
                {
                    dr["Feb5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov5_"))
            {
                if(item.Nov5_ is not null)
                {
                    dr["Nov5_"] = item.Nov5_;
                }
                else
                {
                    dr["Nov5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jan5_"))
            {
                if(item.Jan5_ is not null)
                {
                    dr["Jan5_"] = item.Jan5_;
                }
                else
                {
                    dr["Jan5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May5_"))
            {
                if(item.May5_ is not null)
                {
                    dr["May5_"] = item.May5_;
                }
                else
                {
                    dr["May5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun5_"))
            {
                if(item.Jun5_ is not null)
                {
                    dr["Jun5_"] = item.Jun5_;
                }
                else
                {
                    dr["Jun5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul5_"))
            {
                if(item.Jul5_ is not null)
                {
                    dr["Jul5_"] = item.Jul5_;
                }
                else
                {
                    dr["Jul5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug5_"))
            {
                if(item.Aug5_ is not null)
                {
                    dr["Aug5_"] = item.Aug5_;
                }
                else
                {
                    dr["Aug5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep5_"))
            {
                if(item.Sep5_ is not null)
                {
                    dr["Sep5_"] = item.Sep5_;
                }
                else
                {
                    dr["Sep5_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct5_"))
            {
                if(item.Oct5_ is not null)
                {
                    dr["Oct5_"] = item.Oct5_;
                }
                else
                {
                    dr["Oct5_"] = System.DBNull.Value;
                }
            }

                // Dec5_ ends person 5's months. Person 6's months start right after it, with no
                // name or date field in front.
                if (columnNameSet.Contains("Dec5_"))
            {
                if(item.Dec5_ is not null)
                {
                    dr["Dec5_"] = item.Dec5_;
                }
                else
                {
                    dr["Dec5_"] = System.DBNull.Value;
                }
            }

                // Person 6's months start here. Person 6's middle initial is written after all the
                // name fields, and person 6's date of birth is written earlier, with persons 2 and
                // 4.
                if (columnNameSet.Contains("Mar6_"))
            {
                if(item.Mar6_ is not null)
                {
                    dr["Mar6_"] = item.Mar6_;
                }
                else
                {
                    dr["Mar6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr6_"))
            {
                if(item.Apr6_ is not null)
                {
                    dr["Apr6_"] = item.Apr6_;
                }
                else
                {
                    dr["Apr6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb6_"))
            {
                if(item.Feb6_ is not null)
                {
                    dr["Feb6_"] = item.Feb6_;
                }
                else
                {
                    dr["Feb6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov6_"))
            {
                if(item.Nov6_ is not null)
                {
                    dr["Nov6_"] = item.Nov6_;
                }
                else
                {
                    dr["Nov6_"] = System.DBNull.Value;
                }
            }

                // Jan6_ is checked by name like every other month. If it is missing from the
                // column list, person 6's January is not stored, and no error is raised.
                if (columnNameSet.Contains("Jan6_"))
            {
                if(item.Jan6_ is not null)
                {
                    dr["Jan6_"] = item.Jan6_;
                }
                else
                {
                    dr["Jan6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May6_"))
            {
                if(item.May6_ is not null)
                {
                    dr["May6_"] = item.May6_;
                }
                else
                {
                    dr["May6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun6_"))
            {
                if(item.Jun6_ is not null)
                {
                    dr["Jun6_"] = item.Jun6_;
                }
                else
                {
                    dr["Jun6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul6_"))
            {
                if(item.Jul6_ is not null)
                {
                    dr["Jul6_"] = item.Jul6_;
                }
                else
                {
                    dr["Jul6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug6_"))
            {
                if(item.Aug6_ is not null)
                {
                    dr["Aug6_"] = item.Aug6_;
                }
                else
                {
                    dr["Aug6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep6_"))
            {
                if(item.Sep6_ is not null)
                {
                    dr["Sep6_"] = item.Sep6_;
                }
                else
                {
                    dr["Sep6_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct6_"))
            {
                if(item.Oct6_ is not null)
                {
                    dr["Oct6_"] = item.Oct6_;
                }
                else
                {
                    dr["Oct6_"] = System.DBNull.Value;
                }
            }

                // Dec6_ is the last month for persons 1 to 6. First and last names for persons 2
                // to 6 come next.
                if (columnNameSet.Contains("Dec6_"))
            {
                if(item.Dec6_ is not null)
                {
                    dr["Dec6_"] = item.Dec6_;
                }
                else
                {
                    dr["Dec6_"] = System.DBNull.Value;
                }
            }

            // First and last names for persons 2 to 6 are written together here. Persons 4 and 5
            // write the last name before the first, which only matters to someone reading the
            // code.
            if (columnNameSet.Contains("Covered_FirstName2_"))
            {
               dr["Covered_FirstName2_"] = item.Covered_FirstName2_; 
            }

            if (columnNameSet.Contains("Covered_LastName2_"))
            {
               dr["Covered_LastName2_"] = item.Covered_LastName2_; 
            }

            if (columnNameSet.Contains("Covered_FirstName3_"))
            {
               dr["Covered_FirstName3_"] = item.Covered_FirstName3_; 
            }

            if (columnNameSet.Contains("Covered_LastName3_"))
            {
               dr["Covered_LastName3_"] = item.Covered_LastName3_; 
            }

            // Person 4's last name comes before the first name. Both are plain text with no null
            // mapping.
            if (columnNameSet.Contains("Covered_LastName4_"))
            {
               dr["Covered_LastName4_"] = item.Covered_LastName4_; 
            }

            if (columnNameSet.Contains("Covered_FirstName4_"))
            {
               dr["Covered_FirstName4_"] = item.Covered_FirstName4_; 
            }

            if (columnNameSet.Contains("Covered_LastName5_"))
            {
               dr["Covered_LastName5_"] = item.Covered_LastName5_; 
            }

            if (columnNameSet.Contains("Covered_FirstName5_"))
            {
               dr["Covered_FirstName5_"] = item.Covered_FirstName5_; 
            }

            if (columnNameSet.Contains("Covered_FirstName6_"))
            {
               dr["Covered_FirstName6_"] = item.Covered_FirstName6_; 
            }

            if (columnNameSet.Contains("Covered_LastName6_"))
            {
               dr["Covered_LastName6_"] = item.Covered_LastName6_; 
            }

            // Person 6's middle initial is written after all the name pairs, away from those of
            // persons 2 to 5.
            if (columnNameSet.Contains("Covered_MiddleInitial6_"))
            {
               dr["Covered_MiddleInitial6_"] = item.Covered_MiddleInitial6_; 
            }

            // First_name_, Middle_name_ and Last_name_ have no number in their names, so they
            // belong to no covered person. With SSN_TIN_ and Date_of_birth_, they form a separate
            // set of name, tax ID and date of birth.
            if (columnNameSet.Contains("First_name_"))
            {
               dr["First_name_"] = item.First_name_; 
            }

            // Middle_name_ is a full name field, not an initial, and it is copied unchanged.
            if (columnNameSet.Contains("Middle_name_"))
            {
               dr["Middle_name_"] = item.Middle_name_; 
            }

            // Last_name_ is plain text. Suffix_, written at the very end, is kept in its own
            // column rather than appended to this name.
            if (columnNameSet.Contains("Last_name_"))
            {
               dr["Last_name_"] = item.Last_name_; 
            }

            // The responsible person's own tax ID follows the same pairing and needs
            // "SSN_TIN__enc" whenever "SSN_TIN_" is a parameter.
            if (columnNameSet.Contains("SSN_TIN_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["SSN_TIN_"] = string.Empty; 
                      // Every companion name is the plain name with "_enc" added after its
                      // trailing underscore. For example, "SSN_TIN_" + "_enc" gives
                      // "SSN_TIN__enc", and "Covered_SSN_TIN3_" gives "Covered_SSN_TIN3__enc".
                      // That is why every companion has a double underscore.
                      dr["SSN_TIN__enc"] = _encrypt(item.SSN_TIN_);
                    }
                else
                    {
                      // In plain mode, the responsible person's tax ID is stored unencrypted,
                      // exactly as the item holds it.
                      dr["SSN_TIN_"] = item.SSN_TIN_; 
                      dr["SSN_TIN__enc"] = string.Empty;
                    }
                }
            }

                // A null date of birth is stored as DBNull, not as a default date.
                if (columnNameSet.Contains("Date_of_birth_"))
            {
                if(item.Date_of_birth_ is not null)
                {
                    dr["Date_of_birth_"] = item.Date_of_birth_;
                }
                else
                {
                    dr["Date_of_birth_"] = System.DBNull.Value;
                }
            }

                // Person 7 writes the all-year flag before Jan7_. Persons 8 to 18 write their
                // January field first.
                if (columnNameSet.Contains("Covered_all_12_months7_"))
            {
                if(item.Covered_all_12_months7_ is not null)
                {
                    dr["Covered_all_12_months7_"] = item.Covered_all_12_months7_;
                }
                else
                {
                    dr["Covered_all_12_months7_"] = System.DBNull.Value;
                }
            }

                // Persons 7, 8 and 9 list their months from January to December in calendar order.
                // From person 10 on, May and sometimes other months are moved later.
                if (columnNameSet.Contains("Jan7_"))
            {
                if(item.Jan7_ is not null)
                {
                    dr["Jan7_"] = item.Jan7_;
                }
                else
                {
                    dr["Jan7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb7_"))
            {
                if(item.Feb7_ is not null)
                {
                    dr["Feb7_"] = item.Feb7_;
                }
                else
                {
                    dr["Feb7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar7_"))
            {
                if(item.Mar7_ is not null)
                {
                    dr["Mar7_"] = item.Mar7_;
                }
                else
                {
                    dr["Mar7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr7_"))
            {
                if(item.Apr7_ is not null)
                {
                    dr["Apr7_"] = item.Apr7_;
                }
                else
                {
                    dr["Apr7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May7_"))
            {
                if(item.May7_ is not null)
                {
                    dr["May7_"] = item.May7_;
                }
                else
                {
                    dr["May7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun7_"))
            {
                if(item.Jun7_ is not null)
                {
                    dr["Jun7_"] = item.Jun7_;
                }
                else
                {
                    dr["Jun7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul7_"))
            {
                if(item.Jul7_ is not null)
                {
                    dr["Jul7_"] = item.Jul7_;
                }
                else
                {
                    dr["Jul7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug7_"))
            {
                if(item.Aug7_ is not null)
                {
                    dr["Aug7_"] = item.Aug7_;
                }
                else
                {
                    dr["Aug7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep7_"))
            {
                if(item.Sep7_ is not null)
                {
                    dr["Sep7_"] = item.Sep7_;
                }
                else
                {
                    dr["Sep7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct7_"))
            {
                if(item.Oct7_ is not null)
                {
                    dr["Oct7_"] = item.Oct7_;
                }
                else
                {
                    dr["Oct7_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov7_"))
            {
                if(item.Nov7_ is not null)
                {
                    dr["Nov7_"] = item.Nov7_;
                }
                else
                {
                    dr["Nov7_"] = System.DBNull.Value;
                }
            }

                // Dec7_ ends person 7's months. Person 7's date of birth, tax ID and names are
                // written after all persons' months.
                if (columnNameSet.Contains("Dec7_"))
            {
                if(item.Dec7_ is not null)
                {
                    dr["Dec7_"] = item.Dec7_;
                }
                else
                {
                    dr["Dec7_"] = System.DBNull.Value;
                }
            }

                // Jan8_ comes before person 8's all-year flag, the reverse of person 7. Every
                // person from 8 to 18 keeps this January-first order.
                if (columnNameSet.Contains("Jan8_"))
            {
                if(item.Jan8_ is not null)
                {
                    dr["Jan8_"] = item.Jan8_;
                }
                else
                {
                    dr["Jan8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months8_"))
            {
                if(item.Covered_all_12_months8_ is not null)
                {
                    dr["Covered_all_12_months8_"] = item.Covered_all_12_months8_;
                }
                else
                {
                    dr["Covered_all_12_months8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb8_"))
            {
                if(item.Feb8_ is not null)
                {
                    dr["Feb8_"] = item.Feb8_;
                }
                else
                {
                    dr["Feb8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar8_"))
            {
                if(item.Mar8_ is not null)
                {
                    dr["Mar8_"] = item.Mar8_;
                }
                else
                {
                    dr["Mar8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr8_"))
            {
                if(item.Apr8_ is not null)
                {
                    dr["Apr8_"] = item.Apr8_;
                }
                else
                {
                    dr["Apr8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May8_"))
            {
                if(item.May8_ is not null)
                {
                    dr["May8_"] = item.May8_;
                }
                else
                {
                    dr["May8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun8_"))
            {
                if(item.Jun8_ is not null)
                {
                    dr["Jun8_"] = item.Jun8_;
                }
                else
                {
                    dr["Jun8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul8_"))
            {
                if(item.Jul8_ is not null)
                {
                    dr["Jul8_"] = item.Jul8_;
                }
                else
                {
                    dr["Jul8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug8_"))
            {
                if(item.Aug8_ is not null)
                {
                    dr["Aug8_"] = item.Aug8_;
                }
                else
                {
                    dr["Aug8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep8_"))
            {
                if(item.Sep8_ is not null)
                {
                    dr["Sep8_"] = item.Sep8_;
                }
                else
                {
                    dr["Sep8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct8_"))
            {
                if(item.Oct8_ is not null)
                {
                    dr["Oct8_"] = item.Oct8_;
                }
                else
                {
                    dr["Oct8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov8_"))
            {
                if(item.Nov8_ is not null)
                {
                    dr["Nov8_"] = item.Nov8_;
                }
                else
                {
                    dr["Nov8_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec8_"))
            {
                if(item.Dec8_ is not null)
                {
                    dr["Dec8_"] = item.Dec8_;
                }
                else
                {
                    dr["Dec8_"] = System.DBNull.Value;
                }
            }

                // Jan9_ opens person 9's run, which has the same layout as person 8's: January,
                // the flag, and then February to December in calendar order.
                if (columnNameSet.Contains("Jan9_"))
            {
                if(item.Jan9_ is not null)
                {
                    dr["Jan9_"] = item.Jan9_;
                }
                else
                {
                    dr["Jan9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months9_"))
            {
                if(item.Covered_all_12_months9_ is not null)
                {
                    dr["Covered_all_12_months9_"] = item.Covered_all_12_months9_;
                }
                else
                {
                    dr["Covered_all_12_months9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb9_"))
            {
                if(item.Feb9_ is not null)
                {
                    dr["Feb9_"] = item.Feb9_;
                }
                else
                {
                    dr["Feb9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar9_"))
            {
                if(item.Mar9_ is not null)
                {
                    dr["Mar9_"] = item.Mar9_;
                }
                else
                {
                    dr["Mar9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr9_"))
            {
                if(item.Apr9_ is not null)
                {
                    dr["Apr9_"] = item.Apr9_;
                }
                else
                {
                    dr["Apr9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May9_"))
            {
                if(item.May9_ is not null)
                {
                    dr["May9_"] = item.May9_;
                }
                else
                {
                    dr["May9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun9_"))
            {
                if(item.Jun9_ is not null)
                {
                    dr["Jun9_"] = item.Jun9_;
                }
                else
                {
                    dr["Jun9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul9_"))
            {
                if(item.Jul9_ is not null)
                {
                    dr["Jul9_"] = item.Jul9_;
                }
                else
                {
                    dr["Jul9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug9_"))
            {
                if(item.Aug9_ is not null)
                {
                    dr["Aug9_"] = item.Aug9_;
                }
                else
                {
                    dr["Aug9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep9_"))
            {
                if(item.Sep9_ is not null)
                {
                    dr["Sep9_"] = item.Sep9_;
                }
                else
                {
                    dr["Sep9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct9_"))
            {
                if(item.Oct9_ is not null)
                {
                    dr["Oct9_"] = item.Oct9_;
                }
                else
                {
                    dr["Oct9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov9_"))
            {
                if(item.Nov9_ is not null)
                {
                    dr["Nov9_"] = item.Nov9_;
                }
                else
                {
                    dr["Nov9_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec9_"))
            {
                if(item.Dec9_ is not null)
                {
                    dr["Dec9_"] = item.Dec9_;
                }
                else
                {
                    dr["Dec9_"] = System.DBNull.Value;
                }
            }

                // Jan10_ opens person 10's run, which is the first of the runs that move May out
                // of calendar order.
                if (columnNameSet.Contains("Jan10_"))
            {
                if(item.Jan10_ is not null)
                {
                    dr["Jan10_"] = item.Jan10_;
                }
                else
                {
                    dr["Jan10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months10_"))
            {
                if(item.Covered_all_12_months10_ is not null)
                {
                    dr["Covered_all_12_months10_"] = item.Covered_all_12_months10_;
                }
                else
                {
                    dr["Covered_all_12_months10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb10_"))
            {
                if(item.Feb10_ is not null)
                {
                    dr["Feb10_"] = item.Feb10_;
                }
                else
                {
                    dr["Feb10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar10_"))
            {
                if(item.Mar10_ is not null)
                {
                    dr["Mar10_"] = item.Mar10_;
                }
                else
                {
                    dr["Mar10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr10_"))
            {
                if(item.Apr10_ is not null)
                {
                    dr["Apr10_"] = item.Apr10_;
                }
                else
                {
                    dr["Apr10_"] = System.DBNull.Value;
                }
            }

                // Person 10's months skip May here. The run goes from Apr10_ to Jun10_, and May10_
                // is written later among person 11's fields.
                if (columnNameSet.Contains("Jun10_"))
            {
                if(item.Jun10_ is not null)
                {
                    dr["Jun10_"] = item.Jun10_;
                }
                else
                {
                    dr["Jun10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul10_"))
            {
                if(item.Jul10_ is not null)
                {
                    dr["Jul10_"] = item.Jul10_;
                }
                else
                {
                    dr["Jul10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug10_"))
            {
                if(item.Aug10_ is not null)
                {
                    dr["Aug10_"] = item.Aug10_;
                }
                else
                {
                    dr["Aug10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep10_"))
            {
                if(item.Sep10_ is not null)
                {
                    dr["Sep10_"] = item.Sep10_;
                }
                else
                {
                    dr["Sep10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct10_"))
            {
                if(item.Oct10_ is not null)
                {
                    dr["Oct10_"] = item.Oct10_;
                }
                else
                {
                    dr["Oct10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov10_"))
            {
                if(item.Nov10_ is not null)
                {
                    dr["Nov10_"] = item.Nov10_;
                }
                else
                {
                    dr["Nov10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec10_"))
            {
                if(item.Dec10_ is not null)
                {
                    dr["Dec10_"] = item.Dec10_;
                }
                else
                {
                    dr["Dec10_"] = System.DBNull.Value;
                }
            }

                // Jan11_ opens person 11's run. Person 11's May is written at the end of its own
                // run.
                if (columnNameSet.Contains("Jan11_"))
            {
                if(item.Jan11_ is not null)
                {
                    dr["Jan11_"] = item.Jan11_;
                }
                else
                {
                    dr["Jan11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months11_"))
            {
                if(item.Covered_all_12_months11_ is not null)
                {
                    dr["Covered_all_12_months11_"] = item.Covered_all_12_months11_;
                }
                else
                {
                    dr["Covered_all_12_months11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb11_"))
            {
                if(item.Feb11_ is not null)
                {
                    dr["Feb11_"] = item.Feb11_;
                }
                else
                {
                    dr["Feb11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar11_"))
            {
                if(item.Mar11_ is not null)
                {
                    dr["Mar11_"] = item.Mar11_;
                }
                else
                {
                    dr["Mar11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr11_"))
            {
                if(item.Apr11_ is not null)
                {
                    dr["Apr11_"] = item.Apr11_;
                }
                else
                {
                    // Apr11_ is followed by Jun11_ after the May10_ block. Person 11's own May
                    // comes after Dec11_.
                    dr["Apr11_"] = System.DBNull.Value;
                }
            }

                // Month blocks are not grouped strictly by suffix. For example, May10_ sits among
                // the suffix-11 fields, so look a field up by its name, not by its position.
                if (columnNameSet.Contains("May10_"))
            {
                if(item.May10_ is not null)
                {
                    dr["May10_"] = item.May10_;
                }
                else
                {
                    dr["May10_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun11_"))
            {
                if(item.Jun11_ is not null)
                {
                    dr["Jun11_"] = item.Jun11_;
                }
                else
                {
                    dr["Jun11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul11_"))
            {
                if(item.Jul11_ is not null)
                {
                    dr["Jul11_"] = item.Jul11_;
                }
                else
                {
                    dr["Jul11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug11_"))
            {
                if(item.Aug11_ is not null)
                {
                    dr["Aug11_"] = item.Aug11_;
                }
                else
                {
                    dr["Aug11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep11_"))
            {
                if(item.Sep11_ is not null)
                {
                    dr["Sep11_"] = item.Sep11_;
                }
                else
                {
                    dr["Sep11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct11_"))
            {
                if(item.Oct11_ is not null)
                {
                    dr["Oct11_"] = item.Oct11_;
                }
                else
                {
                    dr["Oct11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov11_"))
            {
                if(item.Nov11_ is not null)
                {
                    dr["Nov11_"] = item.Nov11_;
                }
                else
                {
                    dr["Nov11_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec11_"))
            {
                if(item.Dec11_ is not null)
                {
                    dr["Dec11_"] = item.Dec11_;
                }
                else
                {
                    dr["Dec11_"] = System.DBNull.Value;
                }
            }

                // May11_ comes after Dec11_, so person 11's May closes its run instead of sitting
                // between April and June.
                if (columnNameSet.Contains("May11_"))
            {
                if(item.May11_ is not null)
                {
                    dr["May11_"] = item.May11_;
                }
                else
                {
                    dr["May11_"] = System.DBNull.Value;
                }
            }

                // Jan12_ opens person 12's run. Two of its months, May and June, are written out
                // of calendar order.
                if (columnNameSet.Contains("Jan12_"))
            {
                if(item.Jan12_ is not null)
                {
                    dr["Jan12_"] = item.Jan12_;
                }
                else
                {
                    dr["Jan12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months12_"))
            {
                if(item.Covered_all_12_months12_ is not null)
                {
                    dr["Covered_all_12_months12_"] = item.Covered_all_12_months12_;
                }
                else
                {
                    dr["Covered_all_12_months12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb12_"))
            {
                if(item.Feb12_ is not null)
                {
                    dr["Feb12_"] = item.Feb12_;
                }
                else
                {
                    dr["Feb12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar12_"))
            {
                if(item.Mar12_ is not null)
                {
                    dr["Mar12_"] = item.Mar12_;
                }
                else
                {
                    dr["Mar12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr12_"))
            {
                if(item.Apr12_ is not null)
                {
                    dr["Apr12_"] = item.Apr12_;
                }
                else
                {
                    dr["Apr12_"] = System.DBNull.Value;
                }
            }

                // After Apr12_, the run jumps to Jul12_. May12_ follows Dec12_, and Jun12_ is
                // written only later, among person 13's fields.
                if (columnNameSet.Contains("Jul12_"))
            {
                if(item.Jul12_ is not null)
                {
                    dr["Jul12_"] = item.Jul12_;
                }
                else
                {
                    dr["Jul12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug12_"))
            {
                if(item.Aug12_ is not null)
                {
                    dr["Aug12_"] = item.Aug12_;
                }
                else
                {
                    dr["Aug12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep12_"))
            {
                if(item.Sep12_ is not null)
                {
                    dr["Sep12_"] = item.Sep12_;
                }
                else
                {
                    dr["Sep12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct12_"))
            {
                if(item.Oct12_ is not null)
                {
                    dr["Oct12_"] = item.Oct12_;
                }
                else
                {
                    dr["Oct12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov12_"))
            {
                if(item.Nov12_ is not null)
                {
                    dr["Nov12_"] = item.Nov12_;
                }
                else
                {
                    dr["Nov12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec12_"))
            {
                if(item.Dec12_ is not null)
                {
                    dr["Dec12_"] = item.Dec12_;
                }
                else
                {
                    dr["Dec12_"] = System.DBNull.Value;
                }
            }

                // May12_ closes the main run for person 12. Jun12_ is still to come, among person
                // 13's fields.
                if (columnNameSet.Contains("May12_"))
            {
                if(item.May12_ is not null)
                {
                    dr["May12_"] = item.May12_;
                }
                else
                {
                    dr["May12_"] = System.DBNull.Value;
                }
            }

                // Jan13_ opens person 13's run. Three of its months are written out of order, one
                // of them inside person 14's fields.
                if (columnNameSet.Contains("Jan13_"))
            {
                if(item.Jan13_ is not null)
                {
                    dr["Jan13_"] = item.Jan13_;
                }
                else
                {
                    dr["Jan13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months13_"))
            {
                if(item.Covered_all_12_months13_ is not null)
                {
                    dr["Covered_all_12_months13_"] = item.Covered_all_12_months13_;
                }
                else
                {
                    dr["Covered_all_12_months13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb13_"))
            {
                if(item.Feb13_ is not null)
                {
                    dr["Feb13_"] = item.Feb13_;
                }
                else
                {
                    dr["Feb13_"] = System.DBNull.Value;
                }
            }

                // Person 13's run goes Feb13_, Apr13_ and then Jul13_. May13_ and Jun13_ come
                // after Dec13_, and Mar13_ is written among person 14's fields.
                if (columnNameSet.Contains("Apr13_"))
            {
                if(item.Apr13_ is not null)
                {
                    dr["Apr13_"] = item.Apr13_;
                }
                else
                {
                    dr["Apr13_"] = System.DBNull.Value;
                }
            }

                // Jun12_ sits between Apr13_ and Jul13_. Its name ties it to person 12, and it
                // writes only that column.
                if (columnNameSet.Contains("Jun12_"))
            {
                if(item.Jun12_ is not null)
                {
                    dr["Jun12_"] = item.Jun12_;
                }
                else
                {
                    dr["Jun12_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul13_"))
            {
                if(item.Jul13_ is not null)
                {
                    dr["Jul13_"] = item.Jul13_;
                }
                else
                {
                    dr["Jul13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug13_"))
            {
                if(item.Aug13_ is not null)
                {
                    dr["Aug13_"] = item.Aug13_;
                }
                else
                {
                    dr["Aug13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep13_"))
            {
                if(item.Sep13_ is not null)
                {
                    dr["Sep13_"] = item.Sep13_;
                }
                else
                {
                    dr["Sep13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct13_"))
            {
                if(item.Oct13_ is not null)
                {
                    dr["Oct13_"] = item.Oct13_;
                }
                else
                {
                    dr["Oct13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov13_"))
            {
                if(item.Nov13_ is not null)
                {
                    dr["Nov13_"] = item.Nov13_;
                }
                else
                {
                    dr["Nov13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec13_"))
            {
                if(item.Dec13_ is not null)
                {
                    dr["Dec13_"] = item.Dec13_;
                }
                else
                {
                    dr["Dec13_"] = System.DBNull.Value;
                }
            }

                // May13_ and Jun13_ close person 13's run here. Person 13's March is still to
                // come.
                if (columnNameSet.Contains("May13_"))
            {
                if(item.May13_ is not null)
                {
                    dr["May13_"] = item.May13_;
                }
                else
                {
                    dr["May13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun13_"))
            {
                if(item.Jun13_ is not null)
                {
                    dr["Jun13_"] = item.Jun13_;
                }
                else
                {
                    dr["Jun13_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jan14_"))
            {
                if(item.Jan14_ is not null)
                {
                    dr["Jan14_"] = item.Jan14_;
                }
                else
                {
                    dr["Jan14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months14_"))
            {
                if(item.Covered_all_12_months14_ is not null)
                {
                    dr["Covered_all_12_months14_"] = item.Covered_all_12_months14_;
                }
                else
                {
                    dr["Covered_all_12_months14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb14_"))
            {
                if(item.Feb14_ is not null)
                {
                    dr["Feb14_"] = item.Feb14_;
                }
                else
                {
                    dr["Feb14_"] = System.DBNull.Value;
                }
            }

                // Mar13_ is written between Feb14_ and Apr14_. This is the last of person 13's
                // twelve months.
                if (columnNameSet.Contains("Mar13_"))
            {
                if(item.Mar13_ is not null)
                {
                    dr["Mar13_"] = item.Mar13_;
                }
                else
                {
                    dr["Mar13_"] = System.DBNull.Value;
                }
            }

                // Person 14's run goes Jan, the flag, Feb and Apr, then July to December, then May
                // and June, with March last.
                if (columnNameSet.Contains("Apr14_"))
            {
                if(item.Apr14_ is not null)
                {
                    dr["Apr14_"] = item.Apr14_;
                }
                else
                {
                    dr["Apr14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul14_"))
            {
                if(item.Jul14_ is not null)
                {
                    dr["Jul14_"] = item.Jul14_;
                }
                else
                {
                    dr["Jul14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug14_"))
            {
                if(item.Aug14_ is not null)
                {
                    dr["Aug14_"] = item.Aug14_;
                }
                else
                {
                    dr["Aug14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep14_"))
            {
                if(item.Sep14_ is not null)
                {
                    dr["Sep14_"] = item.Sep14_;
                }
                else
                {
                    dr["Sep14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct14_"))
            {
                if(item.Oct14_ is not null)
                {
                    dr["Oct14_"] = item.Oct14_;
                }
                else
                {
                    dr["Oct14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov14_"))
            {
                if(item.Nov14_ is not null)
                {
                    dr["Nov14_"] = item.Nov14_;
                }
                else
                {
                    dr["Nov14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec14_"))
            {
                if(item.Dec14_ is not null)
                {
                    dr["Dec14_"] = item.Dec14_;
                }
                else
                {
                    dr["Dec14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May14_"))
            {
                if(item.May14_ is not null)
                {
                    dr["May14_"] = item.May14_;
                }
                else
                {
                    dr["May14_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun14_"))
            {
                if(item.Jun14_ is not null)
                {
                    dr["Jun14_"] = item.Jun14_;
                }
                else
                {
                    dr["Jun14_"] = System.DBNull.Value;
                }
            }

                // Mar14_ is written after Jun14_ and just before Jan15_. For persons 14 to 18, the
                // March field comes last in each person's run of months.
                if (columnNameSet.Contains("Mar14_"))
            {
                if(item.Mar14_ is not null)
                {
                    dr["Mar14_"] = item.Mar14_;
                }
                else
                {
                    dr["Mar14_"] = System.DBNull.Value;
                }
            }

                // Jan15_ opens person 15's run, which has the same layout as person 14's, ending
                // with Mar15_.
                if (columnNameSet.Contains("Jan15_"))
            {
                if(item.Jan15_ is not null)
                {
                    dr["Jan15_"] = item.Jan15_;
                }
                else
                {
                    dr["Jan15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months15_"))
            {
                if(item.Covered_all_12_months15_ is not null)
                {
                    dr["Covered_all_12_months15_"] = item.Covered_all_12_months15_;
                }
                else
                {
                    dr["Covered_all_12_months15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb15_"))
            {
                if(item.Feb15_ is not null)
                {
                    dr["Feb15_"] = item.Feb15_;
                }
                else
                {
                    dr["Feb15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr15_"))
            {
                if(item.Apr15_ is not null)
                {
                    dr["Apr15_"] = item.Apr15_;
                }
                else
                {
                    dr["Apr15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul15_"))
            {
                if(item.Jul15_ is not null)
                {
                    dr["Jul15_"] = item.Jul15_;
                }
                else
                {
                    dr["Jul15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug15_"))
            {
                if(item.Aug15_ is not null)
                {
                    dr["Aug15_"] = item.Aug15_;
                }
                else
                {
                    dr["Aug15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep15_"))
            {
                if(item.Sep15_ is not null)
                {
                    dr["Sep15_"] = item.Sep15_;
                }
                else
                {
                    dr["Sep15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct15_"))
            {
                if(item.Oct15_ is not null)
                {
                    dr["Oct15_"] = item.Oct15_;
                }
                else
                {
                    dr["Oct15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov15_"))
            {
                if(item.Nov15_ is not null)
                {
                    dr["Nov15_"] = item.Nov15_;
                }
                else
                {
                    dr["Nov15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec15_"))
            {
                if(item.Dec15_ is not null)
                {
                    dr["Dec15_"] = item.Dec15_;
                }
                else
                {
                    dr["Dec15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May15_"))
            {
                if(item.May15_ is not null)
                {
                    dr["May15_"] = item.May15_;
                }
                else
                {
                    dr["May15_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun15_"))
            {
                if(item.Jun15_ is not null)
                {
                    dr["Jun15_"] = item.Jun15_;
                }
                else
                {
                    dr["Jun15_"] = System.DBNull.Value;
                }
            }

                // Mar15_ ends person 15's months. Person 16's run begins with Jan16_.
                if (columnNameSet.Contains("Mar15_"))
            {
                if(item.Mar15_ is not null)
                {
                    dr["Mar15_"] = item.Mar15_;
                }
                else
                {
                    dr["Mar15_"] = System.DBNull.Value;
                }
            }

                // Jan16_ opens person 16's run, again in the person-14 layout.
                if (columnNameSet.Contains("Jan16_"))
            {
                if(item.Jan16_ is not null)
                {
                    dr["Jan16_"] = item.Jan16_;
                }
                else
                {
                    dr["Jan16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months16_"))
            {
                if(item.Covered_all_12_months16_ is not null)
                {
                    dr["Covered_all_12_months16_"] = item.Covered_all_12_months16_;
                }
                else
                {
                    dr["Covered_all_12_months16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb16_"))
            {
                if(item.Feb16_ is not null)
                {
                    dr["Feb16_"] = item.Feb16_;
                }
                else
                {
                    dr["Feb16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr16_"))
            {
                if(item.Apr16_ is not null)
                {
                    dr["Apr16_"] = item.Apr16_;
                }
                else
                {
                    dr["Apr16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul16_"))
            {
                if(item.Jul16_ is not null)
                {
                    dr["Jul16_"] = item.Jul16_;
                }
                else
                {
                    dr["Jul16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug16_"))
            {
                if(item.Aug16_ is not null)
                {
                    dr["Aug16_"] = item.Aug16_;
                }
                else
                {
                    dr["Aug16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep16_"))
            {
                if(item.Sep16_ is not null)
                {
                    dr["Sep16_"] = item.Sep16_;
                }
                else
                {
                    dr["Sep16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct16_"))
            {
                if(item.Oct16_ is not null)
                {
                    dr["Oct16_"] = item.Oct16_;
                }
                else
                {
                    dr["Oct16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov16_"))
            {
                if(item.Nov16_ is not null)
                {
                    dr["Nov16_"] = item.Nov16_;
                }
                else
                {
                    dr["Nov16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec16_"))
            {
                if(item.Dec16_ is not null)
                {
                    dr["Dec16_"] = item.Dec16_;
                }
                else
                {
                    dr["Dec16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May16_"))
            {
                if(item.May16_ is not null)
                {
                    dr["May16_"] = item.May16_;
                }
                else
                {
                    dr["May16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun16_"))
            {
                if(item.Jun16_ is not null)
                {
                    dr["Jun16_"] = item.Jun16_;
                }
                else
                {
                    dr["Jun16_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar16_"))
            {
                if(item.Mar16_ is not null)
                {
                    dr["Mar16_"] = item.Mar16_;
                }
                else
                {
                    dr["Mar16_"] = System.DBNull.Value;
                }
            }

                // Jan17_ opens person 17's run. Its months end with Mar17_.
                if (columnNameSet.Contains("Jan17_"))
            {
                if(item.Jan17_ is not null)
                {
                    dr["Jan17_"] = item.Jan17_;
                }
                else
                {
                    dr["Jan17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months17_"))
            {
                if(item.Covered_all_12_months17_ is not null)
                {
                    dr["Covered_all_12_months17_"] = item.Covered_all_12_months17_;
                }
                else
                {
                    dr["Covered_all_12_months17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb17_"))
            {
                if(item.Feb17_ is not null)
                {
                    dr["Feb17_"] = item.Feb17_;
                }
                else
                {
                    dr["Feb17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr17_"))
            {
                if(item.Apr17_ is not null)
                {
                    dr["Apr17_"] = item.Apr17_;
                }
                else
                {
                    dr["Apr17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul17_"))
            {
                if(item.Jul17_ is not null)
                {
                    dr["Jul17_"] = item.Jul17_;
                }
                else
                {
                    dr["Jul17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug17_"))
            {
                if(item.Aug17_ is not null)
                {
                    dr["Aug17_"] = item.Aug17_;
                }
                else
                {
                    dr["Aug17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep17_"))
            {
                if(item.Sep17_ is not null)
                {
                    dr["Sep17_"] = item.Sep17_;
                }
                else
                {
                    dr["Sep17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct17_"))
            {
                if(item.Oct17_ is not null)
                {
                    dr["Oct17_"] = item.Oct17_;
                }
                else
                {
                    dr["Oct17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov17_"))
            {
                if(item.Nov17_ is not null)
                {
                    dr["Nov17_"] = item.Nov17_;
                }
                else
                {
                    dr["Nov17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec17_"))
            {
                if(item.Dec17_ is not null)
                {
                    dr["Dec17_"] = item.Dec17_;
                }
                else
                {
                    dr["Dec17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May17_"))
            {
                if(item.May17_ is not null)
                {
                    dr["May17_"] = item.May17_;
                }
                else
                {
                    dr["May17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun17_"))
            {
                if(item.Jun17_ is not null)
                {
                    dr["Jun17_"] = item.Jun17_;
                }
                else
                {
                    dr["Jun17_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Mar17_"))
            {
                if(item.Mar17_ is not null)
                {
                    dr["Mar17_"] = item.Mar17_;
                }
                else
                {
                    dr["Mar17_"] = System.DBNull.Value;
                }
            }

                // Jan18_ opens the last person's run. Person 18 is the highest number any field in
                // this method uses.
                if (columnNameSet.Contains("Jan18_"))
            {
                if(item.Jan18_ is not null)
                {
                    dr["Jan18_"] = item.Jan18_;
                }
                else
                {
                    dr["Jan18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Covered_all_12_months18_"))
            {
                if(item.Covered_all_12_months18_ is not null)
                {
                    dr["Covered_all_12_months18_"] = item.Covered_all_12_months18_;
                }
                else
                {
                    dr["Covered_all_12_months18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Feb18_"))
            {
                if(item.Feb18_ is not null)
                {
                    dr["Feb18_"] = item.Feb18_;
                }
                else
                {
                    dr["Feb18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Apr18_"))
            {
                if(item.Apr18_ is not null)
                {
                    dr["Apr18_"] = item.Apr18_;
                }
                else
                {
                    dr["Apr18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jul18_"))
            {
                if(item.Jul18_ is not null)
                {
                    dr["Jul18_"] = item.Jul18_;
                }
                else
                {
                    dr["Jul18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Aug18_"))
            {
                if(item.Aug18_ is not null)
                {
                    dr["Aug18_"] = item.Aug18_;
                }
                else
                {
                    dr["Aug18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Sep18_"))
            {
                if(item.Sep18_ is not null)
                {
                    dr["Sep18_"] = item.Sep18_;
                }
                else
                {
                    dr["Sep18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Oct18_"))
            {
                if(item.Oct18_ is not null)
                {
                    dr["Oct18_"] = item.Oct18_;
                }
                else
                {
                    dr["Oct18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Nov18_"))
            {
                if(item.Nov18_ is not null)
                {
                    dr["Nov18_"] = item.Nov18_;
                }
                else
                {
                    dr["Nov18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Dec18_"))
            {
                if(item.Dec18_ is not null)
                {
                    dr["Dec18_"] = item.Dec18_;
                }
                else
                {
                    dr["Dec18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("May18_"))
            {
                if(item.May18_ is not null)
                {
                    dr["May18_"] = item.May18_;
                }
                else
                {
                    dr["May18_"] = System.DBNull.Value;
                }
            }

                if (columnNameSet.Contains("Jun18_"))
            {
                if(item.Jun18_ is not null)
                {
                    dr["Jun18_"] = item.Jun18_;
                }
                else
                {
                    dr["Jun18_"] = System.DBNull.Value;
                }
            }

                // Mar18_ is the last month field written. By this point, every person from 1 to 18
                // has had all twelve month columns checked: 216 month lookups per row, plus 18
                // all-year flags.
                if (columnNameSet.Contains("Mar18_"))
            {
                if(item.Mar18_ is not null)
                {
                    dr["Mar18_"] = item.Mar18_;
                }
                else
                {
                    dr["Mar18_"] = System.DBNull.Value;
                }
            }

            // Tax IDs for covered people 7 through 18 use the same pairing, and each needs its own
            // "__enc" column.
            if (columnNameSet.Contains("Covered_SSN_TIN7_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN7_"] = string.Empty; 
                      // Person 7's tax ID is the first one written after the month fields. The
                      // encryptor sees only its raw value.
                      dr["Covered_SSN_TIN7__enc"] = _encrypt(item.Covered_SSN_TIN7_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN7_"] = item.Covered_SSN_TIN7_; 
                      dr["Covered_SSN_TIN7__enc"] = string.Empty;
                    }
                }
            }

            // From person 7 on, dates of birth and tax IDs come in no fixed order. Person 7 writes
            // the tax ID first, person 8 the date first, and so on. Each block stands alone.
            if (columnNameSet.Contains("Covered_DOB7_"))
            {
                if(item.Covered_DOB7_ is not null)
                {
                    dr["Covered_DOB7_"] = item.Covered_DOB7_;
                }
                else
                {
                    dr["Covered_DOB7_"] = System.DBNull.Value;
                }
            }

            // Person 8's date of birth comes before person 8's tax ID, the reverse of person 7.
            if (columnNameSet.Contains("Covered_DOB8_"))
            {
                if(item.Covered_DOB8_ is not null)
                {
                    dr["Covered_DOB8_"] = item.Covered_DOB8_;
                }
                else
                {
                    dr["Covered_DOB8_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN8_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN8_"] = string.Empty; 
                      // The encryptor runs for every tax ID column in the list, whether or not the
                      // item fills that person. For example, with persons 1 to 10 in the list and
                      // an item that only fills person 1, persons 2 to 10 still pass through
                      // _encrypt with whatever their properties hold.
                      dr["Covered_SSN_TIN8__enc"] = _encrypt(item.Covered_SSN_TIN8_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN8_"] = item.Covered_SSN_TIN8_; 
                      dr["Covered_SSN_TIN8__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB9_"))
            {
                if(item.Covered_DOB9_ is not null)
                {
                    dr["Covered_DOB9_"] = item.Covered_DOB9_;
                }
                else
                {
                    dr["Covered_DOB9_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN9_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN9_"] = string.Empty; 
                      // Person 9's companion column gets whatever _encrypt returns, stored in the
                      // table's string column like every other value.
                      dr["Covered_SSN_TIN9__enc"] = _encrypt(item.Covered_SSN_TIN9_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN9_"] = item.Covered_SSN_TIN9_; 
                      dr["Covered_SSN_TIN9__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN10_"))
            {
               {
                // Person 10 writes the tax ID before the date of birth. Person 11 writes them the
                // other way round.
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN10_"] = string.Empty; 
                      dr["Covered_SSN_TIN10__enc"] = _encrypt(item.Covered_SSN_TIN10_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN10_"] = item.Covered_SSN_TIN10_; 
                      dr["Covered_SSN_TIN10__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB10_"))
            {
                if(item.Covered_DOB10_ is not null)
                {
                    dr["Covered_DOB10_"] = item.Covered_DOB10_;
                }
                else
                {
                    dr["Covered_DOB10_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_DOB11_"))
            {
                if(item.Covered_DOB11_ is not null)
                {
                    dr["Covered_DOB11_"] = item.Covered_DOB11_;
                }
                else
                {
                    dr["Covered_DOB11_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN11_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN11_"] = string.Empty; 
                      // Person 11's encrypted tax ID is written only if "Covered_SSN_TIN11_"
                      // itself is in the column set.
                      dr["Covered_SSN_TIN11__enc"] = _encrypt(item.Covered_SSN_TIN11_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN11_"] = item.Covered_SSN_TIN11_; 
                      dr["Covered_SSN_TIN11__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB12_"))
            {
                if(item.Covered_DOB12_ is not null)
                {
                    dr["Covered_DOB12_"] = item.Covered_DOB12_;
                }
                else
                {
                    dr["Covered_DOB12_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN12_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN12_"] = string.Empty; 
                      // Person 12's pair works the same way. If "Covered_SSN_TIN12__enc" is
                      // missing from the table, the plain column has already been blanked when the
                      // indexer throws on this line.
                      dr["Covered_SSN_TIN12__enc"] = _encrypt(item.Covered_SSN_TIN12_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN12_"] = item.Covered_SSN_TIN12_; 
                      dr["Covered_SSN_TIN12__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN13_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN13_"] = string.Empty; 
                      // Person 13 writes the tax ID first and then the date of birth below. The
                      // two are independent.
                      dr["Covered_SSN_TIN13__enc"] = _encrypt(item.Covered_SSN_TIN13_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN13_"] = item.Covered_SSN_TIN13_; 
                      dr["Covered_SSN_TIN13__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB13_"))
            {
                if(item.Covered_DOB13_ is not null)
                {
                    dr["Covered_DOB13_"] = item.Covered_DOB13_;
                }
                else
                {
                    dr["Covered_DOB13_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN14_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN14_"] = string.Empty; 
                      // Person 14's tax ID is written before person 14's date of birth, the same
                      // order as for person 13.
                      dr["Covered_SSN_TIN14__enc"] = _encrypt(item.Covered_SSN_TIN14_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN14_"] = item.Covered_SSN_TIN14_; 
                      dr["Covered_SSN_TIN14__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB14_"))
            {
                if(item.Covered_DOB14_ is not null)
                {
                    dr["Covered_DOB14_"] = item.Covered_DOB14_;
                }
                else
                {
                    dr["Covered_DOB14_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN15_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN15_"] = string.Empty; 
                      // Person 15's encrypted tax ID is set here. In plain mode, the companion
                      // gets "" below.
                      dr["Covered_SSN_TIN15__enc"] = _encrypt(item.Covered_SSN_TIN15_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN15_"] = item.Covered_SSN_TIN15_; 
                      dr["Covered_SSN_TIN15__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB15_"))
            {
                if(item.Covered_DOB15_ is not null)
                {
                    dr["Covered_DOB15_"] = item.Covered_DOB15_;
                }
                else
                {
                    dr["Covered_DOB15_"] = System.DBNull.Value;
                }
            }

            // Persons 15 and 16 each write their date of birth here, one after the other, with
            // person 16's tax ID following.
            if (columnNameSet.Contains("Covered_DOB16_"))
            {
                if(item.Covered_DOB16_ is not null)
                {
                    dr["Covered_DOB16_"] = item.Covered_DOB16_;
                }
                else
                {
                    dr["Covered_DOB16_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN16_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN16_"] = string.Empty; 
                      // Person 16's tax ID comes after person 16's date of birth.
                      dr["Covered_SSN_TIN16__enc"] = _encrypt(item.Covered_SSN_TIN16_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN16_"] = item.Covered_SSN_TIN16_; 
                      dr["Covered_SSN_TIN16__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_DOB17_"))
            {
                if(item.Covered_DOB17_ is not null)
                {
                    dr["Covered_DOB17_"] = item.Covered_DOB17_;
                }
                else
                {
                    dr["Covered_DOB17_"] = System.DBNull.Value;
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN17_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN17_"] = string.Empty; 
                      // Person 17's encrypted value is set here. Person 17's date of birth was
                      // written just above.
                      dr["Covered_SSN_TIN17__enc"] = _encrypt(item.Covered_SSN_TIN17_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN17_"] = item.Covered_SSN_TIN17_; 
                      dr["Covered_SSN_TIN17__enc"] = string.Empty;
                    }
                }
            }

            if (columnNameSet.Contains("Covered_SSN_TIN18_"))
            {
               {
                if (_encrypt is not null)
                    { 
                      dr["Covered_SSN_TIN18_"] = string.Empty; 
                      // Person 18's tax ID is the last tax ID in the row. Person 18's date of
                      // birth follows.
                      dr["Covered_SSN_TIN18__enc"] = _encrypt(item.Covered_SSN_TIN18_);
                    }
                else
                    {
                      dr["Covered_SSN_TIN18_"] = item.Covered_SSN_TIN18_; 
                      dr["Covered_SSN_TIN18__enc"] = string.Empty;
                    }
                }
            }

            // Person 18's date of birth is the last date field. Names for persons 7 to 18 come
            // next.
            if (columnNameSet.Contains("Covered_DOB18_"))
            {
                if(item.Covered_DOB18_ is not null)
                {
                    dr["Covered_DOB18_"] = item.Covered_DOB18_;
                }
                else
                {
                    dr["Covered_DOB18_"] = System.DBNull.Value;
                }
            }

            // Names for persons 7 to 18 close the per-person fields, three blocks each. Person 7
            // writes first name, middle initial and last name in that order. From person 8 on, the
            // order is last name, middle initial, first name.
            if (columnNameSet.Contains("Covered_FirstName7_"))
            {
               dr["Covered_FirstName7_"] = item.Covered_FirstName7_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial7_"))
            {
               dr["Covered_MiddleInitial7_"] = item.Covered_MiddleInitial7_; 
            }

            if (columnNameSet.Contains("Covered_LastName7_"))
            {
               dr["Covered_LastName7_"] = item.Covered_LastName7_; 
            }

            // Person 8's last name comes first in its group. The row has no fixed column order,
            // because columns follow the parameter list, not this code.
            if (columnNameSet.Contains("Covered_LastName8_"))
            {
               dr["Covered_LastName8_"] = item.Covered_LastName8_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial8_"))
            {
               dr["Covered_MiddleInitial8_"] = item.Covered_MiddleInitial8_; 
            }

            if (columnNameSet.Contains("Covered_FirstName8_"))
            {
               dr["Covered_FirstName8_"] = item.Covered_FirstName8_; 
            }

            if (columnNameSet.Contains("Covered_LastName9_"))
            {
               dr["Covered_LastName9_"] = item.Covered_LastName9_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial9_"))
            {
               dr["Covered_MiddleInitial9_"] = item.Covered_MiddleInitial9_; 
            }

            if (columnNameSet.Contains("Covered_FirstName9_"))
            {
               dr["Covered_FirstName9_"] = item.Covered_FirstName9_; 
            }

            // Person 10's name fields are plain text. No check ties them to person 10's tax ID or
            // date of birth.
            if (columnNameSet.Contains("Covered_LastName10_"))
            {
               dr["Covered_LastName10_"] = item.Covered_LastName10_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial10_"))
            {
               dr["Covered_MiddleInitial10_"] = item.Covered_MiddleInitial10_; 
            }

            if (columnNameSet.Contains("Covered_FirstName10_"))
            {
               dr["Covered_FirstName10_"] = item.Covered_FirstName10_; 
            }

            if (columnNameSet.Contains("Covered_LastName11_"))
            {
               dr["Covered_LastName11_"] = item.Covered_LastName11_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial11_"))
            {
               dr["Covered_MiddleInitial11_"] = item.Covered_MiddleInitial11_; 
            }

            if (columnNameSet.Contains("Covered_FirstName11_"))
            {
               dr["Covered_FirstName11_"] = item.Covered_FirstName11_; 
            }

            // Person 12's names are copied unchanged. A missing name column just leaves that value
            // out of the row.
            if (columnNameSet.Contains("Covered_LastName12_"))
            {
               dr["Covered_LastName12_"] = item.Covered_LastName12_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial12_"))
            {
               dr["Covered_MiddleInitial12_"] = item.Covered_MiddleInitial12_; 
            }

            if (columnNameSet.Contains("Covered_FirstName12_"))
            {
               dr["Covered_FirstName12_"] = item.Covered_FirstName12_; 
            }

            if (columnNameSet.Contains("Covered_LastName13_"))
            {
               dr["Covered_LastName13_"] = item.Covered_LastName13_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial13_"))
            {
               dr["Covered_MiddleInitial13_"] = item.Covered_MiddleInitial13_; 
            }

            if (columnNameSet.Contains("Covered_FirstName13_"))
            {
               dr["Covered_FirstName13_"] = item.Covered_FirstName13_; 
            }

            // Person 14's last name, middle initial and first name follow the same order as
            // persons 8 to 13.
            if (columnNameSet.Contains("Covered_LastName14_"))
            {
               dr["Covered_LastName14_"] = item.Covered_LastName14_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial14_"))
            {
               dr["Covered_MiddleInitial14_"] = item.Covered_MiddleInitial14_; 
            }

            if (columnNameSet.Contains("Covered_FirstName14_"))
            {
               dr["Covered_FirstName14_"] = item.Covered_FirstName14_; 
            }

            if (columnNameSet.Contains("Covered_LastName15_"))
            {
               dr["Covered_LastName15_"] = item.Covered_LastName15_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial15_"))
            {
               dr["Covered_MiddleInitial15_"] = item.Covered_MiddleInitial15_; 
            }

            if (columnNameSet.Contains("Covered_FirstName15_"))
            {
               dr["Covered_FirstName15_"] = item.Covered_FirstName15_; 
            }

            // Person 16's names are plain text, like those of every other covered person.
            if (columnNameSet.Contains("Covered_LastName16_"))
            {
               dr["Covered_LastName16_"] = item.Covered_LastName16_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial16_"))
            {
               dr["Covered_MiddleInitial16_"] = item.Covered_MiddleInitial16_; 
            }

            if (columnNameSet.Contains("Covered_FirstName16_"))
            {
               dr["Covered_FirstName16_"] = item.Covered_FirstName16_; 
            }

            if (columnNameSet.Contains("Covered_LastName17_"))
            {
               dr["Covered_LastName17_"] = item.Covered_LastName17_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial17_"))
            {
               dr["Covered_MiddleInitial17_"] = item.Covered_MiddleInitial17_; 
            }

            if (columnNameSet.Contains("Covered_FirstName17_"))
            {
               dr["Covered_FirstName17_"] = item.Covered_FirstName17_; 
            }

            // Person 18's last name begins the last name group.
            if (columnNameSet.Contains("Covered_LastName18_"))
            {
               dr["Covered_LastName18_"] = item.Covered_LastName18_; 
            }

            if (columnNameSet.Contains("Covered_MiddleInitial18_"))
            {
               dr["Covered_MiddleInitial18_"] = item.Covered_MiddleInitial18_; 
            }

            if (columnNameSet.Contains("Covered_FirstName18_"))
            {
               // This is the last per-person field. After it come only the employer,
               // responsible-person and issuer contact fields, Origin_health_cover_ and Suffix_.
               dr["Covered_FirstName18_"] = item.Covered_FirstName18_; 
            }

            // The address and contact fields from here on are plain text with no encryption and no
            // null mapping.
            if (columnNameSet.Contains("Responsible_Address_"))
            {
               // The responsible person's street address is copied unchanged. Its city, ZIP and
               // country come a few blocks later.
               dr["Responsible_Address_"] = item.Responsible_Address_; 
            }

            // The employer's street address is written here, far from the employer's name, city
            // and state near the top.
            if (columnNameSet.Contains("Employer_Address_"))
            {
               dr["Employer_Address_"] = item.Employer_Address_; 
            }

            // The responsible person's address lines use "_Address_" and "_Address_2_", matching
            // the employer pair but not the issuer's "Issuer_Address2_".
            if (columnNameSet.Contains("Responsible_Address_2_"))
            {
               dr["Responsible_Address_2_"] = item.Responsible_Address_2_; 
            }

            // The phone number is copied as given, with no normalisation.
            if (columnNameSet.Contains("Responsible_Phone_"))
            {
               dr["Responsible_Phone_"] = item.Responsible_Phone_; 
            }

            // The e-mail text is stored exactly as typed. No format check happens here.
            if (columnNameSet.Contains("Responsible_Email_"))
            {
               dr["Responsible_Email_"] = item.Responsible_Email_; 
            }

            if (columnNameSet.Contains("Employer_Address_2_"))
            {
               dr["Employer_Address_2_"] = item.Employer_Address_2_; 
            }

            // ZIP codes go in as text, so leading zeros survive as long as the property's string
            // form keeps them.
            if (columnNameSet.Contains("Employer_ZIP_code_"))
            {
               dr["Employer_ZIP_code_"] = item.Employer_ZIP_code_; 
            }

            if (columnNameSet.Contains("Employer_Country_code_"))
            {
               dr["Employer_Country_code_"] = item.Employer_Country_code_; 
            }

            // "Employer_ZIP_code_" is spelled differently from "Responsible_Zipcode_" and
            // "Issuer_Zipcode_". Each lookup is exact and case-sensitive, so the parameter list
            // must use these exact forms.
            if (columnNameSet.Contains("Responsible_Zipcode_"))
            {
               dr["Responsible_Zipcode_"] = item.Responsible_Zipcode_; 
            }

            // The country code is copied unchanged. Nothing here checks it against a list of
            // codes.
            if (columnNameSet.Contains("Responsible_Country_code_"))
            {
               dr["Responsible_Country_code_"] = item.Responsible_Country_code_; 
            }

            if (columnNameSet.Contains("Issuer_Zipcode_"))
            {
               dr["Issuer_Zipcode_"] = item.Issuer_Zipcode_; 
            }

            // The issuer's country code follows the issuer's ZIP code. Both are plain text.
            if (columnNameSet.Contains("Issuer_Country_code_"))
            {
               dr["Issuer_Country_code_"] = item.Issuer_Country_code_; 
            }

            // The responsible person's city is written after the zip and country fields. The order
            // has no effect on the row.
            if (columnNameSet.Contains("Responsible_City_town_"))
            {
               dr["Responsible_City_town_"] = item.Responsible_City_town_; 
            }

            // Origin_health_cover_ has no party prefix. It is copied unchanged, like the address
            // fields.
            if (columnNameSet.Contains("Origin_health_cover_"))
            {
               dr["Origin_health_cover_"] = item.Origin_health_cover_; 
            }

            if (columnNameSet.Contains("Issuer_Address2_"))
            {
               // The issuer's second address line uses the "Address2" spelling, so the parameter
               // list must use that exact name.
               dr["Issuer_Address2_"] = item.Issuer_Address2_; 
            }

            if (columnNameSet.Contains("Issuer_Email_"))
            {
               // The issuer's e-mail is copied as given, like the responsible person's e-mail.
               dr["Issuer_Email_"] = item.Issuer_Email_; 
            }

            if (columnNameSet.Contains("Suffix_"))
            {
               // Suffix_ is the last field set before the row is added. A new name in the
               // parameter list needs a matching block in this loop, or its column stays DBNull in
               // every row.
               dr["Suffix_"] = item.Suffix_; 
            }

            // The row is added only after all fields are set. An exception from any indexer above
            // stops the whole method, and no partial table is returned.
            dt.Rows.Add(dr);
        }

        // The caller receives a table that is not yet saved. Column order follows the parameter
        // list, and row order follows the input list.
        return dt;
    }
}
