/*
 * Builds the text of one T-SQL UPDATE that copies values from the table-valued parameter @rows
 * into [Forms2024].[1095-B], matching rows on Id. GetUpdateSql fetches the column names for
 * "1095-B_tbl" and loads them into a set. It then runs a long fixed series of name tests,
 * appending one assignment fragment for each name found, or two for each EIN or SSN_TIN column
 * that has an "__enc" partner. After the last test it trims the trailing separator and appends the
 * FROM, JOIN and ON text. Everything lives in locals, so calls share no state; the caller runs the
 * text and binds @rows.
 */
using System;
using System.Collections.Generic;
using FireFormInterfaces;
using FireFormCode;

namespace RalriTo.Forms2024
{
    public partial class _1095_B_DatabaseOperations : IDatabaseOperations
    {
        /// <summary>
        /// Private, so only code in this partial class can call it. The schema, table type and
        /// target table are fixed literals rather than arguments, so the method serves only the
        /// 1095-B table. It returns the finished statement as a string and runs nothing against the
        /// database itself.
        /// </summary>
        private string GetUpdateSql() {
            // The names come from GetTableParameterColumnNames for schema "Forms2024" and
            // "1095-B_tbl". That list alone decides which SET clauses appear. Every name used
            // below must match an entry exactly, or its block is silently skipped and that column
            // is never saved.
            List<string> columnNames = GetTableParameterColumnNames("Forms2024", "1095-B_tbl");
            // The column list is copied into a HashSet so that each of the many Contains checks
            // below is a constant-time lookup rather than a scan of the list. The default string
            // comparer is ordinal and case-sensitive, so "void_" would not match "Void_".
            HashSet<string> columnNameSet = new HashSet<string>();
            // A duplicate name in the list collapses to one set entry, so a column can never be
            // assigned twice because of a repeated name.
            foreach (string columnName in columnNames) {
                // HashSet.Add returns false for a name already present instead of throwing, which
                // is why a repeated entry in the list does no harm here. A null entry would also
                // be accepted, since a HashSet of strings allows one null element, but no test
                // below looks for null.
                columnNameSet.Add(columnName);
            }
            // "UPDATE a" names the alias declared later in the FROM clause. This T-SQL form
            // updates [Forms2024].[1095-B] through the join, so the alias must stay "a" in both
            // places.
            string mySql = "UPDATE a SET ";
            // The table name is bracketed because it contains a hyphen. @rows must be supplied by
            // the caller as a parameter when the command runs; this method only builds the text.
            // The string starts with a space so it separates cleanly from the last SET assignment,
            // and ends with a space so the ON clause can follow directly.
            string extension = " FROM [Forms2024].[1095-B] a INNER JOIN @rows b ";
            // INNER JOIN means only target rows whose [Id] has a matching Id in @rows are updated.
            // Table rows absent from @rows stay as they are, and @rows entries with no matching Id
            // change nothing. If @rows holds several rows with the same Id, SQL Server applies
            // only one of them to the target row, and which one is not defined.
            string join = "ON a.[Id] = b.Id";

            // Every block below follows one pattern: if the column is listed, assign a.[Name] from
            // b.[Name]. The same bracketed name is used on both sides, so @rows must carry a
            // column with exactly the target column's name. In SQL the order of assignments in SET
            // has no effect, so the blocks can be reordered freely.
            if (columnNameSet.Contains("Void_")) {
                // Void_ is the first possible assignment. When it is listed, the text grows from
                // "UPDATE a SET " to "UPDATE a SET a.[Void_] = b.[Void_], ". Every fragment
                // carries its own trailing ", ", so no block needs to know whether any block
                // before it ran.
                mySql += "a.[Void_] = b.[Void_], ";
            }
            // The Responsible_ columns are spread through the method. Each is guarded separately,
            // so any subset of them can be present.
            if (columnNameSet.Contains("Responsible_State_province_")) {
                // The left side uses alias a, so this writes to [Forms2024].[1095-B]. The right
                // side reads the matched @rows row through alias b. Values therefore reach the
                // table as parameter data referenced by column, and no value is ever spliced into
                // the SQL text.
                mySql += "a.[Responsible_State_province_] = b.[Responsible_State_province_], ";
            }
            // The Employer_ fields do not depend on the Responsible_ or Issuer_ groups. Listing
            // one group's columns never pulls another group's columns into the SET list.
            if (columnNameSet.Contains("Employer_Name_")) {
                mySql += "a.[Employer_Name_] = b.[Employer_Name_], ";
            }
            // Tax id columns come in pairs: the masked value and its "__enc" copy. Only the masked
            // name is looked up, but both assignments are emitted. Whenever the masked column is
            // listed, the "__enc" column must therefore exist in the target table and in @rows, or
            // the statement fails when executed.
            if (columnNameSet.Contains("Employer_ID_EIN_")) {
                // When Employer_ID_EIN_ is listed, this block adds two fragments in one go.
                // "UPDATE a SET " becomes "UPDATE a SET a.[Employer_ID_EIN_] =
                // b.[Employer_ID_EIN_], a.[Employer_ID_EIN__enc] = b.[Employer_ID_EIN__enc], ".
                mySql += "a.[Employer_ID_EIN_] = b.[Employer_ID_EIN_], ";
                // Written in the same statement as the masked value, so both columns of a pair
                // change together for each matched row.
                mySql += "a.[Employer_ID_EIN__enc] = b.[Employer_ID_EIN__enc], ";
            }
            // City, state and the other plain Employer_ fields have no "__enc" partner, so each of
            // these blocks adds exactly one assignment.
            if (columnNameSet.Contains("Employer_City_town_")) {
                mySql += "a.[Employer_City_town_] = b.[Employer_City_town_], ";
            }
            // Responsible_, Employer_ and Issuer_ each have their own State_province_ column.
            // Listing Employer_State_province_ alone updates only the employer's state cell on
            // each matched row.
            if (columnNameSet.Contains("Employer_State_province_")) {
                mySql += "a.[Employer_State_province_] = b.[Employer_State_province_], ";
            }
            // The Issuer_ fields are each guarded on their own. Issuer_EIN_ below is the one that
            // also carries an "__enc" copy.
            if (columnNameSet.Contains("Issuer_Name_")) {
                // Only columns named in the set are overwritten. An unlisted Issuer_ column keeps
                // whatever the target row already held, even if @rows carries a value for it.
                mySql += "a.[Issuer_Name_] = b.[Issuer_Name_], ";
            }
            // Paired column: listing "Issuer_EIN_" also brings in "Issuer_EIN__enc".
            if (columnNameSet.Contains("Issuer_EIN_")) {
                mySql += "a.[Issuer_EIN_] = b.[Issuer_EIN_], ";
                // No block in this method tests an "__enc" name itself. If the list names
                // Issuer_EIN__enc but not Issuer_EIN_, neither column is written, because the
                // encrypted copy is reached only through its masked partner.
                mySql += "a.[Issuer_EIN__enc] = b.[Issuer_EIN__enc], ";
            }
            if (columnNameSet.Contains("Issuer_Telephone_")) {
                // This group calls the column Issuer_Telephone_, while the Responsible_ group
                // further down uses Responsible_Phone_. Each literal must match its own table type
                // name exactly.
                mySql += "a.[Issuer_Telephone_] = b.[Issuer_Telephone_], ";
            }
            if (columnNameSet.Contains("Issuer_Address_")) {
                // Each literal appears three times per block: once in Contains and twice in the
                // fragment. All three must change together. If the test and the fragment disagree,
                // a column would be assigned without ever being checked against the list.
                mySql += "a.[Issuer_Address_] = b.[Issuer_Address_], ";
            }
            if (columnNameSet.Contains("Issuer_City_town_")) {
                // Issuer_City_town_ and Employer_City_town_ are separate cells, tested separately,
                // so either can be updated without the other.
                mySql += "a.[Issuer_City_town_] = b.[Issuer_City_town_], ";
            }
            if (columnNameSet.Contains("Issuer_State_province_")) {
                // The Issuer_ header fields stop here for now. Issuer_Zipcode_,
                // Issuer_Country_code_, Issuer_Address2_ and Issuer_Email_ are tested near the end
                // of the method.
                mySql += "a.[Issuer_State_province_] = b.[Issuer_State_province_], ";
            }
            // Per-person fields use a numeric suffix, 1 through 18 in this method: the
            // all-12-months flag, the month columns Jan..Dec, names, middle initial, DOB and
            // SSN_TIN. The blocks do not run in suffix or month order, which has no effect on the
            // SQL.
            if (columnNameSet.Contains("Covered_all_12_months1_")) {
                // Suffix 1 starts with its flag column. The value of the flag has no bearing on
                // which month columns are written, because the month blocks test names only and
                // never values.
                mySql += "a.[Covered_all_12_months1_] = b.[Covered_all_12_months1_], ";
            }
            if (columnNameSet.Contains("Covered_DOB1_")) {
                // The DOB tests for suffixes 1 to 6 are scattered: 1 here, 2, 4 and 6 a little
                // below, 3 and 5 further on. Each one is tested at exactly one place.
                mySql += "a.[Covered_DOB1_] = b.[Covered_DOB1_], ";
            }
            // Month columns are matched by exact name such as "Feb1_". A month missing from the
            // list for one suffix leaves only that cell untouched.
            if (columnNameSet.Contains("Feb1_")) {
                // Each month cell is its own column. Writing Feb1_ does not touch
                // Covered_all_12_months1_, so the flag and the months for a suffix change only as
                // far as each is listed.
                mySql += "a.[Feb1_] = b.[Feb1_], ";
            }
            if (columnNameSet.Contains("Nov1_")) {
                // Nov1_ is tested before Jan1_ and the other suffix 1 months. With Feb1_, Nov1_
                // and Jan1_ all listed, the SET list holds them in the order Feb1_, Nov1_, Jan1_,
                // and the stored result is the same as in calendar order.
                mySql += "a.[Nov1_] = b.[Nov1_], ";
            }
            if (columnNameSet.Contains("Apr2_")) {
                // Apr2_ belongs to suffix 2 even though it sits among suffix 1 blocks. The digit
                // before the trailing underscore decides which group a cell belongs to, not where
                // its test stands.
                mySql += "a.[Apr2_] = b.[Apr2_], ";
            }
            // Paired column: listing "Covered_SSN_TIN3_" also brings in "Covered_SSN_TIN3__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN3_")) {
                // The TIN3 pair is tested before the suffix 1 and 2 pairs. With suffixes 3 and 1
                // both listed, the TIN3 assignments appear earlier in the text than the TIN1
                // assignments.
                mySql += "a.[Covered_SSN_TIN3_] = b.[Covered_SSN_TIN3_], ";
                mySql += "a.[Covered_SSN_TIN3__enc] = b.[Covered_SSN_TIN3__enc], ";
            }
            // Paired column: listing "Covered_SSN_TIN5_" also brings in "Covered_SSN_TIN5__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN5_")) {
                // Suffix 5's pair sits between those of suffixes 3 and 1. Its encrypted cell
                // changes only when Covered_SSN_TIN5_ itself is listed.
                mySql += "a.[Covered_SSN_TIN5_] = b.[Covered_SSN_TIN5_], ";
                mySql += "a.[Covered_SSN_TIN5__enc] = b.[Covered_SSN_TIN5__enc], ";
            }
            // Corrected_ and Void_ are guarded like any other column. They are assigned from @rows
            // whenever they are listed, not only when they differ.
            if (columnNameSet.Contains("Corrected_")) {
                // Every listed column takes b's value as it is, with no ISNULL or COALESCE. A NULL
                // in @rows for Corrected_, or for any other listed column, replaces the stored
                // value with NULL for the matched row.
                mySql += "a.[Corrected_] = b.[Corrected_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial1_")) {
                // MiddleInitial1_ is the first suffix 1 name part tested. FirstName1_ and
                // LastName1_ follow only after the TIN1 pair.
                mySql += "a.[Covered_MiddleInitial1_] = b.[Covered_MiddleInitial1_], ";
            }
            // Paired column: listing "Covered_SSN_TIN1_" also brings in "Covered_SSN_TIN1__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN1_")) {
                mySql += "a.[Covered_SSN_TIN1_] = b.[Covered_SSN_TIN1_], ";
                mySql += "a.[Covered_SSN_TIN1__enc] = b.[Covered_SSN_TIN1__enc], ";
            }
            if (columnNameSet.Contains("Covered_FirstName1_")) {
                // The first and last name for suffix 1 are tested one after the other. Listing
                // only Covered_FirstName1_ updates the first name and leaves the stored last name
                // as it was.
                mySql += "a.[Covered_FirstName1_] = b.[Covered_FirstName1_], ";
            }
            if (columnNameSet.Contains("Covered_LastName1_")) {
                // Covered_LastName1_ completes the suffix 1 name parts. The names for suffixes 2
                // to 6 are tested as a group further down.
                mySql += "a.[Covered_LastName1_] = b.[Covered_LastName1_], ";
            }
            // Paired column: listing "Covered_SSN_TIN2_" also brings in "Covered_SSN_TIN2__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN2_")) {
                mySql += "a.[Covered_SSN_TIN2_] = b.[Covered_SSN_TIN2_], ";
                mySql += "a.[Covered_SSN_TIN2__enc] = b.[Covered_SSN_TIN2__enc], ";
            }
            // Paired column: listing "Covered_SSN_TIN4_" also brings in "Covered_SSN_TIN4__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN4_")) {
                mySql += "a.[Covered_SSN_TIN4_] = b.[Covered_SSN_TIN4_], ";
                mySql += "a.[Covered_SSN_TIN4__enc] = b.[Covered_SSN_TIN4__enc], ";
            }
            // Paired column: listing "Covered_SSN_TIN6_" also brings in "Covered_SSN_TIN6__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN6_")) {
                // The TIN pairs for 2, 4 and 6 run back to back here, after 3, 5 and 1 earlier.
                // Together these blocks test each of suffixes 1 to 6 once.
                mySql += "a.[Covered_SSN_TIN6_] = b.[Covered_SSN_TIN6_], ";
                mySql += "a.[Covered_SSN_TIN6__enc] = b.[Covered_SSN_TIN6__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB2_")) {
                // The DOB blocks do no date parsing or formatting. Whatever b holds is assigned as
                // it is, and any type conversion happens in SQL Server.
                mySql += "a.[Covered_DOB2_] = b.[Covered_DOB2_], ";
            }
            if (columnNameSet.Contains("Covered_DOB4_")) {
                mySql += "a.[Covered_DOB4_] = b.[Covered_DOB4_], ";
            }
            if (columnNameSet.Contains("Covered_DOB6_")) {
                mySql += "a.[Covered_DOB6_] = b.[Covered_DOB6_], ";
            }
            // The flags for suffixes 2 to 6 come as a run of five blocks. Any subset may be
            // listed, and each one left out leaves only its own flag untouched.
            if (columnNameSet.Contains("Covered_all_12_months2_")) {
                mySql += "a.[Covered_all_12_months2_] = b.[Covered_all_12_months2_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months3_")) {
                mySql += "a.[Covered_all_12_months3_] = b.[Covered_all_12_months3_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months4_")) {
                mySql += "a.[Covered_all_12_months4_] = b.[Covered_all_12_months4_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months5_")) {
                mySql += "a.[Covered_all_12_months5_] = b.[Covered_all_12_months5_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months6_")) {
                mySql += "a.[Covered_all_12_months6_] = b.[Covered_all_12_months6_], ";
            }
            // The month columns for suffix 1 continue here apart from Feb1_ and Nov1_ above.
            // Position does not matter because every block tests its own name.
            if (columnNameSet.Contains("Jan1_")) {
                // Jan1_ leads the rest of suffix 1's months, which run Jan, then Mar through Oct,
                // then Dec. Counting Feb1_ and Nov1_ above, all twelve months of suffix 1 are
                // tested once.
                mySql += "a.[Jan1_] = b.[Jan1_], ";
            }
            if (columnNameSet.Contains("Mar1_")) {
                mySql += "a.[Mar1_] = b.[Mar1_], ";
            }
            if (columnNameSet.Contains("Apr1_")) {
                mySql += "a.[Apr1_] = b.[Apr1_], ";
            }
            if (columnNameSet.Contains("May1_")) {
                mySql += "a.[May1_] = b.[May1_], ";
            }
            if (columnNameSet.Contains("Jun1_")) {
                mySql += "a.[Jun1_] = b.[Jun1_], ";
            }
            if (columnNameSet.Contains("Jul1_")) {
                mySql += "a.[Jul1_] = b.[Jul1_], ";
            }
            if (columnNameSet.Contains("Aug1_")) {
                mySql += "a.[Aug1_] = b.[Aug1_], ";
            }
            if (columnNameSet.Contains("Sep1_")) {
                mySql += "a.[Sep1_] = b.[Sep1_], ";
            }
            if (columnNameSet.Contains("Oct1_")) {
                mySql += "a.[Oct1_] = b.[Oct1_], ";
            }
            if (columnNameSet.Contains("Dec1_")) {
                // Dec1_ closes suffix 1's months. If the table type drops a month, only that test
                // fails and the SET list leaves it out; nothing else in the method has to change.
                mySql += "a.[Dec1_] = b.[Dec1_], ";
            }
            if (columnNameSet.Contains("Feb2_")) {
                // Suffix 2 uses the same layout as suffix 1: Feb and Nov first, then Jan, Mar, May
                // through Oct and Dec. Apr2_ was tested near the top, which makes twelve.
                mySql += "a.[Feb2_] = b.[Feb2_], ";
            }
            if (columnNameSet.Contains("Nov2_")) {
                mySql += "a.[Nov2_] = b.[Nov2_], ";
            }
            if (columnNameSet.Contains("Jan2_")) {
                mySql += "a.[Jan2_] = b.[Jan2_], ";
            }
            if (columnNameSet.Contains("Mar2_")) {
                mySql += "a.[Mar2_] = b.[Mar2_], ";
            }
            if (columnNameSet.Contains("May2_")) {
                mySql += "a.[May2_] = b.[May2_], ";
            }
            if (columnNameSet.Contains("Jun2_")) {
                mySql += "a.[Jun2_] = b.[Jun2_], ";
            }
            if (columnNameSet.Contains("Jul2_")) {
                mySql += "a.[Jul2_] = b.[Jul2_], ";
            }
            if (columnNameSet.Contains("Aug2_")) {
                mySql += "a.[Aug2_] = b.[Aug2_], ";
            }
            if (columnNameSet.Contains("Sep2_")) {
                mySql += "a.[Sep2_] = b.[Sep2_], ";
            }
            if (columnNameSet.Contains("Oct2_")) {
                mySql += "a.[Oct2_] = b.[Oct2_], ";
            }
            if (columnNameSet.Contains("Dec2_")) {
                mySql += "a.[Dec2_] = b.[Dec2_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial2_")) {
                // The middle initials for suffixes 2 and 3 sit next to each other here, apart from
                // their first and last names, which are tested much later.
                mySql += "a.[Covered_MiddleInitial2_] = b.[Covered_MiddleInitial2_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial3_")) {
                mySql += "a.[Covered_MiddleInitial3_] = b.[Covered_MiddleInitial3_], ";
            }
            if (columnNameSet.Contains("Covered_DOB3_")) {
                // Suffix 3's DOB comes before its months. The months then run Mar, Apr, Feb, Nov,
                // Jan, May through Oct and Dec: all twelve, in a different order from suffixes 1
                // and 2.
                mySql += "a.[Covered_DOB3_] = b.[Covered_DOB3_], ";
            }
            if (columnNameSet.Contains("Mar3_")) {
                mySql += "a.[Mar3_] = b.[Mar3_], ";
            }
            if (columnNameSet.Contains("Apr3_")) {
                mySql += "a.[Apr3_] = b.[Apr3_], ";
            }
            if (columnNameSet.Contains("Feb3_")) {
                mySql += "a.[Feb3_] = b.[Feb3_], ";
            }
            if (columnNameSet.Contains("Nov3_")) {
                mySql += "a.[Nov3_] = b.[Nov3_], ";
            }
            if (columnNameSet.Contains("Jan3_")) {
                mySql += "a.[Jan3_] = b.[Jan3_], ";
            }
            if (columnNameSet.Contains("May3_")) {
                // For suffix 3, May through Oct run in calendar order. Only Jan to Apr, Nov and
                // Dec are shuffled, which changes where they sit in the text and nothing else.
                mySql += "a.[May3_] = b.[May3_], ";
            }
            if (columnNameSet.Contains("Jun3_")) {
                mySql += "a.[Jun3_] = b.[Jun3_], ";
            }
            if (columnNameSet.Contains("Jul3_")) {
                mySql += "a.[Jul3_] = b.[Jul3_], ";
            }
            if (columnNameSet.Contains("Aug3_")) {
                mySql += "a.[Aug3_] = b.[Aug3_], ";
            }
            if (columnNameSet.Contains("Sep3_")) {
                mySql += "a.[Sep3_] = b.[Sep3_], ";
            }
            if (columnNameSet.Contains("Oct3_")) {
                mySql += "a.[Oct3_] = b.[Oct3_], ";
            }
            if (columnNameSet.Contains("Dec3_")) {
                // Dec3_ ends suffix 3's months. Its flag, Covered_all_12_months3_, was tested
                // earlier in the run of flags.
                mySql += "a.[Dec3_] = b.[Dec3_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial4_")) {
                // Suffix 4 repeats the suffix 3 layout: middle initial, then Mar, Apr, Feb, Nov,
                // Jan, May through Oct, and Dec. Its DOB and flag were tested earlier.
                mySql += "a.[Covered_MiddleInitial4_] = b.[Covered_MiddleInitial4_], ";
            }
            if (columnNameSet.Contains("Mar4_")) {
                mySql += "a.[Mar4_] = b.[Mar4_], ";
            }
            if (columnNameSet.Contains("Apr4_")) {
                mySql += "a.[Apr4_] = b.[Apr4_], ";
            }
            if (columnNameSet.Contains("Feb4_")) {
                mySql += "a.[Feb4_] = b.[Feb4_], ";
            }
            if (columnNameSet.Contains("Nov4_")) {
                mySql += "a.[Nov4_] = b.[Nov4_], ";
            }
            if (columnNameSet.Contains("Jan4_")) {
                mySql += "a.[Jan4_] = b.[Jan4_], ";
            }
            if (columnNameSet.Contains("May4_")) {
                mySql += "a.[May4_] = b.[May4_], ";
            }
            if (columnNameSet.Contains("Jun4_")) {
                mySql += "a.[Jun4_] = b.[Jun4_], ";
            }
            if (columnNameSet.Contains("Jul4_")) {
                mySql += "a.[Jul4_] = b.[Jul4_], ";
            }
            if (columnNameSet.Contains("Aug4_")) {
                mySql += "a.[Aug4_] = b.[Aug4_], ";
            }
            if (columnNameSet.Contains("Sep4_")) {
                mySql += "a.[Sep4_] = b.[Sep4_], ";
            }
            if (columnNameSet.Contains("Oct4_")) {
                mySql += "a.[Oct4_] = b.[Oct4_], ";
            }
            if (columnNameSet.Contains("Dec4_")) {
                mySql += "a.[Dec4_] = b.[Dec4_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial5_")) {
                // Suffix 5 has its middle initial and DOB here, followed by the same twelve months
                // in the suffix 3 order.
                mySql += "a.[Covered_MiddleInitial5_] = b.[Covered_MiddleInitial5_], ";
            }
            if (columnNameSet.Contains("Covered_DOB5_")) {
                mySql += "a.[Covered_DOB5_] = b.[Covered_DOB5_], ";
            }
            if (columnNameSet.Contains("Mar5_")) {
                mySql += "a.[Mar5_] = b.[Mar5_], ";
            }
            if (columnNameSet.Contains("Apr5_")) {
                mySql += "a.[Apr5_] = b.[Apr5_], ";
            }
            if (columnNameSet.Contains("Feb5_")) {
                mySql += "a.[Feb5_] = b.[Feb5_], ";
            }
            if (columnNameSet.Contains("Nov5_")) {
                mySql += "a.[Nov5_] = b.[Nov5_], ";
            }
            if (columnNameSet.Contains("Jan5_")) {
                mySql += "a.[Jan5_] = b.[Jan5_], ";
            }
            if (columnNameSet.Contains("May5_")) {
                mySql += "a.[May5_] = b.[May5_], ";
            }
            if (columnNameSet.Contains("Jun5_")) {
                mySql += "a.[Jun5_] = b.[Jun5_], ";
            }
            if (columnNameSet.Contains("Jul5_")) {
                mySql += "a.[Jul5_] = b.[Jul5_], ";
            }
            if (columnNameSet.Contains("Aug5_")) {
                mySql += "a.[Aug5_] = b.[Aug5_], ";
            }
            if (columnNameSet.Contains("Sep5_")) {
                mySql += "a.[Sep5_] = b.[Sep5_], ";
            }
            if (columnNameSet.Contains("Oct5_")) {
                mySql += "a.[Oct5_] = b.[Oct5_], ";
            }
            if (columnNameSet.Contains("Dec5_")) {
                mySql += "a.[Dec5_] = b.[Dec5_], ";
            }
            if (columnNameSet.Contains("Mar6_")) {
                // Suffix 6's months begin directly with Mar6_ and follow the suffix 3 order for
                // all twelve. Its middle initial is tested much later, after the first and last
                // names of suffixes 2 to 6.
                mySql += "a.[Mar6_] = b.[Mar6_], ";
            }
            if (columnNameSet.Contains("Apr6_")) {
                mySql += "a.[Apr6_] = b.[Apr6_], ";
            }
            if (columnNameSet.Contains("Feb6_")) {
                mySql += "a.[Feb6_] = b.[Feb6_], ";
            }
            if (columnNameSet.Contains("Nov6_")) {
                mySql += "a.[Nov6_] = b.[Nov6_], ";
            }
            if (columnNameSet.Contains("Jan6_")) {
                mySql += "a.[Jan6_] = b.[Jan6_], ";
            }
            if (columnNameSet.Contains("May6_")) {
                mySql += "a.[May6_] = b.[May6_], ";
            }
            if (columnNameSet.Contains("Jun6_")) {
                mySql += "a.[Jun6_] = b.[Jun6_], ";
            }
            if (columnNameSet.Contains("Jul6_")) {
                mySql += "a.[Jul6_] = b.[Jul6_], ";
            }
            if (columnNameSet.Contains("Aug6_")) {
                mySql += "a.[Aug6_] = b.[Aug6_], ";
            }
            if (columnNameSet.Contains("Sep6_")) {
                mySql += "a.[Sep6_] = b.[Sep6_], ";
            }
            if (columnNameSet.Contains("Oct6_")) {
                mySql += "a.[Oct6_] = b.[Oct6_], ";
            }
            if (columnNameSet.Contains("Dec6_")) {
                mySql += "a.[Dec6_] = b.[Dec6_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName2_")) {
                // The first and last names for suffixes 2 to 6 are tested here. For suffixes 4 and
                // 5 the last name is tested before the first, which only swaps their order in the
                // SET list.
                mySql += "a.[Covered_FirstName2_] = b.[Covered_FirstName2_], ";
            }
            if (columnNameSet.Contains("Covered_LastName2_")) {
                mySql += "a.[Covered_LastName2_] = b.[Covered_LastName2_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName3_")) {
                mySql += "a.[Covered_FirstName3_] = b.[Covered_FirstName3_], ";
            }
            if (columnNameSet.Contains("Covered_LastName3_")) {
                mySql += "a.[Covered_LastName3_] = b.[Covered_LastName3_], ";
            }
            if (columnNameSet.Contains("Covered_LastName4_")) {
                mySql += "a.[Covered_LastName4_] = b.[Covered_LastName4_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName4_")) {
                mySql += "a.[Covered_FirstName4_] = b.[Covered_FirstName4_], ";
            }
            if (columnNameSet.Contains("Covered_LastName5_")) {
                mySql += "a.[Covered_LastName5_] = b.[Covered_LastName5_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName5_")) {
                mySql += "a.[Covered_FirstName5_] = b.[Covered_FirstName5_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName6_")) {
                mySql += "a.[Covered_FirstName6_] = b.[Covered_FirstName6_], ";
            }
            if (columnNameSet.Contains("Covered_LastName6_")) {
                mySql += "a.[Covered_LastName6_] = b.[Covered_LastName6_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial6_")) {
                // Covered_MiddleInitial6_ completes the name parts for suffixes 1 to 6. Each of
                // these suffixes now has its first, middle and last name tested exactly once.
                mySql += "a.[Covered_MiddleInitial6_] = b.[Covered_MiddleInitial6_], ";
            }
            // These unnumbered name, SSN_TIN_ and date columns are separate from the numbered
            // Covered_ columns and are guarded separately.
            if (columnNameSet.Contains("First_name_")) {
                // Middle_name_ below is a full name column, separate from the
                // Covered_MiddleInitialN_ columns. The two names never match each other's test.
                mySql += "a.[First_name_] = b.[First_name_], ";
            }
            if (columnNameSet.Contains("Middle_name_")) {
                mySql += "a.[Middle_name_] = b.[Middle_name_], ";
            }
            if (columnNameSet.Contains("Last_name_")) {
                mySql += "a.[Last_name_] = b.[Last_name_], ";
            }
            // Paired column: listing "SSN_TIN_" also brings in "SSN_TIN__enc". Note the double
            // underscore that results from appending "_enc" to a name that already ends in "_".
            if (columnNameSet.Contains("SSN_TIN_")) {
                mySql += "a.[SSN_TIN_] = b.[SSN_TIN_], ";
                mySql += "a.[SSN_TIN__enc] = b.[SSN_TIN__enc], ";
            }
            if (columnNameSet.Contains("Date_of_birth_")) {
                // Date_of_birth_ is separate from every Covered_DOBN_ column. Listing one never
                // causes any other to be written.
                mySql += "a.[Date_of_birth_] = b.[Date_of_birth_], ";
            }
            // Suffixes 7 and up start here with the flag and all twelve months. The tests use
            // exact names, so for example "Jan7_" and "Jan17_" never match each other.
            if (columnNameSet.Contains("Covered_all_12_months7_")) {
                // From suffix 7 on, the flag is tested first, followed by the months in calendar
                // order from Jan7_ to Dec7_.
                mySql += "a.[Covered_all_12_months7_] = b.[Covered_all_12_months7_], ";
            }
            if (columnNameSet.Contains("Jan7_")) {
                mySql += "a.[Jan7_] = b.[Jan7_], ";
            }
            if (columnNameSet.Contains("Feb7_")) {
                mySql += "a.[Feb7_] = b.[Feb7_], ";
            }
            if (columnNameSet.Contains("Mar7_")) {
                mySql += "a.[Mar7_] = b.[Mar7_], ";
            }
            if (columnNameSet.Contains("Apr7_")) {
                mySql += "a.[Apr7_] = b.[Apr7_], ";
            }
            if (columnNameSet.Contains("May7_")) {
                mySql += "a.[May7_] = b.[May7_], ";
            }
            if (columnNameSet.Contains("Jun7_")) {
                mySql += "a.[Jun7_] = b.[Jun7_], ";
            }
            if (columnNameSet.Contains("Jul7_")) {
                mySql += "a.[Jul7_] = b.[Jul7_], ";
            }
            if (columnNameSet.Contains("Aug7_")) {
                mySql += "a.[Aug7_] = b.[Aug7_], ";
            }
            if (columnNameSet.Contains("Sep7_")) {
                mySql += "a.[Sep7_] = b.[Sep7_], ";
            }
            if (columnNameSet.Contains("Oct7_")) {
                mySql += "a.[Oct7_] = b.[Oct7_], ";
            }
            if (columnNameSet.Contains("Nov7_")) {
                mySql += "a.[Nov7_] = b.[Nov7_], ";
            }
            if (columnNameSet.Contains("Dec7_")) {
                // Dec7_ closes suffix 7's twelve months. From suffix 8 on, the January column is
                // tested before the flag; the order is different but has no effect.
                mySql += "a.[Dec7_] = b.[Dec7_], ";
            }
            if (columnNameSet.Contains("Jan8_")) {
                mySql += "a.[Jan8_] = b.[Jan8_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months8_")) {
                mySql += "a.[Covered_all_12_months8_] = b.[Covered_all_12_months8_], ";
            }
            if (columnNameSet.Contains("Feb8_")) {
                mySql += "a.[Feb8_] = b.[Feb8_], ";
            }
            if (columnNameSet.Contains("Mar8_")) {
                mySql += "a.[Mar8_] = b.[Mar8_], ";
            }
            if (columnNameSet.Contains("Apr8_")) {
                mySql += "a.[Apr8_] = b.[Apr8_], ";
            }
            if (columnNameSet.Contains("May8_")) {
                mySql += "a.[May8_] = b.[May8_], ";
            }
            if (columnNameSet.Contains("Jun8_")) {
                mySql += "a.[Jun8_] = b.[Jun8_], ";
            }
            if (columnNameSet.Contains("Jul8_")) {
                mySql += "a.[Jul8_] = b.[Jul8_], ";
            }
            if (columnNameSet.Contains("Aug8_")) {
                mySql += "a.[Aug8_] = b.[Aug8_], ";
            }
            if (columnNameSet.Contains("Sep8_")) {
                mySql += "a.[Sep8_] = b.[Sep8_], ";
            }
            if (columnNameSet.Contains("Oct8_")) {
                mySql += "a.[Oct8_] = b.[Oct8_], ";
            }
            if (columnNameSet.Contains("Nov8_")) {
                mySql += "a.[Nov8_] = b.[Nov8_], ";
            }
            if (columnNameSet.Contains("Dec8_")) {
                mySql += "a.[Dec8_] = b.[Dec8_], ";
            }
            // Suffix 9 follows suffix 8 exactly: January, the flag, then February through December
            // in calendar order.
            if (columnNameSet.Contains("Jan9_")) {
                mySql += "a.[Jan9_] = b.[Jan9_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months9_")) {
                mySql += "a.[Covered_all_12_months9_] = b.[Covered_all_12_months9_], ";
            }
            if (columnNameSet.Contains("Feb9_")) {
                mySql += "a.[Feb9_] = b.[Feb9_], ";
            }
            if (columnNameSet.Contains("Mar9_")) {
                mySql += "a.[Mar9_] = b.[Mar9_], ";
            }
            if (columnNameSet.Contains("Apr9_")) {
                mySql += "a.[Apr9_] = b.[Apr9_], ";
            }
            if (columnNameSet.Contains("May9_")) {
                mySql += "a.[May9_] = b.[May9_], ";
            }
            if (columnNameSet.Contains("Jun9_")) {
                mySql += "a.[Jun9_] = b.[Jun9_], ";
            }
            if (columnNameSet.Contains("Jul9_")) {
                mySql += "a.[Jul9_] = b.[Jul9_], ";
            }
            if (columnNameSet.Contains("Aug9_")) {
                mySql += "a.[Aug9_] = b.[Aug9_], ";
            }
            if (columnNameSet.Contains("Sep9_")) {
                mySql += "a.[Sep9_] = b.[Sep9_], ";
            }
            if (columnNameSet.Contains("Oct9_")) {
                mySql += "a.[Oct9_] = b.[Oct9_], ";
            }
            if (columnNameSet.Contains("Nov9_")) {
                mySql += "a.[Nov9_] = b.[Nov9_], ";
            }
            if (columnNameSet.Contains("Dec9_")) {
                mySql += "a.[Dec9_] = b.[Dec9_], ";
            }
            if (columnNameSet.Contains("Jan10_")) {
                // Suffix 10 runs Jan, flag, Feb, Mar, Apr, then Jun through Dec. May10_ is tested
                // after Apr11_, so suffix 10 still covers all twelve months.
                mySql += "a.[Jan10_] = b.[Jan10_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months10_")) {
                mySql += "a.[Covered_all_12_months10_] = b.[Covered_all_12_months10_], ";
            }
            if (columnNameSet.Contains("Feb10_")) {
                mySql += "a.[Feb10_] = b.[Feb10_], ";
            }
            if (columnNameSet.Contains("Mar10_")) {
                mySql += "a.[Mar10_] = b.[Mar10_], ";
            }
            if (columnNameSet.Contains("Apr10_")) {
                mySql += "a.[Apr10_] = b.[Apr10_], ";
            }
            if (columnNameSet.Contains("Jun10_")) {
                mySql += "a.[Jun10_] = b.[Jun10_], ";
            }
            if (columnNameSet.Contains("Jul10_")) {
                mySql += "a.[Jul10_] = b.[Jul10_], ";
            }
            if (columnNameSet.Contains("Aug10_")) {
                mySql += "a.[Aug10_] = b.[Aug10_], ";
            }
            if (columnNameSet.Contains("Sep10_")) {
                mySql += "a.[Sep10_] = b.[Sep10_], ";
            }
            if (columnNameSet.Contains("Oct10_")) {
                mySql += "a.[Oct10_] = b.[Oct10_], ";
            }
            if (columnNameSet.Contains("Nov10_")) {
                mySql += "a.[Nov10_] = b.[Nov10_], ";
            }
            if (columnNameSet.Contains("Dec10_")) {
                mySql += "a.[Dec10_] = b.[Dec10_], ";
            }
            if (columnNameSet.Contains("Jan11_")) {
                // Suffix 11 runs Jan, flag, Feb, Mar, Apr, then Jun through Dec. Counting May11_
                // below, all twelve months are tested once.
                mySql += "a.[Jan11_] = b.[Jan11_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months11_")) {
                mySql += "a.[Covered_all_12_months11_] = b.[Covered_all_12_months11_], ";
            }
            if (columnNameSet.Contains("Feb11_")) {
                mySql += "a.[Feb11_] = b.[Feb11_], ";
            }
            if (columnNameSet.Contains("Mar11_")) {
                mySql += "a.[Mar11_] = b.[Mar11_], ";
            }
            if (columnNameSet.Contains("Apr11_")) {
                mySql += "a.[Apr11_] = b.[Apr11_], ";
            }
            // May10_ is tested here among the suffix-11 months. Only the name matters, not the
            // position, so it is still assigned whenever it is listed.
            if (columnNameSet.Contains("May10_")) {
                mySql += "a.[May10_] = b.[May10_], ";
            }
            if (columnNameSet.Contains("Jun11_")) {
                mySql += "a.[Jun11_] = b.[Jun11_], ";
            }
            if (columnNameSet.Contains("Jul11_")) {
                mySql += "a.[Jul11_] = b.[Jul11_], ";
            }
            if (columnNameSet.Contains("Aug11_")) {
                mySql += "a.[Aug11_] = b.[Aug11_], ";
            }
            if (columnNameSet.Contains("Sep11_")) {
                mySql += "a.[Sep11_] = b.[Sep11_], ";
            }
            if (columnNameSet.Contains("Oct11_")) {
                mySql += "a.[Oct11_] = b.[Oct11_], ";
            }
            if (columnNameSet.Contains("Nov11_")) {
                mySql += "a.[Nov11_] = b.[Nov11_], ";
            }
            if (columnNameSet.Contains("Dec11_")) {
                mySql += "a.[Dec11_] = b.[Dec11_], ";
            }
            // May11_ appears after Dec11_. As with every block, the position does not affect the
            // generated SQL.
            if (columnNameSet.Contains("May11_")) {
                mySql += "a.[May11_] = b.[May11_], ";
            }
            if (columnNameSet.Contains("Jan12_")) {
                // Suffix 12 is spread out: Jan, flag, Feb, Mar, Apr, Jul through Dec, then May12_.
                // Jun12_ sits among the suffix 13 blocks, which makes twelve in total.
                mySql += "a.[Jan12_] = b.[Jan12_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months12_")) {
                mySql += "a.[Covered_all_12_months12_] = b.[Covered_all_12_months12_], ";
            }
            if (columnNameSet.Contains("Feb12_")) {
                mySql += "a.[Feb12_] = b.[Feb12_], ";
            }
            if (columnNameSet.Contains("Mar12_")) {
                mySql += "a.[Mar12_] = b.[Mar12_], ";
            }
            if (columnNameSet.Contains("Apr12_")) {
                mySql += "a.[Apr12_] = b.[Apr12_], ";
            }
            if (columnNameSet.Contains("Jul12_")) {
                mySql += "a.[Jul12_] = b.[Jul12_], ";
            }
            if (columnNameSet.Contains("Aug12_")) {
                mySql += "a.[Aug12_] = b.[Aug12_], ";
            }
            if (columnNameSet.Contains("Sep12_")) {
                mySql += "a.[Sep12_] = b.[Sep12_], ";
            }
            if (columnNameSet.Contains("Oct12_")) {
                mySql += "a.[Oct12_] = b.[Oct12_], ";
            }
            if (columnNameSet.Contains("Nov12_")) {
                mySql += "a.[Nov12_] = b.[Nov12_], ";
            }
            if (columnNameSet.Contains("Dec12_")) {
                mySql += "a.[Dec12_] = b.[Dec12_], ";
            }
            if (columnNameSet.Contains("May12_")) {
                mySql += "a.[May12_] = b.[May12_], ";
            }
            if (columnNameSet.Contains("Jan13_")) {
                // Suffix 13 runs Jan, flag, Feb, Apr, Jul through Dec, May and Jun. Mar13_ is
                // tested among the suffix 14 blocks, which makes twelve.
                mySql += "a.[Jan13_] = b.[Jan13_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months13_")) {
                mySql += "a.[Covered_all_12_months13_] = b.[Covered_all_12_months13_], ";
            }
            if (columnNameSet.Contains("Feb13_")) {
                mySql += "a.[Feb13_] = b.[Feb13_], ";
            }
            if (columnNameSet.Contains("Apr13_")) {
                mySql += "a.[Apr13_] = b.[Apr13_], ";
            }
            // Jun12_ is tested among the suffix-13 blocks. It is still assigned whenever it is
            // listed.
            if (columnNameSet.Contains("Jun12_")) {
                mySql += "a.[Jun12_] = b.[Jun12_], ";
            }
            if (columnNameSet.Contains("Jul13_")) {
                mySql += "a.[Jul13_] = b.[Jul13_], ";
            }
            if (columnNameSet.Contains("Aug13_")) {
                mySql += "a.[Aug13_] = b.[Aug13_], ";
            }
            if (columnNameSet.Contains("Sep13_")) {
                mySql += "a.[Sep13_] = b.[Sep13_], ";
            }
            if (columnNameSet.Contains("Oct13_")) {
                mySql += "a.[Oct13_] = b.[Oct13_], ";
            }
            if (columnNameSet.Contains("Nov13_")) {
                mySql += "a.[Nov13_] = b.[Nov13_], ";
            }
            if (columnNameSet.Contains("Dec13_")) {
                mySql += "a.[Dec13_] = b.[Dec13_], ";
            }
            if (columnNameSet.Contains("May13_")) {
                mySql += "a.[May13_] = b.[May13_], ";
            }
            if (columnNameSet.Contains("Jun13_")) {
                mySql += "a.[Jun13_] = b.[Jun13_], ";
            }
            if (columnNameSet.Contains("Jan14_")) {
                // Suffix 14 tests Mar14_ last, after May14_ and Jun14_. Suffixes 15 to 18 repeat
                // exactly this order: Jan, flag, Feb, Apr, Jul through Dec, May, Jun, Mar.
                mySql += "a.[Jan14_] = b.[Jan14_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months14_")) {
                mySql += "a.[Covered_all_12_months14_] = b.[Covered_all_12_months14_], ";
            }
            if (columnNameSet.Contains("Feb14_")) {
                mySql += "a.[Feb14_] = b.[Feb14_], ";
            }
            // Mar13_ is tested among the suffix-14 blocks. Each name is looked up independently.
            if (columnNameSet.Contains("Mar13_")) {
                mySql += "a.[Mar13_] = b.[Mar13_], ";
            }
            if (columnNameSet.Contains("Apr14_")) {
                mySql += "a.[Apr14_] = b.[Apr14_], ";
            }
            if (columnNameSet.Contains("Jul14_")) {
                mySql += "a.[Jul14_] = b.[Jul14_], ";
            }
            if (columnNameSet.Contains("Aug14_")) {
                mySql += "a.[Aug14_] = b.[Aug14_], ";
            }
            if (columnNameSet.Contains("Sep14_")) {
                mySql += "a.[Sep14_] = b.[Sep14_], ";
            }
            if (columnNameSet.Contains("Oct14_")) {
                mySql += "a.[Oct14_] = b.[Oct14_], ";
            }
            if (columnNameSet.Contains("Nov14_")) {
                mySql += "a.[Nov14_] = b.[Nov14_], ";
            }
            if (columnNameSet.Contains("Dec14_")) {
                mySql += "a.[Dec14_] = b.[Dec14_], ";
            }
            if (columnNameSet.Contains("May14_")) {
                mySql += "a.[May14_] = b.[May14_], ";
            }
            if (columnNameSet.Contains("Jun14_")) {
                mySql += "a.[Jun14_] = b.[Jun14_], ";
            }
            if (columnNameSet.Contains("Mar14_")) {
                // Mar14_ follows Jun14_ here, while Mar13_ was tested before Apr14_. Both are
                // exact name tests, so each one fires only for its own column.
                mySql += "a.[Mar14_] = b.[Mar14_], ";
            }
            if (columnNameSet.Contains("Jan15_")) {
                mySql += "a.[Jan15_] = b.[Jan15_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months15_")) {
                mySql += "a.[Covered_all_12_months15_] = b.[Covered_all_12_months15_], ";
            }
            if (columnNameSet.Contains("Feb15_")) {
                mySql += "a.[Feb15_] = b.[Feb15_], ";
            }
            if (columnNameSet.Contains("Apr15_")) {
                mySql += "a.[Apr15_] = b.[Apr15_], ";
            }
            if (columnNameSet.Contains("Jul15_")) {
                mySql += "a.[Jul15_] = b.[Jul15_], ";
            }
            if (columnNameSet.Contains("Aug15_")) {
                mySql += "a.[Aug15_] = b.[Aug15_], ";
            }
            if (columnNameSet.Contains("Sep15_")) {
                mySql += "a.[Sep15_] = b.[Sep15_], ";
            }
            if (columnNameSet.Contains("Oct15_")) {
                mySql += "a.[Oct15_] = b.[Oct15_], ";
            }
            if (columnNameSet.Contains("Nov15_")) {
                mySql += "a.[Nov15_] = b.[Nov15_], ";
            }
            if (columnNameSet.Contains("Dec15_")) {
                mySql += "a.[Dec15_] = b.[Dec15_], ";
            }
            if (columnNameSet.Contains("May15_")) {
                mySql += "a.[May15_] = b.[May15_], ";
            }
            if (columnNameSet.Contains("Jun15_")) {
                mySql += "a.[Jun15_] = b.[Jun15_], ";
            }
            if (columnNameSet.Contains("Mar15_")) {
                mySql += "a.[Mar15_] = b.[Mar15_], ";
            }
            if (columnNameSet.Contains("Jan16_")) {
                // Each += builds a new string holding all the text so far. The copying work
                // therefore grows with the square of the SET list's length, and it is paid again
                // on every call.
                mySql += "a.[Jan16_] = b.[Jan16_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months16_")) {
                mySql += "a.[Covered_all_12_months16_] = b.[Covered_all_12_months16_], ";
            }
            if (columnNameSet.Contains("Feb16_")) {
                mySql += "a.[Feb16_] = b.[Feb16_], ";
            }
            if (columnNameSet.Contains("Apr16_")) {
                mySql += "a.[Apr16_] = b.[Apr16_], ";
            }
            if (columnNameSet.Contains("Jul16_")) {
                mySql += "a.[Jul16_] = b.[Jul16_], ";
            }
            if (columnNameSet.Contains("Aug16_")) {
                mySql += "a.[Aug16_] = b.[Aug16_], ";
            }
            if (columnNameSet.Contains("Sep16_")) {
                mySql += "a.[Sep16_] = b.[Sep16_], ";
            }
            if (columnNameSet.Contains("Oct16_")) {
                mySql += "a.[Oct16_] = b.[Oct16_], ";
            }
            if (columnNameSet.Contains("Nov16_")) {
                mySql += "a.[Nov16_] = b.[Nov16_], ";
            }
            if (columnNameSet.Contains("Dec16_")) {
                mySql += "a.[Dec16_] = b.[Dec16_], ";
            }
            if (columnNameSet.Contains("May16_")) {
                mySql += "a.[May16_] = b.[May16_], ";
            }
            if (columnNameSet.Contains("Jun16_")) {
                mySql += "a.[Jun16_] = b.[Jun16_], ";
            }
            if (columnNameSet.Contains("Mar16_")) {
                mySql += "a.[Mar16_] = b.[Mar16_], ";
            }
            if (columnNameSet.Contains("Jan17_")) {
                // Suffix 17 has the same layout as suffix 16. To add another suffix in this style,
                // every literal must be renamed in both the test and the fragment of every block.
                mySql += "a.[Jan17_] = b.[Jan17_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months17_")) {
                mySql += "a.[Covered_all_12_months17_] = b.[Covered_all_12_months17_], ";
            }
            if (columnNameSet.Contains("Feb17_")) {
                mySql += "a.[Feb17_] = b.[Feb17_], ";
            }
            if (columnNameSet.Contains("Apr17_")) {
                mySql += "a.[Apr17_] = b.[Apr17_], ";
            }
            if (columnNameSet.Contains("Jul17_")) {
                mySql += "a.[Jul17_] = b.[Jul17_], ";
            }
            if (columnNameSet.Contains("Aug17_")) {
                mySql += "a.[Aug17_] = b.[Aug17_], ";
            }
            if (columnNameSet.Contains("Sep17_")) {
                mySql += "a.[Sep17_] = b.[Sep17_], ";
            }
            if (columnNameSet.Contains("Oct17_")) {
                mySql += "a.[Oct17_] = b.[Oct17_], ";
            }
            if (columnNameSet.Contains("Nov17_")) {
                mySql += "a.[Nov17_] = b.[Nov17_], ";
            }
            if (columnNameSet.Contains("Dec17_")) {
                mySql += "a.[Dec17_] = b.[Dec17_], ";
            }
            if (columnNameSet.Contains("May17_")) {
                mySql += "a.[May17_] = b.[May17_], ";
            }
            if (columnNameSet.Contains("Jun17_")) {
                mySql += "a.[Jun17_] = b.[Jun17_], ";
            }
            if (columnNameSet.Contains("Mar17_")) {
                mySql += "a.[Mar17_] = b.[Mar17_], ";
            }
            if (columnNameSet.Contains("Jan18_")) {
                // Suffix 18 is the highest suffix tested anywhere in the method. A column such as
                // Jan19_ in the list would match no block and be left out of the SET list.
                mySql += "a.[Jan18_] = b.[Jan18_], ";
            }
            if (columnNameSet.Contains("Covered_all_12_months18_")) {
                mySql += "a.[Covered_all_12_months18_] = b.[Covered_all_12_months18_], ";
            }
            if (columnNameSet.Contains("Feb18_")) {
                mySql += "a.[Feb18_] = b.[Feb18_], ";
            }
            if (columnNameSet.Contains("Apr18_")) {
                mySql += "a.[Apr18_] = b.[Apr18_], ";
            }
            if (columnNameSet.Contains("Jul18_")) {
                mySql += "a.[Jul18_] = b.[Jul18_], ";
            }
            if (columnNameSet.Contains("Aug18_")) {
                mySql += "a.[Aug18_] = b.[Aug18_], ";
            }
            if (columnNameSet.Contains("Sep18_")) {
                mySql += "a.[Sep18_] = b.[Sep18_], ";
            }
            if (columnNameSet.Contains("Oct18_")) {
                mySql += "a.[Oct18_] = b.[Oct18_], ";
            }
            if (columnNameSet.Contains("Nov18_")) {
                mySql += "a.[Nov18_] = b.[Nov18_], ";
            }
            if (columnNameSet.Contains("Dec18_")) {
                mySql += "a.[Dec18_] = b.[Dec18_], ";
            }
            if (columnNameSet.Contains("May18_")) {
                mySql += "a.[May18_] = b.[May18_], ";
            }
            if (columnNameSet.Contains("Jun18_")) {
                mySql += "a.[Jun18_] = b.[Jun18_], ";
            }
            if (columnNameSet.Contains("Mar18_")) {
                // Mar18_ ends the month blocks. Next come the DOB and TIN pair blocks for suffixes
                // 7 to 18, and after them their name parts.
                mySql += "a.[Mar18_] = b.[Mar18_], ";
            }
            // Paired column: listing "Covered_SSN_TIN7_" also brings in "Covered_SSN_TIN7__enc".
            // The same pairing applies to suffixes 8 through 18 below.
            if (columnNameSet.Contains("Covered_SSN_TIN7_")) {
                mySql += "a.[Covered_SSN_TIN7_] = b.[Covered_SSN_TIN7_], ";
                // From here the TIN pairs for 7 to 18 are mixed in with the DOB blocks. This
                // mixing means nothing in SQL; it only decides where each assignment lands in the
                // text.
                mySql += "a.[Covered_SSN_TIN7__enc] = b.[Covered_SSN_TIN7__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB7_")) {
                // The relative order of DOB and TIN differs from suffix to suffix. For 9 the DOB
                // comes first, for 10 the pair comes first. Either order gives the same stored
                // result.
                mySql += "a.[Covered_DOB7_] = b.[Covered_DOB7_], ";
            }
            if (columnNameSet.Contains("Covered_DOB8_")) {
                mySql += "a.[Covered_DOB8_] = b.[Covered_DOB8_], ";
            }
            // Paired column: listing "Covered_SSN_TIN8_" also brings in "Covered_SSN_TIN8__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN8_")) {
                mySql += "a.[Covered_SSN_TIN8_] = b.[Covered_SSN_TIN8_], ";
                mySql += "a.[Covered_SSN_TIN8__enc] = b.[Covered_SSN_TIN8__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB9_")) {
                mySql += "a.[Covered_DOB9_] = b.[Covered_DOB9_], ";
            }
            // Paired column: listing "Covered_SSN_TIN9_" also brings in "Covered_SSN_TIN9__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN9_")) {
                mySql += "a.[Covered_SSN_TIN9_] = b.[Covered_SSN_TIN9_], ";
                mySql += "a.[Covered_SSN_TIN9__enc] = b.[Covered_SSN_TIN9__enc], ";
            }
            // Paired column: listing "Covered_SSN_TIN10_" also brings in "Covered_SSN_TIN10__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN10_")) {
                mySql += "a.[Covered_SSN_TIN10_] = b.[Covered_SSN_TIN10_], ";
                // Two-digit suffixes are still matched exactly. "Covered_SSN_TIN10_" and
                // "Covered_SSN_TIN1_" are different strings, so neither test fires for the other.
                mySql += "a.[Covered_SSN_TIN10__enc] = b.[Covered_SSN_TIN10__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB10_")) {
                mySql += "a.[Covered_DOB10_] = b.[Covered_DOB10_], ";
            }
            if (columnNameSet.Contains("Covered_DOB11_")) {
                mySql += "a.[Covered_DOB11_] = b.[Covered_DOB11_], ";
            }
            // Paired column: listing "Covered_SSN_TIN11_" also brings in "Covered_SSN_TIN11__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN11_")) {
                mySql += "a.[Covered_SSN_TIN11_] = b.[Covered_SSN_TIN11_], ";
                mySql += "a.[Covered_SSN_TIN11__enc] = b.[Covered_SSN_TIN11__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB12_")) {
                mySql += "a.[Covered_DOB12_] = b.[Covered_DOB12_], ";
            }
            // Paired column: listing "Covered_SSN_TIN12_" also brings in "Covered_SSN_TIN12__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN12_")) {
                mySql += "a.[Covered_SSN_TIN12_] = b.[Covered_SSN_TIN12_], ";
                mySql += "a.[Covered_SSN_TIN12__enc] = b.[Covered_SSN_TIN12__enc], ";
            }
            // Paired column: listing "Covered_SSN_TIN13_" also brings in "Covered_SSN_TIN13__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN13_")) {
                mySql += "a.[Covered_SSN_TIN13_] = b.[Covered_SSN_TIN13_], ";
                mySql += "a.[Covered_SSN_TIN13__enc] = b.[Covered_SSN_TIN13__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB13_")) {
                mySql += "a.[Covered_DOB13_] = b.[Covered_DOB13_], ";
            }
            // Paired column: listing "Covered_SSN_TIN14_" also brings in "Covered_SSN_TIN14__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN14_")) {
                mySql += "a.[Covered_SSN_TIN14_] = b.[Covered_SSN_TIN14_], ";
                mySql += "a.[Covered_SSN_TIN14__enc] = b.[Covered_SSN_TIN14__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB14_")) {
                // The DOB and TIN for a suffix are tested separately. With Covered_DOB14_ listed
                // but not Covered_SSN_TIN14_, only the birth date cell is written.
                mySql += "a.[Covered_DOB14_] = b.[Covered_DOB14_], ";
            }
            // Paired column: listing "Covered_SSN_TIN15_" also brings in "Covered_SSN_TIN15__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN15_")) {
                mySql += "a.[Covered_SSN_TIN15_] = b.[Covered_SSN_TIN15_], ";
                mySql += "a.[Covered_SSN_TIN15__enc] = b.[Covered_SSN_TIN15__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB15_")) {
                mySql += "a.[Covered_DOB15_] = b.[Covered_DOB15_], ";
            }
            if (columnNameSet.Contains("Covered_DOB16_")) {
                mySql += "a.[Covered_DOB16_] = b.[Covered_DOB16_], ";
            }
            // Paired column: listing "Covered_SSN_TIN16_" also brings in "Covered_SSN_TIN16__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN16_")) {
                mySql += "a.[Covered_SSN_TIN16_] = b.[Covered_SSN_TIN16_], ";
                mySql += "a.[Covered_SSN_TIN16__enc] = b.[Covered_SSN_TIN16__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB17_")) {
                mySql += "a.[Covered_DOB17_] = b.[Covered_DOB17_], ";
            }
            // Paired column: listing "Covered_SSN_TIN17_" also brings in "Covered_SSN_TIN17__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN17_")) {
                mySql += "a.[Covered_SSN_TIN17_] = b.[Covered_SSN_TIN17_], ";
                mySql += "a.[Covered_SSN_TIN17__enc] = b.[Covered_SSN_TIN17__enc], ";
            }
            // Paired column: listing "Covered_SSN_TIN18_" also brings in "Covered_SSN_TIN18__enc".
            if (columnNameSet.Contains("Covered_SSN_TIN18_")) {
                mySql += "a.[Covered_SSN_TIN18_] = b.[Covered_SSN_TIN18_], ";
                // TIN18 is the last pair block. In this method, __enc pairs go with
                // Employer_ID_EIN_, Issuer_EIN_, SSN_TIN_ and each Covered_SSN_TIN from 1 to 18.
                mySql += "a.[Covered_SSN_TIN18__enc] = b.[Covered_SSN_TIN18__enc], ";
            }
            if (columnNameSet.Contains("Covered_DOB18_")) {
                // Covered_DOB18_ completes the DOB blocks for suffixes 7 to 18, each tested once.
                mySql += "a.[Covered_DOB18_] = b.[Covered_DOB18_], ";
            }
            // Name parts for suffixes 7 to 18 are tested in varying order (first, middle, last).
            // Each part is optional on its own.
            if (columnNameSet.Contains("Covered_FirstName7_")) {
                // Suffix 7 is tested in the order first, middle, last. Suffixes 8 to 18 all run
                // last, middle, first.
                mySql += "a.[Covered_FirstName7_] = b.[Covered_FirstName7_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial7_")) {
                mySql += "a.[Covered_MiddleInitial7_] = b.[Covered_MiddleInitial7_], ";
            }
            if (columnNameSet.Contains("Covered_LastName7_")) {
                mySql += "a.[Covered_LastName7_] = b.[Covered_LastName7_], ";
            }
            if (columnNameSet.Contains("Covered_LastName8_")) {
                mySql += "a.[Covered_LastName8_] = b.[Covered_LastName8_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial8_")) {
                mySql += "a.[Covered_MiddleInitial8_] = b.[Covered_MiddleInitial8_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName8_")) {
                mySql += "a.[Covered_FirstName8_] = b.[Covered_FirstName8_], ";
            }
            if (columnNameSet.Contains("Covered_LastName9_")) {
                mySql += "a.[Covered_LastName9_] = b.[Covered_LastName9_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial9_")) {
                mySql += "a.[Covered_MiddleInitial9_] = b.[Covered_MiddleInitial9_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName9_")) {
                mySql += "a.[Covered_FirstName9_] = b.[Covered_FirstName9_], ";
            }
            if (columnNameSet.Contains("Covered_LastName10_")) {
                mySql += "a.[Covered_LastName10_] = b.[Covered_LastName10_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial10_")) {
                mySql += "a.[Covered_MiddleInitial10_] = b.[Covered_MiddleInitial10_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName10_")) {
                mySql += "a.[Covered_FirstName10_] = b.[Covered_FirstName10_], ";
            }
            if (columnNameSet.Contains("Covered_LastName11_")) {
                mySql += "a.[Covered_LastName11_] = b.[Covered_LastName11_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial11_")) {
                mySql += "a.[Covered_MiddleInitial11_] = b.[Covered_MiddleInitial11_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName11_")) {
                mySql += "a.[Covered_FirstName11_] = b.[Covered_FirstName11_], ";
            }
            if (columnNameSet.Contains("Covered_LastName12_")) {
                mySql += "a.[Covered_LastName12_] = b.[Covered_LastName12_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial12_")) {
                mySql += "a.[Covered_MiddleInitial12_] = b.[Covered_MiddleInitial12_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName12_")) {
                mySql += "a.[Covered_FirstName12_] = b.[Covered_FirstName12_], ";
            }
            if (columnNameSet.Contains("Covered_LastName13_")) {
                mySql += "a.[Covered_LastName13_] = b.[Covered_LastName13_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial13_")) {
                mySql += "a.[Covered_MiddleInitial13_] = b.[Covered_MiddleInitial13_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName13_")) {
                mySql += "a.[Covered_FirstName13_] = b.[Covered_FirstName13_], ";
            }
            if (columnNameSet.Contains("Covered_LastName14_")) {
                mySql += "a.[Covered_LastName14_] = b.[Covered_LastName14_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial14_")) {
                mySql += "a.[Covered_MiddleInitial14_] = b.[Covered_MiddleInitial14_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName14_")) {
                mySql += "a.[Covered_FirstName14_] = b.[Covered_FirstName14_], ";
            }
            if (columnNameSet.Contains("Covered_LastName15_")) {
                mySql += "a.[Covered_LastName15_] = b.[Covered_LastName15_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial15_")) {
                mySql += "a.[Covered_MiddleInitial15_] = b.[Covered_MiddleInitial15_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName15_")) {
                mySql += "a.[Covered_FirstName15_] = b.[Covered_FirstName15_], ";
            }
            if (columnNameSet.Contains("Covered_LastName16_")) {
                mySql += "a.[Covered_LastName16_] = b.[Covered_LastName16_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial16_")) {
                mySql += "a.[Covered_MiddleInitial16_] = b.[Covered_MiddleInitial16_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName16_")) {
                mySql += "a.[Covered_FirstName16_] = b.[Covered_FirstName16_], ";
            }
            if (columnNameSet.Contains("Covered_LastName17_")) {
                mySql += "a.[Covered_LastName17_] = b.[Covered_LastName17_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial17_")) {
                mySql += "a.[Covered_MiddleInitial17_] = b.[Covered_MiddleInitial17_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName17_")) {
                mySql += "a.[Covered_FirstName17_] = b.[Covered_FirstName17_], ";
            }
            if (columnNameSet.Contains("Covered_LastName18_")) {
                mySql += "a.[Covered_LastName18_] = b.[Covered_LastName18_], ";
            }
            if (columnNameSet.Contains("Covered_MiddleInitial18_")) {
                mySql += "a.[Covered_MiddleInitial18_] = b.[Covered_MiddleInitial18_], ";
            }
            if (columnNameSet.Contains("Covered_FirstName18_")) {
                // Covered_FirstName18_ is the last numbered name part. After it, only the header
                // address and contact columns remain.
                mySql += "a.[Covered_FirstName18_] = b.[Covered_FirstName18_], ";
            }
            // Address and contact columns for the Responsible_, Employer_ and Issuer_ groups
            // follow. Note the differing spellings such as "Responsible_Address_2_" versus
            // "Issuer_Address2_". Each must match the listed name exactly.
            if (columnNameSet.Contains("Responsible_Address_")) {
                mySql += "a.[Responsible_Address_] = b.[Responsible_Address_], ";
            }
            if (columnNameSet.Contains("Employer_Address_")) {
                mySql += "a.[Employer_Address_] = b.[Employer_Address_], ";
            }
            if (columnNameSet.Contains("Responsible_Address_2_")) {
                // Responsible_Address_2_ and Employer_Address_2_ put an underscore before the 2,
                // while Issuer_Address2_ does not. A block copied from one group to make another
                // must keep each group's own spelling.
                mySql += "a.[Responsible_Address_2_] = b.[Responsible_Address_2_], ";
            }
            if (columnNameSet.Contains("Responsible_Phone_")) {
                // Responsible_Phone_ and Responsible_Email_ have no __enc partner. Only the EIN
                // and SSN_TIN columns carry one in this method.
                mySql += "a.[Responsible_Phone_] = b.[Responsible_Phone_], ";
            }
            if (columnNameSet.Contains("Responsible_Email_")) {
                mySql += "a.[Responsible_Email_] = b.[Responsible_Email_], ";
            }
            if (columnNameSet.Contains("Employer_Address_2_")) {
                // Employer_Address_2_ is tested well apart from Employer_Address_. The two address
                // lines are separate columns with separate tests.
                mySql += "a.[Employer_Address_2_] = b.[Employer_Address_2_], ";
            }
            if (columnNameSet.Contains("Employer_ZIP_code_")) {
                // The employer column is spelled ZIP_code, while the Responsible_ and Issuer_
                // groups use Zipcode. The test and the fragment must keep the exact spelling for
                // each group.
                mySql += "a.[Employer_ZIP_code_] = b.[Employer_ZIP_code_], ";
            }
            if (columnNameSet.Contains("Employer_Country_code_")) {
                // Each group has its own Country_code_ column. Listing Employer_Country_code_
                // writes only the employer's code and leaves the Responsible_ and Issuer_ codes
                // alone.
                mySql += "a.[Employer_Country_code_] = b.[Employer_Country_code_], ";
            }
            if (columnNameSet.Contains("Responsible_Zipcode_")) {
                // Responsible_Zipcode_ and Responsible_Country_code_ sit next to each other, as do
                // the Issuer_ pair just below. The Employer_ pair came just above.
                mySql += "a.[Responsible_Zipcode_] = b.[Responsible_Zipcode_], ";
            }
            if (columnNameSet.Contains("Responsible_Country_code_")) {
                mySql += "a.[Responsible_Country_code_] = b.[Responsible_Country_code_], ";
            }
            if (columnNameSet.Contains("Issuer_Zipcode_")) {
                mySql += "a.[Issuer_Zipcode_] = b.[Issuer_Zipcode_], ";
            }
            if (columnNameSet.Contains("Issuer_Country_code_")) {
                mySql += "a.[Issuer_Country_code_] = b.[Issuer_Country_code_], ";
            }
            if (columnNameSet.Contains("Responsible_City_town_")) {
                // Responsible_City_town_ is tested here, long after Responsible_State_province_
                // near the top. Where a test stands in the method has no effect on the result.
                mySql += "a.[Responsible_City_town_] = b.[Responsible_City_town_], ";
            }
            if (columnNameSet.Contains("Origin_health_cover_")) {
                // Origin_health_cover_ belongs to none of the three header groups and is copied
                // like any other listed column.
                mySql += "a.[Origin_health_cover_] = b.[Origin_health_cover_], ";
            }
            if (columnNameSet.Contains("Issuer_Address2_")) {
                mySql += "a.[Issuer_Address2_] = b.[Issuer_Address2_], ";
            }
            if (columnNameSet.Contains("Issuer_Email_")) {
                mySql += "a.[Issuer_Email_] = b.[Issuer_Email_], ";
            }
            // This is the last assignment block. Any new column block must also end its text with
            // ", " so that the two-character trim below removes only that final separator.
            if (columnNameSet.Contains("Suffix_")) {
                // Suffix_ is written last. With only Suffix_ listed, the text before trimming is
                // "UPDATE a SET a.[Suffix_] = b.[Suffix_], ", and after trimming it ends at
                // "b.[Suffix_]".
                mySql += "a.[Suffix_] = b.[Suffix_], ";
            }

            // remove last comma
            mySql = mySql.Substring(0, mySql.Length - 2);
            // Joins the SET list and the FROM/ON text. For example, with only Void_ and Suffix_
            // listed, the SET list is first "UPDATE a SET a.[Void_] = b.[Void_], a.[Suffix_] =
            // b.[Suffix_], ". The trim drops the final ", ", and the result becomes "UPDATE a SET
            // a.[Void_] = b.[Void_], a.[Suffix_] = b.[Suffix_] FROM [Forms2024].[1095-B] a INNER
            // JOIN @rows b ON a.[Id] = b.Id".
            return mySql + extension + join;
        }
    }
}
