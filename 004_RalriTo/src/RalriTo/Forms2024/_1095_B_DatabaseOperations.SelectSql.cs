/*
 * Produces T-SQL text that reads chosen rows of [Forms2024].[1095-B], with the column list cut
 * down to the names GetTableParameterColumnNames returns for "1095-B_tbl". GetSelectSql copies
 * those names into a set, starts the list with Id, and then walks a fixed sequence of blocks. Each
 * block appends its column when its exact name is in the set, and identifier columns bring an _enc
 * partner with them. The list then loses its last separator and is joined to a FROM clause that
 * inner-joins the table to @rows on Id. The method runs nothing; executing the text needs @rows
 * supplied as a table with an Id column.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data.SqlClient;
using FireFormInterfaces;

namespace RalriTo.Forms2024
{
    public partial class _1095_B_DatabaseOperations : FireFormInterfaces.IDatabaseOperations
    {
        private string GetSelectSql()
        {
            // The names come from the "1095-B_tbl" list, not from the [1095-B] table itself. Every
            // name checked below that is present there must also exist as a column in [1095-B], or
            // the query fails.
            List<string> tableParameterColumnNames = GetTableParameterColumnNames("Forms2024", "1095-B_tbl");
            // The set gives constant-time lookups for the many Contains checks below, and
            // duplicate names collapse to one entry. The default comparer is case-sensitive, so
            // listed names must match the literals below exactly.
            HashSet<string> columnNames = new HashSet<string>();
            // Every listed name is copied into the set before any block runs, so all later checks
            // see the full list whatever its order. If the list is empty, no block matches and the
            // method returns just "SELECT a.[Id]" followed by the FROM and ON text. If
            // GetTableParameterColumnNames returns null, this foreach throws a
            // NullReferenceException and no SQL is produced.
            foreach (string columnName in tableParameterColumnNames)
            {
                // HashSet.Add returns false instead of throwing when the name is already present,
                // so a repeated name is simply skipped. A null entry is also accepted once, but it
                // never equals any of the literal names checked below, so it adds nothing to the
                // query.
                columnNames.Add(columnName);
            }

            // Id is always selected, so the select list always ends with ", " before trimming.
            // This keeps the trim at the end valid even when no optional column is present.
            string _select = "SELECT a.[Id], ";
            // Square brackets are required because the table name contains a hyphen. The inner
            // join returns only rows whose Id appears in @rows. Duplicate Ids in @rows return the
            // same row more than once.
            string _from = " FROM [Forms2024].[1095-B] a INNER JOIN @rows b ";
            // No leading space is needed here because _from already ends with one.
            string _on = "ON a.[Id] = b.Id";

            // Each block adds a column only when it is listed, so the position of every later
            // column shifts with which columns exist. Readers of the result should look columns up
            // by name, not by position.
            if (columnNames.Contains("Void_"))
            {
                // Void_ is the first optional block, so when it is listed it always lands right
                // after Id, at zero-based ordinal 1 of the result. Only the literal names written
                // in these blocks can ever reach the SQL text. A listed name that no block checks
                // is ignored without error.
                _select += "a.[Void_], ";
            }


            // Ordinals shift with the list. With Void_ and Responsible_State_province_ both
            // listed, this column is at ordinal 2; with Void_ missing, it moves to ordinal 1. The
            // same shift repeats for every later block. Other Responsible_ fields are checked only
            // near the end.
            if (columnNames.Contains("Responsible_State_province_"))
            {
                _select += "a.[Responsible_State_province_], ";
            }


            // The check and the bracketed literal must spell the same name. The check decides
            // inclusion from the list, while the appended text names the real table column, so
            // renaming a column means changing both strings and the listed name together.
            if (columnNames.Contains("Employer_Name_"))
            {
                _select += "a.[Employer_Name_], ";
            }


            // When Employer_ID_EIN_ is listed, the result gains two columns, not one: the plain
            // column at some ordinal n and its _enc partner at n + 1. Every column appended after
            // this block shifts by two.
            if (columnNames.Contains("Employer_ID_EIN_"))
            {
                // Identifier columns come in pairs. The _enc column is selected whenever the plain
                // column is listed, so both must exist in [1095-B] together.
                _select += "a.[Employer_ID_EIN_], ";
                // Selecting the _enc column is driven only by the plain name's presence;
                // "Employer_ID_EIN__enc" itself is never checked in the set.
                _select += "a.[Employer_ID_EIN__enc], ";
            }


            // Employer fields are split. Name, EIN, city and state are checked in this early
            // stretch, while Employer_Address_, Employer_Address_2_, Employer_ZIP_code_ and
            // Employer_Country_code_ come near the end, so their ordinals are far apart.
            if (columnNames.Contains("Employer_City_town_"))
            {
                _select += "a.[Employer_City_town_], ";
            }


            if (columnNames.Contains("Employer_State_province_"))
            {
                _select += "a.[Employer_State_province_], ";
            }


            // Issuer columns start here but are not contiguous. Name, EIN, telephone, address,
            // city and state follow in this stretch, while Issuer_Zipcode_, Issuer_Country_code_,
            // Issuer_Address2_ and Issuer_Email_ are appended near the end. Their positions follow
            // block order, not any grouping by name.
            if (columnNames.Contains("Issuer_Name_"))
            {
                _select += "a.[Issuer_Name_], ";
            }


            if (columnNames.Contains("Issuer_EIN_"))
            {
                // Same pairing as the employer EIN: the presence of the plain name also pulls in
                // Issuer_EIN__enc.
                _select += "a.[Issuer_EIN_], ";
                // The _enc partner is appended directly after Issuer_EIN_, with no other block
                // between them, so the two always sit at adjacent ordinals whenever they appear.
                _select += "a.[Issuer_EIN__enc], ";
            }


            if (columnNames.Contains("Issuer_Telephone_"))
            {
                _select += "a.[Issuer_Telephone_], ";
            }


            if (columnNames.Contains("Issuer_Address_"))
            {
                _select += "a.[Issuer_Address_], ";
            }


            if (columnNames.Contains("Issuer_City_town_"))
            {
                _select += "a.[Issuer_City_town_], ";
            }


            if (columnNames.Contains("Issuer_State_province_"))
            {
                _select += "a.[Issuer_State_province_], ";
            }


            // Covered_all_12_months1_ is checked here. Its siblings 2 to 6 are checked much
            // further down, and 7 onward are interleaved with their month columns. The numeric
            // suffix therefore says nothing about where a column lands in the result.
            if (columnNames.Contains("Covered_all_12_months1_"))
            {
                _select += "a.[Covered_all_12_months1_], ";
            }


            // Covered_DOB1_ comes before the identifier and name columns for entry 1, which are
            // checked later, so the fields of one covered entry are not adjacent in the result.
            if (columnNames.Contains("Covered_DOB1_"))
            {
                _select += "a.[Covered_DOB1_], ";
            }


            // Month columns for entry 1 start with Feb1_ and Nov1_ here. Jan1_ and the other
            // months of entry 1 are checked later, after the coverage flags for entries 2 to 6.
            // Code that walked twelve consecutive month ordinals would read the wrong columns.
            if (columnNames.Contains("Feb1_"))
            {
                _select += "a.[Feb1_], ";
            }


            if (columnNames.Contains("Nov1_"))
            {
                _select += "a.[Nov1_], ";
            }


            // Apr2_ belongs to entry 2, yet it is checked before the rest of entry 1's months and
            // before any other entry-2 month. When listed, it appears ahead of Jan1_ in the
            // result.
            if (columnNames.Contains("Apr2_"))
            {
                _select += "a.[Apr2_], ";
            }


            // Entry 3's identifier is checked ahead of entries 1 and 2, whose SSN_TIN blocks come
            // further down, so identifier columns are not in numeric order either.
            if (columnNames.Contains("Covered_SSN_TIN3_"))
            {
                // Each Covered_SSN_TIN column pulls in its _enc partner. This pairing repeats for
                // every numbered covered-person entry and for SSN_TIN_.
                _select += "a.[Covered_SSN_TIN3_], ";
                // The partner should be found by the name Covered_SSN_TIN3__enc. It is the next
                // column only because these two appends are consecutive.
                _select += "a.[Covered_SSN_TIN3__enc], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN5_"))
            {
                _select += "a.[Covered_SSN_TIN5_], ";
                _select += "a.[Covered_SSN_TIN5__enc], ";
            }


            // Corrected_ sits between two runs of covered-entry columns. Like Void_, it is a
            // single column with no _enc partner.
            if (columnNames.Contains("Corrected_"))
            {
                _select += "a.[Corrected_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial1_"))
            {
                _select += "a.[Covered_MiddleInitial1_], ";
            }


            // Entry 1's identifier pair appears after those of entries 3 and 5 and before those of
            // 2, 4 and 6, following block order.
            if (columnNames.Contains("Covered_SSN_TIN1_"))
            {
                _select += "a.[Covered_SSN_TIN1_], ";
                _select += "a.[Covered_SSN_TIN1__enc], ";
            }


            // First and last names for entry 1 are adjacent here, but Covered_MiddleInitial1_ was
            // appended two blocks earlier, before the SSN_TIN pair. Code that assembles a full
            // name must fetch the three parts by name.
            if (columnNames.Contains("Covered_FirstName1_"))
            {
                _select += "a.[Covered_FirstName1_], ";
            }


            if (columnNames.Contains("Covered_LastName1_"))
            {
                _select += "a.[Covered_LastName1_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN2_"))
            {
                _select += "a.[Covered_SSN_TIN2_], ";
                _select += "a.[Covered_SSN_TIN2__enc], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN4_"))
            {
                _select += "a.[Covered_SSN_TIN4_], ";
                _select += "a.[Covered_SSN_TIN4__enc], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN6_"))
            {
                _select += "a.[Covered_SSN_TIN6_], ";
                _select += "a.[Covered_SSN_TIN6__enc], ";
            }


            // Dates of birth for entries 2, 4 and 6 are checked in this run. Those for entries 3
            // and 5 come later, just before their month columns.
            if (columnNames.Contains("Covered_DOB2_"))
            {
                _select += "a.[Covered_DOB2_], ";
            }


            if (columnNames.Contains("Covered_DOB4_"))
            {
                _select += "a.[Covered_DOB4_], ";
            }


            if (columnNames.Contains("Covered_DOB6_"))
            {
                _select += "a.[Covered_DOB6_], ";
            }


            // Coverage flags 2 to 6 are checked one after another here, so when all five are
            // listed they take five adjacent ordinals, unlike flag 1, which was appended far
            // earlier.
            if (columnNames.Contains("Covered_all_12_months2_"))
            {
                _select += "a.[Covered_all_12_months2_], ";
            }


            if (columnNames.Contains("Covered_all_12_months3_"))
            {
                _select += "a.[Covered_all_12_months3_], ";
            }


            if (columnNames.Contains("Covered_all_12_months4_"))
            {
                _select += "a.[Covered_all_12_months4_], ";
            }


            if (columnNames.Contains("Covered_all_12_months5_"))
            {
                _select += "a.[Covered_all_12_months5_], ";
            }


            if (columnNames.Contains("Covered_all_12_months6_"))
            {
                _select += "a.[Covered_all_12_months6_], ";
            }


            // The remaining months of entry 1 start here in calendar order, skipping Feb1_ and
            // Nov1_, which were appended earlier. Dec1_ closes the run.
            if (columnNames.Contains("Jan1_"))
            {
                _select += "a.[Jan1_], ";
            }


            if (columnNames.Contains("Mar1_"))
            {
                _select += "a.[Mar1_], ";
            }


            if (columnNames.Contains("Apr1_"))
            {
                _select += "a.[Apr1_], ";
            }


            if (columnNames.Contains("May1_"))
            {
                _select += "a.[May1_], ";
            }


            if (columnNames.Contains("Jun1_"))
            {
                _select += "a.[Jun1_], ";
            }


            if (columnNames.Contains("Jul1_"))
            {
                _select += "a.[Jul1_], ";
            }


            if (columnNames.Contains("Aug1_"))
            {
                _select += "a.[Aug1_], ";
            }


            if (columnNames.Contains("Sep1_"))
            {
                _select += "a.[Sep1_], ";
            }


            if (columnNames.Contains("Oct1_"))
            {
                _select += "a.[Oct1_], ";
            }


            if (columnNames.Contains("Dec1_"))
            {
                _select += "a.[Dec1_], ";
            }


            // Entry 2's months follow the same split: Feb2_ and Nov2_ first, then Jan2_ and the
            // rest, with Apr2_ already appended near the top.
            if (columnNames.Contains("Feb2_"))
            {
                _select += "a.[Feb2_], ";
            }


            if (columnNames.Contains("Nov2_"))
            {
                _select += "a.[Nov2_], ";
            }


            if (columnNames.Contains("Jan2_"))
            {
                _select += "a.[Jan2_], ";
            }


            if (columnNames.Contains("Mar2_"))
            {
                _select += "a.[Mar2_], ";
            }


            if (columnNames.Contains("May2_"))
            {
                _select += "a.[May2_], ";
            }


            if (columnNames.Contains("Jun2_"))
            {
                _select += "a.[Jun2_], ";
            }


            if (columnNames.Contains("Jul2_"))
            {
                _select += "a.[Jul2_], ";
            }


            if (columnNames.Contains("Aug2_"))
            {
                _select += "a.[Aug2_], ";
            }


            if (columnNames.Contains("Sep2_"))
            {
                _select += "a.[Sep2_], ";
            }


            if (columnNames.Contains("Oct2_"))
            {
                _select += "a.[Oct2_], ";
            }


            if (columnNames.Contains("Dec2_"))
            {
                _select += "a.[Dec2_], ";
            }


            // Middle initials for entries 2 and 3 come here, apart from their first and last
            // names, which are checked after entry 6's months.
            if (columnNames.Contains("Covered_MiddleInitial2_"))
            {
                _select += "a.[Covered_MiddleInitial2_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial3_"))
            {
                _select += "a.[Covered_MiddleInitial3_], ";
            }


            // Entry 3's date of birth comes before its months. Those months run Mar, Apr, Feb,
            // Nov, Jan, then May to Oct and Dec, so even within one entry the month order in the
            // result is not calendar order.
            if (columnNames.Contains("Covered_DOB3_"))
            {
                _select += "a.[Covered_DOB3_], ";
            }


            if (columnNames.Contains("Mar3_"))
            {
                _select += "a.[Mar3_], ";
            }


            if (columnNames.Contains("Apr3_"))
            {
                _select += "a.[Apr3_], ";
            }


            if (columnNames.Contains("Feb3_"))
            {
                _select += "a.[Feb3_], ";
            }


            if (columnNames.Contains("Nov3_"))
            {
                _select += "a.[Nov3_], ";
            }


            if (columnNames.Contains("Jan3_"))
            {
                _select += "a.[Jan3_], ";
            }


            if (columnNames.Contains("May3_"))
            {
                _select += "a.[May3_], ";
            }


            if (columnNames.Contains("Jun3_"))
            {
                _select += "a.[Jun3_], ";
            }


            if (columnNames.Contains("Jul3_"))
            {
                _select += "a.[Jul3_], ";
            }


            if (columnNames.Contains("Aug3_"))
            {
                _select += "a.[Aug3_], ";
            }


            if (columnNames.Contains("Sep3_"))
            {
                _select += "a.[Sep3_], ";
            }


            if (columnNames.Contains("Oct3_"))
            {
                _select += "a.[Oct3_], ";
            }


            if (columnNames.Contains("Dec3_"))
            {
                _select += "a.[Dec3_], ";
            }


            // Entry 4 starts with its middle initial and then uses entry 3's month order. Its date
            // of birth was appended earlier, with the other even-numbered dates.
            if (columnNames.Contains("Covered_MiddleInitial4_"))
            {
                _select += "a.[Covered_MiddleInitial4_], ";
            }


            if (columnNames.Contains("Mar4_"))
            {
                _select += "a.[Mar4_], ";
            }


            if (columnNames.Contains("Apr4_"))
            {
                _select += "a.[Apr4_], ";
            }


            if (columnNames.Contains("Feb4_"))
            {
                _select += "a.[Feb4_], ";
            }


            if (columnNames.Contains("Nov4_"))
            {
                _select += "a.[Nov4_], ";
            }


            if (columnNames.Contains("Jan4_"))
            {
                _select += "a.[Jan4_], ";
            }


            if (columnNames.Contains("May4_"))
            {
                _select += "a.[May4_], ";
            }


            if (columnNames.Contains("Jun4_"))
            {
                _select += "a.[Jun4_], ";
            }


            if (columnNames.Contains("Jul4_"))
            {
                _select += "a.[Jul4_], ";
            }


            if (columnNames.Contains("Aug4_"))
            {
                _select += "a.[Aug4_], ";
            }


            if (columnNames.Contains("Sep4_"))
            {
                _select += "a.[Sep4_], ";
            }


            if (columnNames.Contains("Oct4_"))
            {
                _select += "a.[Oct4_], ";
            }


            if (columnNames.Contains("Dec4_"))
            {
                _select += "a.[Dec4_], ";
            }


            // Entry 5 starts with its middle initial and date of birth, then its months in the
            // same Mar, Apr, Feb, Nov, Jan order used for entries 3 and 4.
            if (columnNames.Contains("Covered_MiddleInitial5_"))
            {
                _select += "a.[Covered_MiddleInitial5_], ";
            }


            if (columnNames.Contains("Covered_DOB5_"))
            {
                _select += "a.[Covered_DOB5_], ";
            }


            if (columnNames.Contains("Mar5_"))
            {
                _select += "a.[Mar5_], ";
            }


            if (columnNames.Contains("Apr5_"))
            {
                _select += "a.[Apr5_], ";
            }


            if (columnNames.Contains("Feb5_"))
            {
                _select += "a.[Feb5_], ";
            }


            if (columnNames.Contains("Nov5_"))
            {
                _select += "a.[Nov5_], ";
            }


            if (columnNames.Contains("Jan5_"))
            {
                _select += "a.[Jan5_], ";
            }


            if (columnNames.Contains("May5_"))
            {
                _select += "a.[May5_], ";
            }


            if (columnNames.Contains("Jun5_"))
            {
                _select += "a.[Jun5_], ";
            }


            if (columnNames.Contains("Jul5_"))
            {
                _select += "a.[Jul5_], ";
            }


            if (columnNames.Contains("Aug5_"))
            {
                _select += "a.[Aug5_], ";
            }


            if (columnNames.Contains("Sep5_"))
            {
                _select += "a.[Sep5_], ";
            }


            if (columnNames.Contains("Oct5_"))
            {
                _select += "a.[Oct5_], ";
            }


            if (columnNames.Contains("Dec5_"))
            {
                _select += "a.[Dec5_], ";
            }


            // Entry 6 has only its months in this run, in the same order as entries 3 to 5. Its
            // date of birth and coverage flag were appended earlier, and its middle initial comes
            // later.
            if (columnNames.Contains("Mar6_"))
            {
                _select += "a.[Mar6_], ";
            }


            if (columnNames.Contains("Apr6_"))
            {
                _select += "a.[Apr6_], ";
            }


            if (columnNames.Contains("Feb6_"))
            {
                _select += "a.[Feb6_], ";
            }


            if (columnNames.Contains("Nov6_"))
            {
                _select += "a.[Nov6_], ";
            }


            if (columnNames.Contains("Jan6_"))
            {
                _select += "a.[Jan6_], ";
            }


            if (columnNames.Contains("May6_"))
            {
                _select += "a.[May6_], ";
            }


            if (columnNames.Contains("Jun6_"))
            {
                _select += "a.[Jun6_], ";
            }


            if (columnNames.Contains("Jul6_"))
            {
                _select += "a.[Jul6_], ";
            }


            if (columnNames.Contains("Aug6_"))
            {
                _select += "a.[Aug6_], ";
            }


            if (columnNames.Contains("Sep6_"))
            {
                _select += "a.[Sep6_], ";
            }


            if (columnNames.Contains("Oct6_"))
            {
                _select += "a.[Oct6_], ";
            }


            if (columnNames.Contains("Dec6_"))
            {
                _select += "a.[Dec6_], ";
            }


            // First and last names for entries 2 to 6 are appended here. Entries 2, 3 and 6 check
            // the first name before the last name, while entries 4 and 5 check the last name
            // first, so the pair has no fixed order.
            if (columnNames.Contains("Covered_FirstName2_"))
            {
                _select += "a.[Covered_FirstName2_], ";
            }


            if (columnNames.Contains("Covered_LastName2_"))
            {
                _select += "a.[Covered_LastName2_], ";
            }


            if (columnNames.Contains("Covered_FirstName3_"))
            {
                _select += "a.[Covered_FirstName3_], ";
            }


            if (columnNames.Contains("Covered_LastName3_"))
            {
                _select += "a.[Covered_LastName3_], ";
            }


            if (columnNames.Contains("Covered_LastName4_"))
            {
                _select += "a.[Covered_LastName4_], ";
            }


            if (columnNames.Contains("Covered_FirstName4_"))
            {
                _select += "a.[Covered_FirstName4_], ";
            }


            if (columnNames.Contains("Covered_LastName5_"))
            {
                _select += "a.[Covered_LastName5_], ";
            }


            if (columnNames.Contains("Covered_FirstName5_"))
            {
                _select += "a.[Covered_FirstName5_], ";
            }


            if (columnNames.Contains("Covered_FirstName6_"))
            {
                _select += "a.[Covered_FirstName6_], ";
            }


            if (columnNames.Contains("Covered_LastName6_"))
            {
                _select += "a.[Covered_LastName6_], ";
            }


            // Entry 6's middle initial is the last name part for entries 1 to 6, appended after
            // its first and last names.
            if (columnNames.Contains("Covered_MiddleInitial6_"))
            {
                _select += "a.[Covered_MiddleInitial6_], ";
            }


            // These columns carry no entry number and form their own group. They are followed by
            // SSN_TIN_ with its partner, and then Date_of_birth_.
            if (columnNames.Contains("First_name_"))
            {
                _select += "a.[First_name_], ";
            }


            if (columnNames.Contains("Middle_name_"))
            {
                _select += "a.[Middle_name_], ";
            }


            if (columnNames.Contains("Last_name_"))
            {
                _select += "a.[Last_name_], ";
            }


            if (columnNames.Contains("SSN_TIN_"))
            {
                // Same pairing for the top-level SSN_TIN_ column and its _enc partner.
                _select += "a.[SSN_TIN_], ";
                // The partner name is the plain name "SSN_TIN_" followed by "_enc", which gives
                // the double underscore. Every _enc literal in this method follows that pattern,
                // and each must match the table column exactly.
                _select += "a.[SSN_TIN__enc], ";
            }


            if (columnNames.Contains("Date_of_birth_"))
            {
                _select += "a.[Date_of_birth_], ";
            }


            // From entry 7 on, each entry's coverage flag is checked together with its months.
            // Entry 7 puts the flag first and then Jan7_ to Dec7_ in calendar order.
            if (columnNames.Contains("Covered_all_12_months7_"))
            {
                _select += "a.[Covered_all_12_months7_], ";
            }


            if (columnNames.Contains("Jan7_"))
            {
                _select += "a.[Jan7_], ";
            }


            if (columnNames.Contains("Feb7_"))
            {
                _select += "a.[Feb7_], ";
            }


            if (columnNames.Contains("Mar7_"))
            {
                _select += "a.[Mar7_], ";
            }


            if (columnNames.Contains("Apr7_"))
            {
                _select += "a.[Apr7_], ";
            }


            if (columnNames.Contains("May7_"))
            {
                _select += "a.[May7_], ";
            }


            if (columnNames.Contains("Jun7_"))
            {
                _select += "a.[Jun7_], ";
            }


            if (columnNames.Contains("Jul7_"))
            {
                _select += "a.[Jul7_], ";
            }


            if (columnNames.Contains("Aug7_"))
            {
                _select += "a.[Aug7_], ";
            }


            if (columnNames.Contains("Sep7_"))
            {
                _select += "a.[Sep7_], ";
            }


            if (columnNames.Contains("Oct7_"))
            {
                _select += "a.[Oct7_], ";
            }


            if (columnNames.Contains("Nov7_"))
            {
                _select += "a.[Nov7_], ";
            }


            if (columnNames.Contains("Dec7_"))
            {
                _select += "a.[Dec7_], ";
            }


            // Entry 8 starts with Jan8_, then its coverage flag, then Feb8_ to Dec8_ in calendar
            // order, so the flag sits between January and February in the result. Entry 9 repeats
            // this layout.
            if (columnNames.Contains("Jan8_"))
            {
                _select += "a.[Jan8_], ";
            }


            if (columnNames.Contains("Covered_all_12_months8_"))
            {
                _select += "a.[Covered_all_12_months8_], ";
            }


            if (columnNames.Contains("Feb8_"))
            {
                _select += "a.[Feb8_], ";
            }


            if (columnNames.Contains("Mar8_"))
            {
                _select += "a.[Mar8_], ";
            }


            if (columnNames.Contains("Apr8_"))
            {
                _select += "a.[Apr8_], ";
            }


            if (columnNames.Contains("May8_"))
            {
                _select += "a.[May8_], ";
            }


            if (columnNames.Contains("Jun8_"))
            {
                _select += "a.[Jun8_], ";
            }


            if (columnNames.Contains("Jul8_"))
            {
                _select += "a.[Jul8_], ";
            }


            if (columnNames.Contains("Aug8_"))
            {
                _select += "a.[Aug8_], ";
            }


            if (columnNames.Contains("Sep8_"))
            {
                _select += "a.[Sep8_], ";
            }


            if (columnNames.Contains("Oct8_"))
            {
                _select += "a.[Oct8_], ";
            }


            if (columnNames.Contains("Nov8_"))
            {
                _select += "a.[Nov8_], ";
            }


            if (columnNames.Contains("Dec8_"))
            {
                _select += "a.[Dec8_], ";
            }


            if (columnNames.Contains("Jan9_"))
            {
                _select += "a.[Jan9_], ";
            }


            if (columnNames.Contains("Covered_all_12_months9_"))
            {
                _select += "a.[Covered_all_12_months9_], ";
            }


            if (columnNames.Contains("Feb9_"))
            {
                _select += "a.[Feb9_], ";
            }


            if (columnNames.Contains("Mar9_"))
            {
                _select += "a.[Mar9_], ";
            }


            if (columnNames.Contains("Apr9_"))
            {
                _select += "a.[Apr9_], ";
            }


            if (columnNames.Contains("May9_"))
            {
                _select += "a.[May9_], ";
            }


            if (columnNames.Contains("Jun9_"))
            {
                _select += "a.[Jun9_], ";
            }


            if (columnNames.Contains("Jul9_"))
            {
                _select += "a.[Jul9_], ";
            }


            if (columnNames.Contains("Aug9_"))
            {
                _select += "a.[Aug9_], ";
            }


            if (columnNames.Contains("Sep9_"))
            {
                _select += "a.[Sep9_], ";
            }


            if (columnNames.Contains("Oct9_"))
            {
                _select += "a.[Oct9_], ";
            }


            if (columnNames.Contains("Nov9_"))
            {
                _select += "a.[Nov9_], ";
            }


            if (columnNames.Contains("Dec9_"))
            {
                _select += "a.[Dec9_], ";
            }


            // Entry 10 follows the entry 8 layout, except that May10_ is not in this run. Its
            // block is appended later, among entry 11's months.
            if (columnNames.Contains("Jan10_"))
            {
                _select += "a.[Jan10_], ";
            }


            if (columnNames.Contains("Covered_all_12_months10_"))
            {
                _select += "a.[Covered_all_12_months10_], ";
            }


            if (columnNames.Contains("Feb10_"))
            {
                _select += "a.[Feb10_], ";
            }


            if (columnNames.Contains("Mar10_"))
            {
                _select += "a.[Mar10_], ";
            }


            if (columnNames.Contains("Apr10_"))
            {
                _select += "a.[Apr10_], ";
            }


            if (columnNames.Contains("Jun10_"))
            {
                _select += "a.[Jun10_], ";
            }


            if (columnNames.Contains("Jul10_"))
            {
                _select += "a.[Jul10_], ";
            }


            if (columnNames.Contains("Aug10_"))
            {
                _select += "a.[Aug10_], ";
            }


            if (columnNames.Contains("Sep10_"))
            {
                _select += "a.[Sep10_], ";
            }


            if (columnNames.Contains("Oct10_"))
            {
                _select += "a.[Oct10_], ";
            }


            if (columnNames.Contains("Nov10_"))
            {
                _select += "a.[Nov10_], ";
            }


            if (columnNames.Contains("Dec10_"))
            {
                _select += "a.[Dec10_], ";
            }


            if (columnNames.Contains("Jan11_"))
            {
                _select += "a.[Jan11_], ";
            }


            if (columnNames.Contains("Covered_all_12_months11_"))
            {
                _select += "a.[Covered_all_12_months11_], ";
            }


            if (columnNames.Contains("Feb11_"))
            {
                _select += "a.[Feb11_], ";
            }


            if (columnNames.Contains("Mar11_"))
            {
                _select += "a.[Mar11_], ";
            }


            if (columnNames.Contains("Apr11_"))
            {
                _select += "a.[Apr11_], ";
            }


            // May10_ is checked here, after Apr11_. When both entries are listed, May10_ appears
            // among entry 11's columns rather than next to Apr10_.
            if (columnNames.Contains("May10_"))
            {
                _select += "a.[May10_], ";
            }


            if (columnNames.Contains("Jun11_"))
            {
                _select += "a.[Jun11_], ";
            }


            if (columnNames.Contains("Jul11_"))
            {
                _select += "a.[Jul11_], ";
            }


            if (columnNames.Contains("Aug11_"))
            {
                _select += "a.[Aug11_], ";
            }


            if (columnNames.Contains("Sep11_"))
            {
                _select += "a.[Sep11_], ";
            }


            if (columnNames.Contains("Oct11_"))
            {
                _select += "a.[Oct11_], ";
            }


            if (columnNames.Contains("Nov11_"))
            {
                _select += "a.[Nov11_], ";
            }


            if (columnNames.Contains("Dec11_"))
            {
                _select += "a.[Dec11_], ";
            }


            // May11_ comes after Dec11_, at the end of entry 11's run rather than between April
            // and June.
            if (columnNames.Contains("May11_"))
            {
                _select += "a.[May11_], ";
            }


            // Entry 12 runs Jan, flag, Feb, Mar, Apr, then Jul to Dec, then May12_. Jun12_ is
            // appended later, inside entry 13's run.
            if (columnNames.Contains("Jan12_"))
            {
                _select += "a.[Jan12_], ";
            }


            if (columnNames.Contains("Covered_all_12_months12_"))
            {
                _select += "a.[Covered_all_12_months12_], ";
            }


            if (columnNames.Contains("Feb12_"))
            {
                _select += "a.[Feb12_], ";
            }


            if (columnNames.Contains("Mar12_"))
            {
                _select += "a.[Mar12_], ";
            }


            if (columnNames.Contains("Apr12_"))
            {
                _select += "a.[Apr12_], ";
            }


            if (columnNames.Contains("Jul12_"))
            {
                _select += "a.[Jul12_], ";
            }


            if (columnNames.Contains("Aug12_"))
            {
                _select += "a.[Aug12_], ";
            }


            if (columnNames.Contains("Sep12_"))
            {
                _select += "a.[Sep12_], ";
            }


            if (columnNames.Contains("Oct12_"))
            {
                _select += "a.[Oct12_], ";
            }


            if (columnNames.Contains("Nov12_"))
            {
                _select += "a.[Nov12_], ";
            }


            if (columnNames.Contains("Dec12_"))
            {
                _select += "a.[Dec12_], ";
            }


            if (columnNames.Contains("May12_"))
            {
                _select += "a.[May12_], ";
            }


            if (columnNames.Contains("Jan13_"))
            {
                _select += "a.[Jan13_], ";
            }


            if (columnNames.Contains("Covered_all_12_months13_"))
            {
                _select += "a.[Covered_all_12_months13_], ";
            }


            if (columnNames.Contains("Feb13_"))
            {
                _select += "a.[Feb13_], ";
            }


            if (columnNames.Contains("Apr13_"))
            {
                _select += "a.[Apr13_], ";
            }


            // Jun12_ is checked after Apr13_, so it lands among entry 13's columns. Entry 13's own
            // Mar13_ is checked further down still, after Feb14_.
            if (columnNames.Contains("Jun12_"))
            {
                _select += "a.[Jun12_], ";
            }


            if (columnNames.Contains("Jul13_"))
            {
                _select += "a.[Jul13_], ";
            }


            if (columnNames.Contains("Aug13_"))
            {
                _select += "a.[Aug13_], ";
            }


            if (columnNames.Contains("Sep13_"))
            {
                _select += "a.[Sep13_], ";
            }


            if (columnNames.Contains("Oct13_"))
            {
                _select += "a.[Oct13_], ";
            }


            if (columnNames.Contains("Nov13_"))
            {
                _select += "a.[Nov13_], ";
            }


            if (columnNames.Contains("Dec13_"))
            {
                _select += "a.[Dec13_], ";
            }


            if (columnNames.Contains("May13_"))
            {
                _select += "a.[May13_], ";
            }


            if (columnNames.Contains("Jun13_"))
            {
                _select += "a.[Jun13_], ";
            }


            if (columnNames.Contains("Jan14_"))
            {
                _select += "a.[Jan14_], ";
            }


            if (columnNames.Contains("Covered_all_12_months14_"))
            {
                _select += "a.[Covered_all_12_months14_], ";
            }


            if (columnNames.Contains("Feb14_"))
            {
                _select += "a.[Feb14_], ";
            }


            // Mar13_ is checked after Feb14_, so it lands inside entry 14's run.
            if (columnNames.Contains("Mar13_"))
            {
                _select += "a.[Mar13_], ";
            }


            if (columnNames.Contains("Apr14_"))
            {
                _select += "a.[Apr14_], ";
            }


            if (columnNames.Contains("Jul14_"))
            {
                _select += "a.[Jul14_], ";
            }


            if (columnNames.Contains("Aug14_"))
            {
                _select += "a.[Aug14_], ";
            }


            if (columnNames.Contains("Sep14_"))
            {
                _select += "a.[Sep14_], ";
            }


            if (columnNames.Contains("Oct14_"))
            {
                _select += "a.[Oct14_], ";
            }


            if (columnNames.Contains("Nov14_"))
            {
                _select += "a.[Nov14_], ";
            }


            if (columnNames.Contains("Dec14_"))
            {
                _select += "a.[Dec14_], ";
            }


            if (columnNames.Contains("May14_"))
            {
                _select += "a.[May14_], ";
            }


            if (columnNames.Contains("Jun14_"))
            {
                _select += "a.[Jun14_], ";
            }


            // Mar14_ closes entry 14's run after Jun14_. Entries 14 to 18 all use the order Jan,
            // flag, Feb, Apr, Jul to Dec, May, Jun, Mar, with entry 14 also holding Mar13_ after
            // Feb14_.
            if (columnNames.Contains("Mar14_"))
            {
                _select += "a.[Mar14_], ";
            }


            if (columnNames.Contains("Jan15_"))
            {
                _select += "a.[Jan15_], ";
            }


            if (columnNames.Contains("Covered_all_12_months15_"))
            {
                _select += "a.[Covered_all_12_months15_], ";
            }


            if (columnNames.Contains("Feb15_"))
            {
                _select += "a.[Feb15_], ";
            }


            if (columnNames.Contains("Apr15_"))
            {
                _select += "a.[Apr15_], ";
            }


            if (columnNames.Contains("Jul15_"))
            {
                _select += "a.[Jul15_], ";
            }


            if (columnNames.Contains("Aug15_"))
            {
                _select += "a.[Aug15_], ";
            }


            if (columnNames.Contains("Sep15_"))
            {
                _select += "a.[Sep15_], ";
            }


            if (columnNames.Contains("Oct15_"))
            {
                _select += "a.[Oct15_], ";
            }


            if (columnNames.Contains("Nov15_"))
            {
                _select += "a.[Nov15_], ";
            }


            if (columnNames.Contains("Dec15_"))
            {
                _select += "a.[Dec15_], ";
            }


            if (columnNames.Contains("May15_"))
            {
                _select += "a.[May15_], ";
            }


            if (columnNames.Contains("Jun15_"))
            {
                _select += "a.[Jun15_], ";
            }


            if (columnNames.Contains("Mar15_"))
            {
                _select += "a.[Mar15_], ";
            }


            if (columnNames.Contains("Jan16_"))
            {
                _select += "a.[Jan16_], ";
            }


            if (columnNames.Contains("Covered_all_12_months16_"))
            {
                _select += "a.[Covered_all_12_months16_], ";
            }


            if (columnNames.Contains("Feb16_"))
            {
                _select += "a.[Feb16_], ";
            }


            if (columnNames.Contains("Apr16_"))
            {
                _select += "a.[Apr16_], ";
            }


            if (columnNames.Contains("Jul16_"))
            {
                _select += "a.[Jul16_], ";
            }


            if (columnNames.Contains("Aug16_"))
            {
                _select += "a.[Aug16_], ";
            }


            if (columnNames.Contains("Sep16_"))
            {
                _select += "a.[Sep16_], ";
            }


            if (columnNames.Contains("Oct16_"))
            {
                _select += "a.[Oct16_], ";
            }


            if (columnNames.Contains("Nov16_"))
            {
                _select += "a.[Nov16_], ";
            }


            if (columnNames.Contains("Dec16_"))
            {
                _select += "a.[Dec16_], ";
            }


            if (columnNames.Contains("May16_"))
            {
                _select += "a.[May16_], ";
            }


            if (columnNames.Contains("Jun16_"))
            {
                _select += "a.[Jun16_], ";
            }


            if (columnNames.Contains("Mar16_"))
            {
                _select += "a.[Mar16_], ";
            }


            if (columnNames.Contains("Jan17_"))
            {
                _select += "a.[Jan17_], ";
            }


            if (columnNames.Contains("Covered_all_12_months17_"))
            {
                _select += "a.[Covered_all_12_months17_], ";
            }


            if (columnNames.Contains("Feb17_"))
            {
                _select += "a.[Feb17_], ";
            }


            if (columnNames.Contains("Apr17_"))
            {
                _select += "a.[Apr17_], ";
            }


            if (columnNames.Contains("Jul17_"))
            {
                _select += "a.[Jul17_], ";
            }


            if (columnNames.Contains("Aug17_"))
            {
                _select += "a.[Aug17_], ";
            }


            if (columnNames.Contains("Sep17_"))
            {
                _select += "a.[Sep17_], ";
            }


            if (columnNames.Contains("Oct17_"))
            {
                _select += "a.[Oct17_], ";
            }


            if (columnNames.Contains("Nov17_"))
            {
                _select += "a.[Nov17_], ";
            }


            if (columnNames.Contains("Dec17_"))
            {
                _select += "a.[Dec17_], ";
            }


            if (columnNames.Contains("May17_"))
            {
                _select += "a.[May17_], ";
            }


            if (columnNames.Contains("Jun17_"))
            {
                _select += "a.[Jun17_], ";
            }


            if (columnNames.Contains("Mar17_"))
            {
                _select += "a.[Mar17_], ";
            }


            if (columnNames.Contains("Jan18_"))
            {
                _select += "a.[Jan18_], ";
            }


            if (columnNames.Contains("Covered_all_12_months18_"))
            {
                _select += "a.[Covered_all_12_months18_], ";
            }


            if (columnNames.Contains("Feb18_"))
            {
                _select += "a.[Feb18_], ";
            }


            if (columnNames.Contains("Apr18_"))
            {
                _select += "a.[Apr18_], ";
            }


            if (columnNames.Contains("Jul18_"))
            {
                _select += "a.[Jul18_], ";
            }


            if (columnNames.Contains("Aug18_"))
            {
                _select += "a.[Aug18_], ";
            }


            if (columnNames.Contains("Sep18_"))
            {
                _select += "a.[Sep18_], ";
            }


            if (columnNames.Contains("Oct18_"))
            {
                _select += "a.[Oct18_], ";
            }


            if (columnNames.Contains("Nov18_"))
            {
                _select += "a.[Nov18_], ";
            }


            if (columnNames.Contains("Dec18_"))
            {
                _select += "a.[Dec18_], ";
            }


            if (columnNames.Contains("May18_"))
            {
                _select += "a.[May18_], ";
            }


            if (columnNames.Contains("Jun18_"))
            {
                _select += "a.[Jun18_], ";
            }


            // Mar18_ is the last month column; no month block is checked after this one.
            if (columnNames.Contains("Mar18_"))
            {
                _select += "a.[Mar18_], ";
            }


            // Identifiers and dates of birth for entries 7 to 18 are checked in this run. Each
            // identifier block adds two columns, so with all twelve listed this run contributes
            // twenty-four identifier columns plus up to twelve dates.
            if (columnNames.Contains("Covered_SSN_TIN7_"))
            {
                _select += "a.[Covered_SSN_TIN7_], ";
                _select += "a.[Covered_SSN_TIN7__enc], ";
            }


            if (columnNames.Contains("Covered_DOB7_"))
            {
                _select += "a.[Covered_DOB7_], ";
            }


            // Within this run, the date and identifier order varies by entry: entry 7 puts its
            // identifier first, while entry 8 puts its date first.
            if (columnNames.Contains("Covered_DOB8_"))
            {
                _select += "a.[Covered_DOB8_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN8_"))
            {
                _select += "a.[Covered_SSN_TIN8_], ";
                _select += "a.[Covered_SSN_TIN8__enc], ";
            }


            if (columnNames.Contains("Covered_DOB9_"))
            {
                _select += "a.[Covered_DOB9_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN9_"))
            {
                _select += "a.[Covered_SSN_TIN9_], ";
                _select += "a.[Covered_SSN_TIN9__enc], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN10_"))
            {
                _select += "a.[Covered_SSN_TIN10_], ";
                _select += "a.[Covered_SSN_TIN10__enc], ";
            }


            if (columnNames.Contains("Covered_DOB10_"))
            {
                _select += "a.[Covered_DOB10_], ";
            }


            if (columnNames.Contains("Covered_DOB11_"))
            {
                _select += "a.[Covered_DOB11_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN11_"))
            {
                _select += "a.[Covered_SSN_TIN11_], ";
                _select += "a.[Covered_SSN_TIN11__enc], ";
            }


            if (columnNames.Contains("Covered_DOB12_"))
            {
                _select += "a.[Covered_DOB12_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN12_"))
            {
                _select += "a.[Covered_SSN_TIN12_], ";
                _select += "a.[Covered_SSN_TIN12__enc], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN13_"))
            {
                _select += "a.[Covered_SSN_TIN13_], ";
                _select += "a.[Covered_SSN_TIN13__enc], ";
            }


            if (columnNames.Contains("Covered_DOB13_"))
            {
                _select += "a.[Covered_DOB13_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN14_"))
            {
                _select += "a.[Covered_SSN_TIN14_], ";
                _select += "a.[Covered_SSN_TIN14__enc], ";
            }


            if (columnNames.Contains("Covered_DOB14_"))
            {
                _select += "a.[Covered_DOB14_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN15_"))
            {
                _select += "a.[Covered_SSN_TIN15_], ";
                _select += "a.[Covered_SSN_TIN15__enc], ";
            }


            if (columnNames.Contains("Covered_DOB15_"))
            {
                _select += "a.[Covered_DOB15_], ";
            }


            if (columnNames.Contains("Covered_DOB16_"))
            {
                _select += "a.[Covered_DOB16_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN16_"))
            {
                _select += "a.[Covered_SSN_TIN16_], ";
                _select += "a.[Covered_SSN_TIN16__enc], ";
            }


            if (columnNames.Contains("Covered_DOB17_"))
            {
                _select += "a.[Covered_DOB17_], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN17_"))
            {
                _select += "a.[Covered_SSN_TIN17_], ";
                _select += "a.[Covered_SSN_TIN17__enc], ";
            }


            if (columnNames.Contains("Covered_SSN_TIN18_"))
            {
                _select += "a.[Covered_SSN_TIN18_], ";
                _select += "a.[Covered_SSN_TIN18__enc], ";
            }


            if (columnNames.Contains("Covered_DOB18_"))
            {
                _select += "a.[Covered_DOB18_], ";
            }


            // Name parts for entries 7 to 18 come in threes. Entry 7 is checked first, middle,
            // last; entries 8 onward are checked last, middle, first. For those entries, the first
            // name is the third column of its trio when all three are listed.
            if (columnNames.Contains("Covered_FirstName7_"))
            {
                _select += "a.[Covered_FirstName7_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial7_"))
            {
                _select += "a.[Covered_MiddleInitial7_], ";
            }


            if (columnNames.Contains("Covered_LastName7_"))
            {
                _select += "a.[Covered_LastName7_], ";
            }


            if (columnNames.Contains("Covered_LastName8_"))
            {
                _select += "a.[Covered_LastName8_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial8_"))
            {
                _select += "a.[Covered_MiddleInitial8_], ";
            }


            if (columnNames.Contains("Covered_FirstName8_"))
            {
                _select += "a.[Covered_FirstName8_], ";
            }


            if (columnNames.Contains("Covered_LastName9_"))
            {
                _select += "a.[Covered_LastName9_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial9_"))
            {
                _select += "a.[Covered_MiddleInitial9_], ";
            }


            if (columnNames.Contains("Covered_FirstName9_"))
            {
                _select += "a.[Covered_FirstName9_], ";
            }


            if (columnNames.Contains("Covered_LastName10_"))
            {
                _select += "a.[Covered_LastName10_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial10_"))
            {
                _select += "a.[Covered_MiddleInitial10_], ";
            }


            if (columnNames.Contains("Covered_FirstName10_"))
            {
                _select += "a.[Covered_FirstName10_], ";
            }


            if (columnNames.Contains("Covered_LastName11_"))
            {
                _select += "a.[Covered_LastName11_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial11_"))
            {
                _select += "a.[Covered_MiddleInitial11_], ";
            }


            if (columnNames.Contains("Covered_FirstName11_"))
            {
                _select += "a.[Covered_FirstName11_], ";
            }


            if (columnNames.Contains("Covered_LastName12_"))
            {
                _select += "a.[Covered_LastName12_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial12_"))
            {
                _select += "a.[Covered_MiddleInitial12_], ";
            }


            if (columnNames.Contains("Covered_FirstName12_"))
            {
                _select += "a.[Covered_FirstName12_], ";
            }


            if (columnNames.Contains("Covered_LastName13_"))
            {
                _select += "a.[Covered_LastName13_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial13_"))
            {
                _select += "a.[Covered_MiddleInitial13_], ";
            }


            if (columnNames.Contains("Covered_FirstName13_"))
            {
                _select += "a.[Covered_FirstName13_], ";
            }


            if (columnNames.Contains("Covered_LastName14_"))
            {
                _select += "a.[Covered_LastName14_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial14_"))
            {
                _select += "a.[Covered_MiddleInitial14_], ";
            }


            if (columnNames.Contains("Covered_FirstName14_"))
            {
                _select += "a.[Covered_FirstName14_], ";
            }


            if (columnNames.Contains("Covered_LastName15_"))
            {
                _select += "a.[Covered_LastName15_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial15_"))
            {
                _select += "a.[Covered_MiddleInitial15_], ";
            }


            if (columnNames.Contains("Covered_FirstName15_"))
            {
                _select += "a.[Covered_FirstName15_], ";
            }


            if (columnNames.Contains("Covered_LastName16_"))
            {
                _select += "a.[Covered_LastName16_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial16_"))
            {
                _select += "a.[Covered_MiddleInitial16_], ";
            }


            if (columnNames.Contains("Covered_FirstName16_"))
            {
                _select += "a.[Covered_FirstName16_], ";
            }


            if (columnNames.Contains("Covered_LastName17_"))
            {
                _select += "a.[Covered_LastName17_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial17_"))
            {
                _select += "a.[Covered_MiddleInitial17_], ";
            }


            if (columnNames.Contains("Covered_FirstName17_"))
            {
                _select += "a.[Covered_FirstName17_], ";
            }


            if (columnNames.Contains("Covered_LastName18_"))
            {
                _select += "a.[Covered_LastName18_], ";
            }


            if (columnNames.Contains("Covered_MiddleInitial18_"))
            {
                _select += "a.[Covered_MiddleInitial18_], ";
            }


            if (columnNames.Contains("Covered_FirstName18_"))
            {
                _select += "a.[Covered_FirstName18_], ";
            }


            // Responsible, employer and issuer address fields are checked here in a mixed order,
            // not grouped by party. For example, Employer_Address_ falls between
            // Responsible_Address_ and Responsible_Address_2_.
            if (columnNames.Contains("Responsible_Address_"))
            {
                _select += "a.[Responsible_Address_], ";
            }


            if (columnNames.Contains("Employer_Address_"))
            {
                _select += "a.[Employer_Address_], ";
            }


            if (columnNames.Contains("Responsible_Address_2_"))
            {
                _select += "a.[Responsible_Address_2_], ";
            }


            if (columnNames.Contains("Responsible_Phone_"))
            {
                _select += "a.[Responsible_Phone_], ";
            }


            if (columnNames.Contains("Responsible_Email_"))
            {
                _select += "a.[Responsible_Email_], ";
            }


            if (columnNames.Contains("Employer_Address_2_"))
            {
                _select += "a.[Employer_Address_2_], ";
            }


            // Zip code literals differ by party: Employer_ZIP_code_ here, but Responsible_Zipcode_
            // and Issuer_Zipcode_ below. Each check matches only its own exact spelling.
            if (columnNames.Contains("Employer_ZIP_code_"))
            {
                _select += "a.[Employer_ZIP_code_], ";
            }


            if (columnNames.Contains("Employer_Country_code_"))
            {
                _select += "a.[Employer_Country_code_], ";
            }


            if (columnNames.Contains("Responsible_Zipcode_"))
            {
                _select += "a.[Responsible_Zipcode_], ";
            }


            if (columnNames.Contains("Responsible_Country_code_"))
            {
                _select += "a.[Responsible_Country_code_], ";
            }


            if (columnNames.Contains("Issuer_Zipcode_"))
            {
                _select += "a.[Issuer_Zipcode_], ";
            }


            if (columnNames.Contains("Issuer_Country_code_"))
            {
                _select += "a.[Issuer_Country_code_], ";
            }


            if (columnNames.Contains("Responsible_City_town_"))
            {
                _select += "a.[Responsible_City_town_], ";
            }


            // Origin_health_cover_ is a single column with no partner. It is checked between the
            // last responsible-party field and the issuer's second address line.
            if (columnNames.Contains("Origin_health_cover_"))
            {
                _select += "a.[Origin_health_cover_], ";
            }


            // Issuer_Address2_ has no underscore before the 2, unlike Responsible_Address_2_ and
            // Employer_Address_2_. Because lookups are exact, the list must carry this precise
            // spelling for the issuer column to be selected.
            if (columnNames.Contains("Issuer_Address2_"))
            {
                _select += "a.[Issuer_Address2_], ";
            }


            if (columnNames.Contains("Issuer_Email_"))
            {
                _select += "a.[Issuer_Email_], ";
            }


            // Suffix_ is the last block. When it is listed, its ", " is the separator the trim
            // removes; when it is not, the trim removes the separator of the last column that was
            // appended, or of Id if none was.
            if (columnNames.Contains("Suffix_"))
            {
                _select += "a.[Suffix_], ";
            }

            // Removes the trailing ", " left by the last appended column, so the list does not end
            // in a comma before FROM. Example: "SELECT a.[Id], a.[Void_], " becomes "SELECT
            // a.[Id], a.[Void_]". Every append ends with ", ", so exactly two characters are
            // always the separator. Any new append must keep that same ending.
            _select = _select.Substring(0, _select.Length - 2);

            // The parts join with single spaces: the select list, then " FROM ... b ", then the ON
            // clause.
            return _select + _from + _on;
        }
    }
}
