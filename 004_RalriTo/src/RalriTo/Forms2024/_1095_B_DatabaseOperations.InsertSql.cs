/*
 * Builds the INSERT ... SELECT text that copies rows from a table-valued parameter named @rows
 * into [Forms2024].[1095-B]. GetInsertSql asks the server, through GetTableParameterColumnNames in
 * the other part of this class, which columns the table type Forms2024.1095-B_tbl has. It then
 * walks a fixed sequence of column literals, keeps each one the type reports, and appends it to
 * both the insert column list and the select list. [Id] is always kept, and a few plain columns
 * bring an __enc companion along. The lookup uses the class's shared connection and transaction,
 * and it runs again on every call.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using FireFormInterfaces;

namespace RalriTo.Forms2024
{
    public partial class _1095_B_DatabaseOperations : IDatabaseOperations
    {
        private string GetInsertSql()
        {
            // Only the names from this list are tested. The column text placed in the SQL always
            // comes from the fixed literals below, never from the list itself, so the list decides
            // which fixed names appear but adds no text of its own.
            List<string> formParams = GetTableParameterColumnNames("Forms2024", "1095-B_tbl");
            // HashSet<string> with the default comparer matches case-sensitively. A reported name
            // must therefore match a literal below exactly, including its trailing underscore, or
            // that column is dropped.
            HashSet<string> formParmLookup = new HashSet<string>();

            // Add returns false on a name already present, so a duplicate in the list is ignored
            // rather than producing a repeated column.
            foreach (string f in formParams) formParmLookup.Add(f);

            // The insert column list is built in sql and the matching source list in selects.
            // INSERT ... SELECT pairs columns by position, not by name. Every block must therefore
            // append the same name to both strings in the same order, or values land in the wrong
            // columns or the counts differ and the statement fails.
            string sql = "INSERT INTO [Forms2024].[1095-B] (";
            // Begins with ") SELECT " so that the plain concatenation at the end closes the column
            // list and starts the select list in one step.
            string selects = ") SELECT ";

            // [Id] is added unconditionally, so @rows must always carry an Id column. This also
            // means both strings end with ", " even when no other column is present, which the
            // trimming below relies on.
            sql += "[Id], ";
            // [Id] is the first entry of both lists in every result, so the first value of each
            // inserted row always comes from @rows.[Id]. The SELECT has no WHERE clause, so every
            // row of @rows is inserted, and an empty @rows inserts nothing without an error.
            // GetDeleteSql matches on the same column, so running that delete and then this insert
            // with the same @rows would remove and re-add the rows that share those Ids.
            selects += "[Id], ";
            // Every block from here on has the same shape: it tests one exact name against the set
            // and, on a hit, appends that bracketed name to sql and to selects. A name the set
            // holds but no block tests is dropped silently, so adding a column to the table type
            // changes nothing in this statement until a block for it is written here. The block
            // order fixes the column order of the statement, not the column_id order the catalog
            // query returns, because turning the list into a set discards that order.
            if (formParmLookup.Contains("Void_")) { sql += "[Void_], "; selects += "[Void_], "; }
            // Membership is checked only against the table type, never against
            // [Forms2024].[1095-B] itself. If the type reports Responsible_State_province_ but the
            // target table lacks that column, the text is still built, and the failure appears
            // only when it is executed, as an invalid column name error from the server. The same
            // holds for every block below.
            if (formParmLookup.Contains("Responsible_State_province_")) { sql += "[Responsible_State_province_], "; selects += "[Responsible_State_province_], "; }
            if (formParmLookup.Contains("Employer_Name_")) { sql += "[Employer_Name_], "; selects += "[Employer_Name_], "; }
            // A taxpayer identification number column brings its __enc companion along. Only the
            // plain name is checked, so whenever the plain column is reported, @rows must also
            // carry the __enc column or the statement fails on execution. The same pairing applies
            // to every __enc block below.
            if (formParmLookup.Contains("Employer_ID_EIN_")) { sql += "[Employer_ID_EIN_], "; selects += "[Employer_ID_EIN_], "; sql += "[Employer_ID_EIN__enc], "; selects += "[Employer_ID_EIN__enc], "; }
            // Worked example for a pairing block: with the set {Employer_ID_EIN_,
            // Employer_City_town_}, the blocks from Void_ through Employer_Name_ miss, the EIN
            // block adds two names and this block adds one. The finished statement therefore lists
            // [Id], [Employer_ID_EIN_], [Employer_ID_EIN__enc], [Employer_City_town_] in both the
            // column list and the select list, so two names in the set become four columns.
            if (formParmLookup.Contains("Employer_City_town_")) { sql += "[Employer_City_town_], "; selects += "[Employer_City_town_], "; }
            if (formParmLookup.Contains("Employer_State_province_")) { sql += "[Employer_State_province_], "; selects += "[Employer_State_province_], "; }
            if (formParmLookup.Contains("Issuer_Name_")) { sql += "[Issuer_Name_], "; selects += "[Issuer_Name_], "; }
            // Same pairing as above: reporting Issuer_EIN_ requires Issuer_EIN__enc in @rows as
            // well.
            if (formParmLookup.Contains("Issuer_EIN_")) { sql += "[Issuer_EIN_], "; selects += "[Issuer_EIN_], "; sql += "[Issuer_EIN__enc], "; selects += "[Issuer_EIN__enc], "; }
            // Issuer_Telephone_ here and Responsible_Phone_ near the end use different words, and
            // each is matched only by its own literal.
            if (formParmLookup.Contains("Issuer_Telephone_")) { sql += "[Issuer_Telephone_], "; selects += "[Issuer_Telephone_], "; }
            if (formParmLookup.Contains("Issuer_Address_")) { sql += "[Issuer_Address_], "; selects += "[Issuer_Address_], "; }
            if (formParmLookup.Contains("Issuer_City_town_")) { sql += "[Issuer_City_town_], "; selects += "[Issuer_City_town_], "; }
            if (formParmLookup.Contains("Issuer_State_province_")) { sql += "[Issuer_State_province_], "; selects += "[Issuer_State_province_], "; }
            if (formParmLookup.Contains("Covered_all_12_months1_")) { sql += "[Covered_all_12_months1_], "; selects += "[Covered_all_12_months1_], "; }
            if (formParmLookup.Contains("Covered_DOB1_")) { sql += "[Covered_DOB1_], "; selects += "[Covered_DOB1_], "; }
            // A name tested by two blocks would be appended twice, and SQL Server rejects an
            // INSERT whose column list names the same column more than once. Before adding a block
            // for a month name, search the whole method: row 1's months are split between Feb1_
            // and Nov1_ here and the run that starts at Jan1_ further down.
            if (formParmLookup.Contains("Feb1_")) { sql += "[Feb1_], "; selects += "[Feb1_], "; }
            if (formParmLookup.Contains("Nov1_")) { sql += "[Nov1_], "; selects += "[Nov1_], "; }
            // Apr2_ is the only row-2 month tested this early. The rest of row 2 starts at Feb2_
            // further down.
            if (formParmLookup.Contains("Apr2_")) { sql += "[Apr2_], "; selects += "[Apr2_], "; }
            // The same plain/__enc pairing applies to each numbered Covered_SSN_TIN block. The
            // numbered blocks are not in numeric order, which is harmless because only the pairing
            // between the two strings matters.
            if (formParmLookup.Contains("Covered_SSN_TIN3_")) { sql += "[Covered_SSN_TIN3_], "; selects += "[Covered_SSN_TIN3_], "; sql += "[Covered_SSN_TIN3__enc], "; selects += "[Covered_SSN_TIN3__enc], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN5_")) { sql += "[Covered_SSN_TIN5_], "; selects += "[Covered_SSN_TIN5_], "; sql += "[Covered_SSN_TIN5__enc], "; selects += "[Covered_SSN_TIN5__enc], "; }
            // Corrected_ and Void_ are separate tests. A type may report both, either or neither,
            // and each one found adds exactly one name to each string.
            if (formParmLookup.Contains("Corrected_")) { sql += "[Corrected_], "; selects += "[Corrected_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial1_")) { sql += "[Covered_MiddleInitial1_], "; selects += "[Covered_MiddleInitial1_], "; }
            // No block tests an __enc name by itself. If the type reports Covered_SSN_TIN1__enc
            // but not Covered_SSN_TIN1_, this block does not fire and neither column is inserted,
            // because the __enc column is reached only through its plain partner. Within the block
            // the plain name always comes first in both strings, so the two stay adjacent.
            if (formParmLookup.Contains("Covered_SSN_TIN1_")) { sql += "[Covered_SSN_TIN1_], "; selects += "[Covered_SSN_TIN1_], "; sql += "[Covered_SSN_TIN1__enc], "; selects += "[Covered_SSN_TIN1__enc], "; }
            // Name parts are tested one by one, so a type that reports Covered_FirstName1_ without
            // Covered_LastName1_ inserts only the first name. Nothing here requires the parts of
            // one person's name, or that person's number and date of birth, to be present
            // together.
            if (formParmLookup.Contains("Covered_FirstName1_")) { sql += "[Covered_FirstName1_], "; selects += "[Covered_FirstName1_], "; }
            if (formParmLookup.Contains("Covered_LastName1_")) { sql += "[Covered_LastName1_], "; selects += "[Covered_LastName1_], "; }
            // When matched, each Covered_SSN_TIN block adds two names to each string. A type
            // reporting all six of Covered_SSN_TIN1_ to Covered_SSN_TIN6_ therefore grows each
            // list by twelve names from this stretch alone.
            if (formParmLookup.Contains("Covered_SSN_TIN2_")) { sql += "[Covered_SSN_TIN2_], "; selects += "[Covered_SSN_TIN2_], "; sql += "[Covered_SSN_TIN2__enc], "; selects += "[Covered_SSN_TIN2__enc], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN4_")) { sql += "[Covered_SSN_TIN4_], "; selects += "[Covered_SSN_TIN4_], "; sql += "[Covered_SSN_TIN4__enc], "; selects += "[Covered_SSN_TIN4__enc], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN6_")) { sql += "[Covered_SSN_TIN6_], "; selects += "[Covered_SSN_TIN6_], "; sql += "[Covered_SSN_TIN6__enc], "; selects += "[Covered_SSN_TIN6__enc], "; }
            // Covered_DOB2_, 4 and 6 are tested here, while Covered_DOB3_ and Covered_DOB5_ sit
            // further down among the month blocks. To check whether a given number is handled,
            // search the whole method rather than one neighbourhood of blocks.
            if (formParmLookup.Contains("Covered_DOB2_")) { sql += "[Covered_DOB2_], "; selects += "[Covered_DOB2_], "; }
            if (formParmLookup.Contains("Covered_DOB4_")) { sql += "[Covered_DOB4_], "; selects += "[Covered_DOB4_], "; }
            if (formParmLookup.Contains("Covered_DOB6_")) { sql += "[Covered_DOB6_], "; selects += "[Covered_DOB6_], "; }
            // Covered_all_12_months2_ through 6_ run here, apart from Covered_all_12_months1_ near
            // the top. Each is an independent test, so a type that reports only
            // Covered_all_12_months3_ yields one extra name in each string and none for the
            // others.
            if (formParmLookup.Contains("Covered_all_12_months2_")) { sql += "[Covered_all_12_months2_], "; selects += "[Covered_all_12_months2_], "; }
            if (formParmLookup.Contains("Covered_all_12_months3_")) { sql += "[Covered_all_12_months3_], "; selects += "[Covered_all_12_months3_], "; }
            if (formParmLookup.Contains("Covered_all_12_months4_")) { sql += "[Covered_all_12_months4_], "; selects += "[Covered_all_12_months4_], "; }
            if (formParmLookup.Contains("Covered_all_12_months5_")) { sql += "[Covered_all_12_months5_], "; selects += "[Covered_all_12_months5_], "; }
            if (formParmLookup.Contains("Covered_all_12_months6_")) { sql += "[Covered_all_12_months6_], "; selects += "[Covered_all_12_months6_], "; }
            // The run from Jan1_ to Dec1_ supplies the row-1 months not tested above. It skips
            // Feb1_ and Nov1_, which are handled earlier.
            if (formParmLookup.Contains("Jan1_")) { sql += "[Jan1_], "; selects += "[Jan1_], "; }
            if (formParmLookup.Contains("Mar1_")) { sql += "[Mar1_], "; selects += "[Mar1_], "; }
            if (formParmLookup.Contains("Apr1_")) { sql += "[Apr1_], "; selects += "[Apr1_], "; }
            if (formParmLookup.Contains("May1_")) { sql += "[May1_], "; selects += "[May1_], "; }
            if (formParmLookup.Contains("Jun1_")) { sql += "[Jun1_], "; selects += "[Jun1_], "; }
            if (formParmLookup.Contains("Jul1_")) { sql += "[Jul1_], "; selects += "[Jul1_], "; }
            if (formParmLookup.Contains("Aug1_")) { sql += "[Aug1_], "; selects += "[Aug1_], "; }
            if (formParmLookup.Contains("Sep1_")) { sql += "[Sep1_], "; selects += "[Sep1_], "; }
            if (formParmLookup.Contains("Oct1_")) { sql += "[Oct1_], "; selects += "[Oct1_], "; }
            if (formParmLookup.Contains("Dec1_")) { sql += "[Dec1_], "; selects += "[Dec1_], "; }
            // Row 2 continues here with Feb2_ and Nov2_ first. Its Apr2_ block is the one near the
            // top, so all twelve row-2 month names are tested, but in two places.
            if (formParmLookup.Contains("Feb2_")) { sql += "[Feb2_], "; selects += "[Feb2_], "; }
            if (formParmLookup.Contains("Nov2_")) { sql += "[Nov2_], "; selects += "[Nov2_], "; }
            if (formParmLookup.Contains("Jan2_")) { sql += "[Jan2_], "; selects += "[Jan2_], "; }
            if (formParmLookup.Contains("Mar2_")) { sql += "[Mar2_], "; selects += "[Mar2_], "; }
            if (formParmLookup.Contains("May2_")) { sql += "[May2_], "; selects += "[May2_], "; }
            if (formParmLookup.Contains("Jun2_")) { sql += "[Jun2_], "; selects += "[Jun2_], "; }
            if (formParmLookup.Contains("Jul2_")) { sql += "[Jul2_], "; selects += "[Jul2_], "; }
            if (formParmLookup.Contains("Aug2_")) { sql += "[Aug2_], "; selects += "[Aug2_], "; }
            if (formParmLookup.Contains("Sep2_")) { sql += "[Sep2_], "; selects += "[Sep2_], "; }
            if (formParmLookup.Contains("Oct2_")) { sql += "[Oct2_], "; selects += "[Oct2_], "; }
            if (formParmLookup.Contains("Dec2_")) { sql += "[Dec2_], "; selects += "[Dec2_], "; }
            // Middle initials for persons 2 to 6 are scattered: 2 and 3 are here, 4 comes just
            // before the row-4 months, 5 just before Covered_DOB5_, and 6 just after
            // Covered_LastName6_. Each is tested on its own.
            if (formParmLookup.Contains("Covered_MiddleInitial2_")) { sql += "[Covered_MiddleInitial2_], "; selects += "[Covered_MiddleInitial2_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial3_")) { sql += "[Covered_MiddleInitial3_], "; selects += "[Covered_MiddleInitial3_], "; }
            if (formParmLookup.Contains("Covered_DOB3_")) { sql += "[Covered_DOB3_], "; selects += "[Covered_DOB3_], "; }
            // Rows 3 to 6 share one run order: Mar, Apr, Feb, Nov, Jan, then May to Oct, then Dec.
            // This lets the four runs be compared block by block when a month is added or checked.
            if (formParmLookup.Contains("Mar3_")) { sql += "[Mar3_], "; selects += "[Mar3_], "; }
            if (formParmLookup.Contains("Apr3_")) { sql += "[Apr3_], "; selects += "[Apr3_], "; }
            if (formParmLookup.Contains("Feb3_")) { sql += "[Feb3_], "; selects += "[Feb3_], "; }
            if (formParmLookup.Contains("Nov3_")) { sql += "[Nov3_], "; selects += "[Nov3_], "; }
            if (formParmLookup.Contains("Jan3_")) { sql += "[Jan3_], "; selects += "[Jan3_], "; }
            if (formParmLookup.Contains("May3_")) { sql += "[May3_], "; selects += "[May3_], "; }
            if (formParmLookup.Contains("Jun3_")) { sql += "[Jun3_], "; selects += "[Jun3_], "; }
            if (formParmLookup.Contains("Jul3_")) { sql += "[Jul3_], "; selects += "[Jul3_], "; }
            if (formParmLookup.Contains("Aug3_")) { sql += "[Aug3_], "; selects += "[Aug3_], "; }
            if (formParmLookup.Contains("Sep3_")) { sql += "[Sep3_], "; selects += "[Sep3_], "; }
            if (formParmLookup.Contains("Oct3_")) { sql += "[Oct3_], "; selects += "[Oct3_], "; }
            if (formParmLookup.Contains("Dec3_")) { sql += "[Dec3_], "; selects += "[Dec3_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial4_")) { sql += "[Covered_MiddleInitial4_], "; selects += "[Covered_MiddleInitial4_], "; }
            if (formParmLookup.Contains("Mar4_")) { sql += "[Mar4_], "; selects += "[Mar4_], "; }
            if (formParmLookup.Contains("Apr4_")) { sql += "[Apr4_], "; selects += "[Apr4_], "; }
            if (formParmLookup.Contains("Feb4_")) { sql += "[Feb4_], "; selects += "[Feb4_], "; }
            if (formParmLookup.Contains("Nov4_")) { sql += "[Nov4_], "; selects += "[Nov4_], "; }
            if (formParmLookup.Contains("Jan4_")) { sql += "[Jan4_], "; selects += "[Jan4_], "; }
            if (formParmLookup.Contains("May4_")) { sql += "[May4_], "; selects += "[May4_], "; }
            if (formParmLookup.Contains("Jun4_")) { sql += "[Jun4_], "; selects += "[Jun4_], "; }
            if (formParmLookup.Contains("Jul4_")) { sql += "[Jul4_], "; selects += "[Jul4_], "; }
            if (formParmLookup.Contains("Aug4_")) { sql += "[Aug4_], "; selects += "[Aug4_], "; }
            if (formParmLookup.Contains("Sep4_")) { sql += "[Sep4_], "; selects += "[Sep4_], "; }
            if (formParmLookup.Contains("Oct4_")) { sql += "[Oct4_], "; selects += "[Oct4_], "; }
            if (formParmLookup.Contains("Dec4_")) { sql += "[Dec4_], "; selects += "[Dec4_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial5_")) { sql += "[Covered_MiddleInitial5_], "; selects += "[Covered_MiddleInitial5_], "; }
            if (formParmLookup.Contains("Covered_DOB5_")) { sql += "[Covered_DOB5_], "; selects += "[Covered_DOB5_], "; }
            if (formParmLookup.Contains("Mar5_")) { sql += "[Mar5_], "; selects += "[Mar5_], "; }
            if (formParmLookup.Contains("Apr5_")) { sql += "[Apr5_], "; selects += "[Apr5_], "; }
            if (formParmLookup.Contains("Feb5_")) { sql += "[Feb5_], "; selects += "[Feb5_], "; }
            if (formParmLookup.Contains("Nov5_")) { sql += "[Nov5_], "; selects += "[Nov5_], "; }
            if (formParmLookup.Contains("Jan5_")) { sql += "[Jan5_], "; selects += "[Jan5_], "; }
            if (formParmLookup.Contains("May5_")) { sql += "[May5_], "; selects += "[May5_], "; }
            if (formParmLookup.Contains("Jun5_")) { sql += "[Jun5_], "; selects += "[Jun5_], "; }
            if (formParmLookup.Contains("Jul5_")) { sql += "[Jul5_], "; selects += "[Jul5_], "; }
            if (formParmLookup.Contains("Aug5_")) { sql += "[Aug5_], "; selects += "[Aug5_], "; }
            if (formParmLookup.Contains("Sep5_")) { sql += "[Sep5_], "; selects += "[Sep5_], "; }
            if (formParmLookup.Contains("Oct5_")) { sql += "[Oct5_], "; selects += "[Oct5_], "; }
            if (formParmLookup.Contains("Dec5_")) { sql += "[Dec5_], "; selects += "[Dec5_], "; }
            if (formParmLookup.Contains("Mar6_")) { sql += "[Mar6_], "; selects += "[Mar6_], "; }
            if (formParmLookup.Contains("Apr6_")) { sql += "[Apr6_], "; selects += "[Apr6_], "; }
            if (formParmLookup.Contains("Feb6_")) { sql += "[Feb6_], "; selects += "[Feb6_], "; }
            if (formParmLookup.Contains("Nov6_")) { sql += "[Nov6_], "; selects += "[Nov6_], "; }
            if (formParmLookup.Contains("Jan6_")) { sql += "[Jan6_], "; selects += "[Jan6_], "; }
            if (formParmLookup.Contains("May6_")) { sql += "[May6_], "; selects += "[May6_], "; }
            if (formParmLookup.Contains("Jun6_")) { sql += "[Jun6_], "; selects += "[Jun6_], "; }
            if (formParmLookup.Contains("Jul6_")) { sql += "[Jul6_], "; selects += "[Jul6_], "; }
            if (formParmLookup.Contains("Aug6_")) { sql += "[Aug6_], "; selects += "[Aug6_], "; }
            if (formParmLookup.Contains("Sep6_")) { sql += "[Sep6_], "; selects += "[Sep6_], "; }
            if (formParmLookup.Contains("Oct6_")) { sql += "[Oct6_], "; selects += "[Oct6_], "; }
            if (formParmLookup.Contains("Dec6_")) { sql += "[Dec6_], "; selects += "[Dec6_], "; }
            // First and last names for persons 2 to 6 are gathered here, and persons 4 and 5 are
            // tested last name first. Person 1's name blocks sit beside Covered_SSN_TIN1_ above,
            // and person 6's middle initial follows this group.
            if (formParmLookup.Contains("Covered_FirstName2_")) { sql += "[Covered_FirstName2_], "; selects += "[Covered_FirstName2_], "; }
            if (formParmLookup.Contains("Covered_LastName2_")) { sql += "[Covered_LastName2_], "; selects += "[Covered_LastName2_], "; }
            if (formParmLookup.Contains("Covered_FirstName3_")) { sql += "[Covered_FirstName3_], "; selects += "[Covered_FirstName3_], "; }
            if (formParmLookup.Contains("Covered_LastName3_")) { sql += "[Covered_LastName3_], "; selects += "[Covered_LastName3_], "; }
            if (formParmLookup.Contains("Covered_LastName4_")) { sql += "[Covered_LastName4_], "; selects += "[Covered_LastName4_], "; }
            if (formParmLookup.Contains("Covered_FirstName4_")) { sql += "[Covered_FirstName4_], "; selects += "[Covered_FirstName4_], "; }
            if (formParmLookup.Contains("Covered_LastName5_")) { sql += "[Covered_LastName5_], "; selects += "[Covered_LastName5_], "; }
            if (formParmLookup.Contains("Covered_FirstName5_")) { sql += "[Covered_FirstName5_], "; selects += "[Covered_FirstName5_], "; }
            if (formParmLookup.Contains("Covered_FirstName6_")) { sql += "[Covered_FirstName6_], "; selects += "[Covered_FirstName6_], "; }
            if (formParmLookup.Contains("Covered_LastName6_")) { sql += "[Covered_LastName6_], "; selects += "[Covered_LastName6_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial6_")) { sql += "[Covered_MiddleInitial6_], "; selects += "[Covered_MiddleInitial6_], "; }
            // First_name_, Middle_name_, Last_name_, SSN_TIN_ and Date_of_birth_ carry no number
            // and no Covered_ prefix, so each differs from every numbered name. A type that
            // reports only these still gets none of the Covered_ columns.
            if (formParmLookup.Contains("First_name_")) { sql += "[First_name_], "; selects += "[First_name_], "; }
            if (formParmLookup.Contains("Middle_name_")) { sql += "[Middle_name_], "; selects += "[Middle_name_], "; }
            if (formParmLookup.Contains("Last_name_")) { sql += "[Last_name_], "; selects += "[Last_name_], "; }
            // The same plain/__enc pairing applies: reporting SSN_TIN_ requires SSN_TIN__enc in
            // @rows.
            if (formParmLookup.Contains("SSN_TIN_")) { sql += "[SSN_TIN_], "; selects += "[SSN_TIN_], "; sql += "[SSN_TIN__enc], "; selects += "[SSN_TIN__enc], "; }
            if (formParmLookup.Contains("Date_of_birth_")) { sql += "[Date_of_birth_], "; selects += "[Date_of_birth_], "; }
            // Rows 7 to 9 list their month blocks in calendar order. This method never reports an
            // expected name that is absent: a name missing from the set and a block that was never
            // written both just leave the column out. No error appears until the insert runs, and
            // then only if an omitted target column is NOT NULL without a default.
            if (formParmLookup.Contains("Covered_all_12_months7_")) { sql += "[Covered_all_12_months7_], "; selects += "[Covered_all_12_months7_], "; }
            if (formParmLookup.Contains("Jan7_")) { sql += "[Jan7_], "; selects += "[Jan7_], "; }
            if (formParmLookup.Contains("Feb7_")) { sql += "[Feb7_], "; selects += "[Feb7_], "; }
            if (formParmLookup.Contains("Mar7_")) { sql += "[Mar7_], "; selects += "[Mar7_], "; }
            if (formParmLookup.Contains("Apr7_")) { sql += "[Apr7_], "; selects += "[Apr7_], "; }
            if (formParmLookup.Contains("May7_")) { sql += "[May7_], "; selects += "[May7_], "; }
            if (formParmLookup.Contains("Jun7_")) { sql += "[Jun7_], "; selects += "[Jun7_], "; }
            if (formParmLookup.Contains("Jul7_")) { sql += "[Jul7_], "; selects += "[Jul7_], "; }
            if (formParmLookup.Contains("Aug7_")) { sql += "[Aug7_], "; selects += "[Aug7_], "; }
            if (formParmLookup.Contains("Sep7_")) { sql += "[Sep7_], "; selects += "[Sep7_], "; }
            if (formParmLookup.Contains("Oct7_")) { sql += "[Oct7_], "; selects += "[Oct7_], "; }
            if (formParmLookup.Contains("Nov7_")) { sql += "[Nov7_], "; selects += "[Nov7_], "; }
            if (formParmLookup.Contains("Dec7_")) { sql += "[Dec7_], "; selects += "[Dec7_], "; }
            if (formParmLookup.Contains("Jan8_")) { sql += "[Jan8_], "; selects += "[Jan8_], "; }
            // From row 8 on, each row's Covered_all_12_months block comes right after its Jan
            // block, while row 7 tests Covered_all_12_months7_ before Jan7_. Either way the two
            // are separate tests.
            if (formParmLookup.Contains("Covered_all_12_months8_")) { sql += "[Covered_all_12_months8_], "; selects += "[Covered_all_12_months8_], "; }
            if (formParmLookup.Contains("Feb8_")) { sql += "[Feb8_], "; selects += "[Feb8_], "; }
            if (formParmLookup.Contains("Mar8_")) { sql += "[Mar8_], "; selects += "[Mar8_], "; }
            if (formParmLookup.Contains("Apr8_")) { sql += "[Apr8_], "; selects += "[Apr8_], "; }
            if (formParmLookup.Contains("May8_")) { sql += "[May8_], "; selects += "[May8_], "; }
            if (formParmLookup.Contains("Jun8_")) { sql += "[Jun8_], "; selects += "[Jun8_], "; }
            if (formParmLookup.Contains("Jul8_")) { sql += "[Jul8_], "; selects += "[Jul8_], "; }
            if (formParmLookup.Contains("Aug8_")) { sql += "[Aug8_], "; selects += "[Aug8_], "; }
            if (formParmLookup.Contains("Sep8_")) { sql += "[Sep8_], "; selects += "[Sep8_], "; }
            if (formParmLookup.Contains("Oct8_")) { sql += "[Oct8_], "; selects += "[Oct8_], "; }
            if (formParmLookup.Contains("Nov8_")) { sql += "[Nov8_], "; selects += "[Nov8_], "; }
            if (formParmLookup.Contains("Dec8_")) { sql += "[Dec8_], "; selects += "[Dec8_], "; }
            if (formParmLookup.Contains("Jan9_")) { sql += "[Jan9_], "; selects += "[Jan9_], "; }
            if (formParmLookup.Contains("Covered_all_12_months9_")) { sql += "[Covered_all_12_months9_], "; selects += "[Covered_all_12_months9_], "; }
            if (formParmLookup.Contains("Feb9_")) { sql += "[Feb9_], "; selects += "[Feb9_], "; }
            if (formParmLookup.Contains("Mar9_")) { sql += "[Mar9_], "; selects += "[Mar9_], "; }
            if (formParmLookup.Contains("Apr9_")) { sql += "[Apr9_], "; selects += "[Apr9_], "; }
            if (formParmLookup.Contains("May9_")) { sql += "[May9_], "; selects += "[May9_], "; }
            if (formParmLookup.Contains("Jun9_")) { sql += "[Jun9_], "; selects += "[Jun9_], "; }
            if (formParmLookup.Contains("Jul9_")) { sql += "[Jul9_], "; selects += "[Jul9_], "; }
            if (formParmLookup.Contains("Aug9_")) { sql += "[Aug9_], "; selects += "[Aug9_], "; }
            if (formParmLookup.Contains("Sep9_")) { sql += "[Sep9_], "; selects += "[Sep9_], "; }
            if (formParmLookup.Contains("Oct9_")) { sql += "[Oct9_], "; selects += "[Oct9_], "; }
            if (formParmLookup.Contains("Nov9_")) { sql += "[Nov9_], "; selects += "[Nov9_], "; }
            if (formParmLookup.Contains("Dec9_")) { sql += "[Dec9_], "; selects += "[Dec9_], "; }
            if (formParmLookup.Contains("Jan10_")) { sql += "[Jan10_], "; selects += "[Jan10_], "; }
            if (formParmLookup.Contains("Covered_all_12_months10_")) { sql += "[Covered_all_12_months10_], "; selects += "[Covered_all_12_months10_], "; }
            if (formParmLookup.Contains("Feb10_")) { sql += "[Feb10_], "; selects += "[Feb10_], "; }
            if (formParmLookup.Contains("Mar10_")) { sql += "[Mar10_], "; selects += "[Mar10_], "; }
            if (formParmLookup.Contains("Apr10_")) { sql += "[Apr10_], "; selects += "[Apr10_], "; }
            // Row 10 goes from Apr10_ straight to Jun10_ here, and its May block is the one after
            // Apr11_ below. A second May10_ block added at this point would name that column
            // twice, and the server would reject the insert.
            if (formParmLookup.Contains("Jun10_")) { sql += "[Jun10_], "; selects += "[Jun10_], "; }
            if (formParmLookup.Contains("Jul10_")) { sql += "[Jul10_], "; selects += "[Jul10_], "; }
            if (formParmLookup.Contains("Aug10_")) { sql += "[Aug10_], "; selects += "[Aug10_], "; }
            if (formParmLookup.Contains("Sep10_")) { sql += "[Sep10_], "; selects += "[Sep10_], "; }
            if (formParmLookup.Contains("Oct10_")) { sql += "[Oct10_], "; selects += "[Oct10_], "; }
            if (formParmLookup.Contains("Nov10_")) { sql += "[Nov10_], "; selects += "[Nov10_], "; }
            if (formParmLookup.Contains("Dec10_")) { sql += "[Dec10_], "; selects += "[Dec10_], "; }
            if (formParmLookup.Contains("Jan11_")) { sql += "[Jan11_], "; selects += "[Jan11_], "; }
            if (formParmLookup.Contains("Covered_all_12_months11_")) { sql += "[Covered_all_12_months11_], "; selects += "[Covered_all_12_months11_], "; }
            if (formParmLookup.Contains("Feb11_")) { sql += "[Feb11_], "; selects += "[Feb11_], "; }
            if (formParmLookup.Contains("Mar11_")) { sql += "[Mar11_], "; selects += "[Mar11_], "; }
            if (formParmLookup.Contains("Apr11_")) { sql += "[Apr11_], "; selects += "[Apr11_], "; }
            // May10_ sits after Apr11_ and among the row-11 names. Position in the statement does
            // not matter as long as sql and selects stay paired, so the scattered month order here
            // and below has no effect on the result.
            if (formParmLookup.Contains("May10_")) { sql += "[May10_], "; selects += "[May10_], "; }
            if (formParmLookup.Contains("Jun11_")) { sql += "[Jun11_], "; selects += "[Jun11_], "; }
            if (formParmLookup.Contains("Jul11_")) { sql += "[Jul11_], "; selects += "[Jul11_], "; }
            if (formParmLookup.Contains("Aug11_")) { sql += "[Aug11_], "; selects += "[Aug11_], "; }
            if (formParmLookup.Contains("Sep11_")) { sql += "[Sep11_], "; selects += "[Sep11_], "; }
            if (formParmLookup.Contains("Oct11_")) { sql += "[Oct11_], "; selects += "[Oct11_], "; }
            if (formParmLookup.Contains("Nov11_")) { sql += "[Nov11_], "; selects += "[Nov11_], "; }
            if (formParmLookup.Contains("Dec11_")) { sql += "[Dec11_], "; selects += "[Dec11_], "; }
            // Row 11's May block comes after its Dec block, not between Apr11_ and Jun11_. The
            // block just above Jun11_ is May10_ from the previous row, which is easy to misread as
            // May11_.
            if (formParmLookup.Contains("May11_")) { sql += "[May11_], "; selects += "[May11_], "; }
            if (formParmLookup.Contains("Jan12_")) { sql += "[Jan12_], "; selects += "[Jan12_], "; }
            if (formParmLookup.Contains("Covered_all_12_months12_")) { sql += "[Covered_all_12_months12_], "; selects += "[Covered_all_12_months12_], "; }
            if (formParmLookup.Contains("Feb12_")) { sql += "[Feb12_], "; selects += "[Feb12_], "; }
            if (formParmLookup.Contains("Mar12_")) { sql += "[Mar12_], "; selects += "[Mar12_], "; }
            if (formParmLookup.Contains("Apr12_")) { sql += "[Apr12_], "; selects += "[Apr12_], "; }
            // Row 12 skips from Apr12_ to Jul12_ here. May12_ is tested after Dec12_, and Jun12_
            // after Apr13_ in the next row.
            if (formParmLookup.Contains("Jul12_")) { sql += "[Jul12_], "; selects += "[Jul12_], "; }
            if (formParmLookup.Contains("Aug12_")) { sql += "[Aug12_], "; selects += "[Aug12_], "; }
            if (formParmLookup.Contains("Sep12_")) { sql += "[Sep12_], "; selects += "[Sep12_], "; }
            if (formParmLookup.Contains("Oct12_")) { sql += "[Oct12_], "; selects += "[Oct12_], "; }
            if (formParmLookup.Contains("Nov12_")) { sql += "[Nov12_], "; selects += "[Nov12_], "; }
            if (formParmLookup.Contains("Dec12_")) { sql += "[Dec12_], "; selects += "[Dec12_], "; }
            if (formParmLookup.Contains("May12_")) { sql += "[May12_], "; selects += "[May12_], "; }
            if (formParmLookup.Contains("Jan13_")) { sql += "[Jan13_], "; selects += "[Jan13_], "; }
            if (formParmLookup.Contains("Covered_all_12_months13_")) { sql += "[Covered_all_12_months13_], "; selects += "[Covered_all_12_months13_], "; }
            if (formParmLookup.Contains("Feb13_")) { sql += "[Feb13_], "; selects += "[Feb13_], "; }
            // Row 13 has no Mar block at this point, because Mar13_ is tested after Feb14_ in the
            // next row. Jun12_ from row 12 follows Apr13_ here.
            if (formParmLookup.Contains("Apr13_")) { sql += "[Apr13_], "; selects += "[Apr13_], "; }
            if (formParmLookup.Contains("Jun12_")) { sql += "[Jun12_], "; selects += "[Jun12_], "; }
            if (formParmLookup.Contains("Jul13_")) { sql += "[Jul13_], "; selects += "[Jul13_], "; }
            if (formParmLookup.Contains("Aug13_")) { sql += "[Aug13_], "; selects += "[Aug13_], "; }
            if (formParmLookup.Contains("Sep13_")) { sql += "[Sep13_], "; selects += "[Sep13_], "; }
            if (formParmLookup.Contains("Oct13_")) { sql += "[Oct13_], "; selects += "[Oct13_], "; }
            if (formParmLookup.Contains("Nov13_")) { sql += "[Nov13_], "; selects += "[Nov13_], "; }
            if (formParmLookup.Contains("Dec13_")) { sql += "[Dec13_], "; selects += "[Dec13_], "; }
            if (formParmLookup.Contains("May13_")) { sql += "[May13_], "; selects += "[May13_], "; }
            if (formParmLookup.Contains("Jun13_")) { sql += "[Jun13_], "; selects += "[Jun13_], "; }
            if (formParmLookup.Contains("Jan14_")) { sql += "[Jan14_], "; selects += "[Jan14_], "; }
            if (formParmLookup.Contains("Covered_all_12_months14_")) { sql += "[Covered_all_12_months14_], "; selects += "[Covered_all_12_months14_], "; }
            if (formParmLookup.Contains("Feb14_")) { sql += "[Feb14_], "; selects += "[Feb14_], "; }
            if (formParmLookup.Contains("Mar13_")) { sql += "[Mar13_], "; selects += "[Mar13_], "; }
            if (formParmLookup.Contains("Apr14_")) { sql += "[Apr14_], "; selects += "[Apr14_], "; }
            if (formParmLookup.Contains("Jul14_")) { sql += "[Jul14_], "; selects += "[Jul14_], "; }
            if (formParmLookup.Contains("Aug14_")) { sql += "[Aug14_], "; selects += "[Aug14_], "; }
            if (formParmLookup.Contains("Sep14_")) { sql += "[Sep14_], "; selects += "[Sep14_], "; }
            if (formParmLookup.Contains("Oct14_")) { sql += "[Oct14_], "; selects += "[Oct14_], "; }
            if (formParmLookup.Contains("Nov14_")) { sql += "[Nov14_], "; selects += "[Nov14_], "; }
            if (formParmLookup.Contains("Dec14_")) { sql += "[Dec14_], "; selects += "[Dec14_], "; }
            if (formParmLookup.Contains("May14_")) { sql += "[May14_], "; selects += "[May14_], "; }
            if (formParmLookup.Contains("Jun14_")) { sql += "[Jun14_], "; selects += "[Jun14_], "; }
            // Rows 14 to 18 each test their Mar block last, after Jun. As with every name, that
            // block must stay the only one for its name.
            if (formParmLookup.Contains("Mar14_")) { sql += "[Mar14_], "; selects += "[Mar14_], "; }
            if (formParmLookup.Contains("Jan15_")) { sql += "[Jan15_], "; selects += "[Jan15_], "; }
            if (formParmLookup.Contains("Covered_all_12_months15_")) { sql += "[Covered_all_12_months15_], "; selects += "[Covered_all_12_months15_], "; }
            if (formParmLookup.Contains("Feb15_")) { sql += "[Feb15_], "; selects += "[Feb15_], "; }
            if (formParmLookup.Contains("Apr15_")) { sql += "[Apr15_], "; selects += "[Apr15_], "; }
            if (formParmLookup.Contains("Jul15_")) { sql += "[Jul15_], "; selects += "[Jul15_], "; }
            if (formParmLookup.Contains("Aug15_")) { sql += "[Aug15_], "; selects += "[Aug15_], "; }
            if (formParmLookup.Contains("Sep15_")) { sql += "[Sep15_], "; selects += "[Sep15_], "; }
            if (formParmLookup.Contains("Oct15_")) { sql += "[Oct15_], "; selects += "[Oct15_], "; }
            if (formParmLookup.Contains("Nov15_")) { sql += "[Nov15_], "; selects += "[Nov15_], "; }
            if (formParmLookup.Contains("Dec15_")) { sql += "[Dec15_], "; selects += "[Dec15_], "; }
            if (formParmLookup.Contains("May15_")) { sql += "[May15_], "; selects += "[May15_], "; }
            if (formParmLookup.Contains("Jun15_")) { sql += "[Jun15_], "; selects += "[Jun15_], "; }
            if (formParmLookup.Contains("Mar15_")) { sql += "[Mar15_], "; selects += "[Mar15_], "; }
            if (formParmLookup.Contains("Jan16_")) { sql += "[Jan16_], "; selects += "[Jan16_], "; }
            if (formParmLookup.Contains("Covered_all_12_months16_")) { sql += "[Covered_all_12_months16_], "; selects += "[Covered_all_12_months16_], "; }
            if (formParmLookup.Contains("Feb16_")) { sql += "[Feb16_], "; selects += "[Feb16_], "; }
            if (formParmLookup.Contains("Apr16_")) { sql += "[Apr16_], "; selects += "[Apr16_], "; }
            if (formParmLookup.Contains("Jul16_")) { sql += "[Jul16_], "; selects += "[Jul16_], "; }
            if (formParmLookup.Contains("Aug16_")) { sql += "[Aug16_], "; selects += "[Aug16_], "; }
            if (formParmLookup.Contains("Sep16_")) { sql += "[Sep16_], "; selects += "[Sep16_], "; }
            if (formParmLookup.Contains("Oct16_")) { sql += "[Oct16_], "; selects += "[Oct16_], "; }
            if (formParmLookup.Contains("Nov16_")) { sql += "[Nov16_], "; selects += "[Nov16_], "; }
            if (formParmLookup.Contains("Dec16_")) { sql += "[Dec16_], "; selects += "[Dec16_], "; }
            if (formParmLookup.Contains("May16_")) { sql += "[May16_], "; selects += "[May16_], "; }
            if (formParmLookup.Contains("Jun16_")) { sql += "[Jun16_], "; selects += "[Jun16_], "; }
            if (formParmLookup.Contains("Mar16_")) { sql += "[Mar16_], "; selects += "[Mar16_], "; }
            if (formParmLookup.Contains("Jan17_")) { sql += "[Jan17_], "; selects += "[Jan17_], "; }
            if (formParmLookup.Contains("Covered_all_12_months17_")) { sql += "[Covered_all_12_months17_], "; selects += "[Covered_all_12_months17_], "; }
            if (formParmLookup.Contains("Feb17_")) { sql += "[Feb17_], "; selects += "[Feb17_], "; }
            if (formParmLookup.Contains("Apr17_")) { sql += "[Apr17_], "; selects += "[Apr17_], "; }
            if (formParmLookup.Contains("Jul17_")) { sql += "[Jul17_], "; selects += "[Jul17_], "; }
            if (formParmLookup.Contains("Aug17_")) { sql += "[Aug17_], "; selects += "[Aug17_], "; }
            if (formParmLookup.Contains("Sep17_")) { sql += "[Sep17_], "; selects += "[Sep17_], "; }
            if (formParmLookup.Contains("Oct17_")) { sql += "[Oct17_], "; selects += "[Oct17_], "; }
            if (formParmLookup.Contains("Nov17_")) { sql += "[Nov17_], "; selects += "[Nov17_], "; }
            if (formParmLookup.Contains("Dec17_")) { sql += "[Dec17_], "; selects += "[Dec17_], "; }
            if (formParmLookup.Contains("May17_")) { sql += "[May17_], "; selects += "[May17_], "; }
            if (formParmLookup.Contains("Jun17_")) { sql += "[Jun17_], "; selects += "[Jun17_], "; }
            if (formParmLookup.Contains("Mar17_")) { sql += "[Mar17_], "; selects += "[Mar17_], "; }
            if (formParmLookup.Contains("Jan18_")) { sql += "[Jan18_], "; selects += "[Jan18_], "; }
            if (formParmLookup.Contains("Covered_all_12_months18_")) { sql += "[Covered_all_12_months18_], "; selects += "[Covered_all_12_months18_], "; }
            if (formParmLookup.Contains("Feb18_")) { sql += "[Feb18_], "; selects += "[Feb18_], "; }
            if (formParmLookup.Contains("Apr18_")) { sql += "[Apr18_], "; selects += "[Apr18_], "; }
            if (formParmLookup.Contains("Jul18_")) { sql += "[Jul18_], "; selects += "[Jul18_], "; }
            if (formParmLookup.Contains("Aug18_")) { sql += "[Aug18_], "; selects += "[Aug18_], "; }
            if (formParmLookup.Contains("Sep18_")) { sql += "[Sep18_], "; selects += "[Sep18_], "; }
            if (formParmLookup.Contains("Oct18_")) { sql += "[Oct18_], "; selects += "[Oct18_], "; }
            if (formParmLookup.Contains("Nov18_")) { sql += "[Nov18_], "; selects += "[Nov18_], "; }
            if (formParmLookup.Contains("Dec18_")) { sql += "[Dec18_], "; selects += "[Dec18_], "; }
            if (formParmLookup.Contains("May18_")) { sql += "[May18_], "; selects += "[May18_], "; }
            if (formParmLookup.Contains("Jun18_")) { sql += "[Jun18_], "; selects += "[Jun18_], "; }
            if (formParmLookup.Contains("Mar18_")) { sql += "[Mar18_], "; selects += "[Mar18_], "; }
            // The same plain/__enc pairing applies to Covered_SSN_TIN7 through 18.
            if (formParmLookup.Contains("Covered_SSN_TIN7_")) { sql += "[Covered_SSN_TIN7_], "; selects += "[Covered_SSN_TIN7_], "; sql += "[Covered_SSN_TIN7__enc], "; selects += "[Covered_SSN_TIN7__enc], "; }
            // For persons 7 to 18 the Covered_DOB and Covered_SSN_TIN blocks alternate, sometimes
            // date first and sometimes number first. Each SSN block still appends its plain and
            // __enc names back to back, so the pair stays adjacent and in the same order in both
            // strings.
            if (formParmLookup.Contains("Covered_DOB7_")) { sql += "[Covered_DOB7_], "; selects += "[Covered_DOB7_], "; }
            if (formParmLookup.Contains("Covered_DOB8_")) { sql += "[Covered_DOB8_], "; selects += "[Covered_DOB8_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN8_")) { sql += "[Covered_SSN_TIN8_], "; selects += "[Covered_SSN_TIN8_], "; sql += "[Covered_SSN_TIN8__enc], "; selects += "[Covered_SSN_TIN8__enc], "; }
            if (formParmLookup.Contains("Covered_DOB9_")) { sql += "[Covered_DOB9_], "; selects += "[Covered_DOB9_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN9_")) { sql += "[Covered_SSN_TIN9_], "; selects += "[Covered_SSN_TIN9_], "; sql += "[Covered_SSN_TIN9__enc], "; selects += "[Covered_SSN_TIN9__enc], "; }
            // Worked example: if the set holds only Covered_SSN_TIN10_ and Covered_DOB10_, the
            // finished statement is INSERT INTO [Forms2024].[1095-B] ([Id], [Covered_SSN_TIN10_],
            // [Covered_SSN_TIN10__enc], [Covered_DOB10_]) SELECT [Id], [Covered_SSN_TIN10_],
            // [Covered_SSN_TIN10__enc], [Covered_DOB10_] FROM @rows. The number comes before the
            // date because this block runs before the Covered_DOB10_ block.
            if (formParmLookup.Contains("Covered_SSN_TIN10_")) { sql += "[Covered_SSN_TIN10_], "; selects += "[Covered_SSN_TIN10_], "; sql += "[Covered_SSN_TIN10__enc], "; selects += "[Covered_SSN_TIN10__enc], "; }
            if (formParmLookup.Contains("Covered_DOB10_")) { sql += "[Covered_DOB10_], "; selects += "[Covered_DOB10_], "; }
            if (formParmLookup.Contains("Covered_DOB11_")) { sql += "[Covered_DOB11_], "; selects += "[Covered_DOB11_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN11_")) { sql += "[Covered_SSN_TIN11_], "; selects += "[Covered_SSN_TIN11_], "; sql += "[Covered_SSN_TIN11__enc], "; selects += "[Covered_SSN_TIN11__enc], "; }
            if (formParmLookup.Contains("Covered_DOB12_")) { sql += "[Covered_DOB12_], "; selects += "[Covered_DOB12_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN12_")) { sql += "[Covered_SSN_TIN12_], "; selects += "[Covered_SSN_TIN12_], "; sql += "[Covered_SSN_TIN12__enc], "; selects += "[Covered_SSN_TIN12__enc], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN13_")) { sql += "[Covered_SSN_TIN13_], "; selects += "[Covered_SSN_TIN13_], "; sql += "[Covered_SSN_TIN13__enc], "; selects += "[Covered_SSN_TIN13__enc], "; }
            if (formParmLookup.Contains("Covered_DOB13_")) { sql += "[Covered_DOB13_], "; selects += "[Covered_DOB13_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN14_")) { sql += "[Covered_SSN_TIN14_], "; selects += "[Covered_SSN_TIN14_], "; sql += "[Covered_SSN_TIN14__enc], "; selects += "[Covered_SSN_TIN14__enc], "; }
            if (formParmLookup.Contains("Covered_DOB14_")) { sql += "[Covered_DOB14_], "; selects += "[Covered_DOB14_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN15_")) { sql += "[Covered_SSN_TIN15_], "; selects += "[Covered_SSN_TIN15_], "; sql += "[Covered_SSN_TIN15__enc], "; selects += "[Covered_SSN_TIN15__enc], "; }
            if (formParmLookup.Contains("Covered_DOB15_")) { sql += "[Covered_DOB15_], "; selects += "[Covered_DOB15_], "; }
            if (formParmLookup.Contains("Covered_DOB16_")) { sql += "[Covered_DOB16_], "; selects += "[Covered_DOB16_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN16_")) { sql += "[Covered_SSN_TIN16_], "; selects += "[Covered_SSN_TIN16_], "; sql += "[Covered_SSN_TIN16__enc], "; selects += "[Covered_SSN_TIN16__enc], "; }
            if (formParmLookup.Contains("Covered_DOB17_")) { sql += "[Covered_DOB17_], "; selects += "[Covered_DOB17_], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN17_")) { sql += "[Covered_SSN_TIN17_], "; selects += "[Covered_SSN_TIN17_], "; sql += "[Covered_SSN_TIN17__enc], "; selects += "[Covered_SSN_TIN17__enc], "; }
            if (formParmLookup.Contains("Covered_SSN_TIN18_")) { sql += "[Covered_SSN_TIN18_], "; selects += "[Covered_SSN_TIN18_], "; sql += "[Covered_SSN_TIN18__enc], "; selects += "[Covered_SSN_TIN18__enc], "; }
            // Covered_DOB18_ closes the date and number run. 18 is the highest number any Covered_
            // block tests, so a type that reports a Covered_ name with a higher number has that
            // column dropped.
            if (formParmLookup.Contains("Covered_DOB18_")) { sql += "[Covered_DOB18_], "; selects += "[Covered_DOB18_], "; }
            // Names for persons 7 to 18 come in groups of three: person 7 is tested first, middle,
            // last, and persons 8 to 18 are tested last, middle, first. Each part is its own test,
            // so a missing middle initial drops only that column.
            if (formParmLookup.Contains("Covered_FirstName7_")) { sql += "[Covered_FirstName7_], "; selects += "[Covered_FirstName7_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial7_")) { sql += "[Covered_MiddleInitial7_], "; selects += "[Covered_MiddleInitial7_], "; }
            if (formParmLookup.Contains("Covered_LastName7_")) { sql += "[Covered_LastName7_], "; selects += "[Covered_LastName7_], "; }
            if (formParmLookup.Contains("Covered_LastName8_")) { sql += "[Covered_LastName8_], "; selects += "[Covered_LastName8_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial8_")) { sql += "[Covered_MiddleInitial8_], "; selects += "[Covered_MiddleInitial8_], "; }
            if (formParmLookup.Contains("Covered_FirstName8_")) { sql += "[Covered_FirstName8_], "; selects += "[Covered_FirstName8_], "; }
            if (formParmLookup.Contains("Covered_LastName9_")) { sql += "[Covered_LastName9_], "; selects += "[Covered_LastName9_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial9_")) { sql += "[Covered_MiddleInitial9_], "; selects += "[Covered_MiddleInitial9_], "; }
            if (formParmLookup.Contains("Covered_FirstName9_")) { sql += "[Covered_FirstName9_], "; selects += "[Covered_FirstName9_], "; }
            if (formParmLookup.Contains("Covered_LastName10_")) { sql += "[Covered_LastName10_], "; selects += "[Covered_LastName10_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial10_")) { sql += "[Covered_MiddleInitial10_], "; selects += "[Covered_MiddleInitial10_], "; }
            if (formParmLookup.Contains("Covered_FirstName10_")) { sql += "[Covered_FirstName10_], "; selects += "[Covered_FirstName10_], "; }
            if (formParmLookup.Contains("Covered_LastName11_")) { sql += "[Covered_LastName11_], "; selects += "[Covered_LastName11_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial11_")) { sql += "[Covered_MiddleInitial11_], "; selects += "[Covered_MiddleInitial11_], "; }
            if (formParmLookup.Contains("Covered_FirstName11_")) { sql += "[Covered_FirstName11_], "; selects += "[Covered_FirstName11_], "; }
            if (formParmLookup.Contains("Covered_LastName12_")) { sql += "[Covered_LastName12_], "; selects += "[Covered_LastName12_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial12_")) { sql += "[Covered_MiddleInitial12_], "; selects += "[Covered_MiddleInitial12_], "; }
            if (formParmLookup.Contains("Covered_FirstName12_")) { sql += "[Covered_FirstName12_], "; selects += "[Covered_FirstName12_], "; }
            if (formParmLookup.Contains("Covered_LastName13_")) { sql += "[Covered_LastName13_], "; selects += "[Covered_LastName13_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial13_")) { sql += "[Covered_MiddleInitial13_], "; selects += "[Covered_MiddleInitial13_], "; }
            if (formParmLookup.Contains("Covered_FirstName13_")) { sql += "[Covered_FirstName13_], "; selects += "[Covered_FirstName13_], "; }
            if (formParmLookup.Contains("Covered_LastName14_")) { sql += "[Covered_LastName14_], "; selects += "[Covered_LastName14_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial14_")) { sql += "[Covered_MiddleInitial14_], "; selects += "[Covered_MiddleInitial14_], "; }
            if (formParmLookup.Contains("Covered_FirstName14_")) { sql += "[Covered_FirstName14_], "; selects += "[Covered_FirstName14_], "; }
            if (formParmLookup.Contains("Covered_LastName15_")) { sql += "[Covered_LastName15_], "; selects += "[Covered_LastName15_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial15_")) { sql += "[Covered_MiddleInitial15_], "; selects += "[Covered_MiddleInitial15_], "; }
            if (formParmLookup.Contains("Covered_FirstName15_")) { sql += "[Covered_FirstName15_], "; selects += "[Covered_FirstName15_], "; }
            if (formParmLookup.Contains("Covered_LastName16_")) { sql += "[Covered_LastName16_], "; selects += "[Covered_LastName16_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial16_")) { sql += "[Covered_MiddleInitial16_], "; selects += "[Covered_MiddleInitial16_], "; }
            if (formParmLookup.Contains("Covered_FirstName16_")) { sql += "[Covered_FirstName16_], "; selects += "[Covered_FirstName16_], "; }
            if (formParmLookup.Contains("Covered_LastName17_")) { sql += "[Covered_LastName17_], "; selects += "[Covered_LastName17_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial17_")) { sql += "[Covered_MiddleInitial17_], "; selects += "[Covered_MiddleInitial17_], "; }
            if (formParmLookup.Contains("Covered_FirstName17_")) { sql += "[Covered_FirstName17_], "; selects += "[Covered_FirstName17_], "; }
            if (formParmLookup.Contains("Covered_LastName18_")) { sql += "[Covered_LastName18_], "; selects += "[Covered_LastName18_], "; }
            if (formParmLookup.Contains("Covered_MiddleInitial18_")) { sql += "[Covered_MiddleInitial18_], "; selects += "[Covered_MiddleInitial18_], "; }
            if (formParmLookup.Contains("Covered_FirstName18_")) { sql += "[Covered_FirstName18_], "; selects += "[Covered_FirstName18_], "; }
            // The address, phone, email, ZIP and country blocks for the Responsible, Employer and
            // Issuer names are gathered at the end rather than beside each party's earlier blocks.
            // So Employer_Address_ here and Employer_Name_ near the top are unrelated tests that
            // match independently.
            if (formParmLookup.Contains("Responsible_Address_")) { sql += "[Responsible_Address_], "; selects += "[Responsible_Address_], "; }
            if (formParmLookup.Contains("Employer_Address_")) { sql += "[Employer_Address_], "; selects += "[Employer_Address_], "; }
            // Exact spelling decides a match. Responsible_Address_2_ and Employer_Address_2_ have
            // an underscore before the 2 while Issuer_Address2_ does not, and the ZIP names differ
            // as Employer_ZIP_code_, Responsible_Zipcode_ and Issuer_Zipcode_. Each literal has to
            // be written exactly as the catalog reports the column, or that column is never
            // inserted.
            if (formParmLookup.Contains("Responsible_Address_2_")) { sql += "[Responsible_Address_2_], "; selects += "[Responsible_Address_2_], "; }
            if (formParmLookup.Contains("Responsible_Phone_")) { sql += "[Responsible_Phone_], "; selects += "[Responsible_Phone_], "; }
            if (formParmLookup.Contains("Responsible_Email_")) { sql += "[Responsible_Email_], "; selects += "[Responsible_Email_], "; }
            if (formParmLookup.Contains("Employer_Address_2_")) { sql += "[Employer_Address_2_], "; selects += "[Employer_Address_2_], "; }
            if (formParmLookup.Contains("Employer_ZIP_code_")) { sql += "[Employer_ZIP_code_], "; selects += "[Employer_ZIP_code_], "; }
            if (formParmLookup.Contains("Employer_Country_code_")) { sql += "[Employer_Country_code_], "; selects += "[Employer_Country_code_], "; }
            if (formParmLookup.Contains("Responsible_Zipcode_")) { sql += "[Responsible_Zipcode_], "; selects += "[Responsible_Zipcode_], "; }
            if (formParmLookup.Contains("Responsible_Country_code_")) { sql += "[Responsible_Country_code_], "; selects += "[Responsible_Country_code_], "; }
            if (formParmLookup.Contains("Issuer_Zipcode_")) { sql += "[Issuer_Zipcode_], "; selects += "[Issuer_Zipcode_], "; }
            if (formParmLookup.Contains("Issuer_Country_code_")) { sql += "[Issuer_Country_code_], "; selects += "[Issuer_Country_code_], "; }
            if (formParmLookup.Contains("Responsible_City_town_")) { sql += "[Responsible_City_town_], "; selects += "[Responsible_City_town_], "; }
            // Origin_health_cover_, like Void_ and Corrected_, has no party prefix and no number,
            // and its block depends on no other.
            if (formParmLookup.Contains("Origin_health_cover_")) { sql += "[Origin_health_cover_], "; selects += "[Origin_health_cover_], "; }
            if (formParmLookup.Contains("Issuer_Address2_")) { sql += "[Issuer_Address2_], "; selects += "[Issuer_Address2_], "; }
            if (formParmLookup.Contains("Issuer_Email_")) { sql += "[Issuer_Email_], "; selects += "[Issuer_Email_], "; }
            // Suffix_ is the last block. When it matches, its trailing comma and space are what
            // the trim below removes. When it does not, the trim removes the separator of
            // whichever earlier block matched last, or of [Id] if none did.
            if (formParmLookup.Contains("Suffix_")) { sql += "[Suffix_], "; selects += "[Suffix_], "; }

            // This strips the trailing ", " left by the last appended column. The string is never
            // shorter than two characters because [Id] is always appended, so the Substring length
            // is never negative.
            sql = sql.Substring(0, (sql.Length - 2)); //removing hanging comma from field list
            // The same trim is applied to selects. Both strings always end in ", " at this point,
            // so removing exactly two characters from each keeps them symmetric.
            selects = selects.Substring(0, (selects.Length - 2)); //removing hanging comma from select list

            // For example, if only Void_ is reported, this yields "INSERT INTO
            // [Forms2024].[1095-B] ([Id], [Void_]) SELECT [Id], [Void_] FROM @rows". @rows is not
            // declared in this text, so the caller must bind a parameter by that name when
            // executing the command.
            return sql + selects + " FROM @rows";
        }
    }
}
