/*
 * Holds the data for covered-individual rows 6 through 16 of Form1095B, plus twelve nullable flags
 * that open the line6 region ahead of row 6. Each row is the same group of members: four string
 * properties, a nullable date, a nullable all-twelve-months flag and twelve nullable monthly
 * flags. The string properties keep their text in backing fields and pass it through Truncate with
 * a fixed width both when it is written and when it is read. That means the width rule holds
 * whichever way a value reached the field. Every other member is an auto-property with no logic,
 * so nothing here keeps the monthly flags and the all-months flag consistent; callers set each one
 * themselves.
 */
using System;
using FireFormInterfaces;
using FireFormInterfaces.Forms2024;

namespace RalriTo.Forms2024
{
    public partial class Form1095B : IForm1095B
    {
        #region line6
        /// <summary>
        /// Twelve nullable flags, EmployeeCoveredJanuary through Dec5_, sit at the top of the line6
        /// region apart from any numbered row. Null leaves a month unset, which is a different
        /// state from false, so code reading them must handle three values, not two.
        /// </summary>
        public bool? EmployeeCoveredJanuary { get; set; }
        public bool? EmployeeCoveredFebruary { get; set; }
        public bool? EmployeeCoveredMarch { get; set; }
        public bool? EmployeeCoveredApril { get; set; }
        public bool? EmployeeCoveredMay { get; set; }
        public bool? EmployeeCoveredJune { get; set; }
        public bool? EmployeeCoveredJuly { get; set; }
        public bool? EmployeeCoveredAugust { get; set; }
        public bool? EmployeeCoveredSeptember { get; set; }
        public bool? EmployeeCoveredOctober { get; set; }
        public bool? EmployeeCoveredNovember { get; set; }
        /// <summary>
        /// Dec5_ ends the group that starts at EmployeeCoveredJanuary. It is a plain auto-property
        /// like the eleven before it, with no link to any of them.
        /// </summary>
        public bool? Dec5_ { get; set; }
        

        /// <summary>
        /// First name of row 6, kept in _Covered_FirstName6_. Both accessors call Truncate(40), so
        /// callers always see Truncate's result, even if the field was filled without going through
        /// this setter.
        /// </summary>
        public String? Covered_FirstName6_
        {
            get
            {
                // The getter applies Truncate(40) again instead of trusting the setter. For values
                // that came through the setter this repeats the same work, but it is what covers a
                // field assigned directly.
                return _Covered_FirstName6_?.Truncate(40);
            }
            set
            {
                // The field stores Truncate's result, not the raw input, so the original text
                // cannot be read back later. A null value short-circuits at ?. and is stored as
                // null without calling Truncate.
                _Covered_FirstName6_ = value?.Truncate(40);
            }
        }

        /// <summary>
        /// Middle initial uses width 1, the narrowest in the row. A null input stays null and is
        /// never turned into an empty string here, so consumers must still check for null.
        /// </summary>
        public String? Covered_MiddleInitial6_
        {
            get
            {
                return _Covered_MiddleInitial6_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial6_ = value?.Truncate(1);
            }
        }

        /// <summary>
        /// Last name shares the width 40 used by the first name. Every row repeats these same
        /// widths, so changing one means changing it in all eleven rows to keep them alike.
        /// </summary>
        public String? Covered_LastName6_
        {
            get
            {
                return _Covered_LastName6_?.Truncate(40);
            }
            set
            {
                _Covered_LastName6_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// The SSN/TIN text is only passed through Truncate(11). There is no format or digit check,
        /// so any characters the caller supplies are kept as Truncate returns them.
        /// </summary>
        public String? Covered_SSN_TIN6_
        {
            get
            {
                return _Covered_SSN_TIN6_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN6_ = value?.Truncate(11);
            }
        }

        /// <summary>
        /// Date of birth is stored exactly as given, including any time-of-day part and its
        /// DateTimeKind. Unlike the strings it has no width rule, and null means no date was set.
        /// </summary>
        public DateTime? Covered_DOB6_ { get; set; }

        /// <summary>
        /// Covered_all_12_months6_ is independent of the monthly flags below. Setting it to true
        /// leaves all twelve unchanged, and setting all twelve to true leaves it null, so a reader
        /// of both must decide which one governs.
        /// </summary>
        public bool? Covered_all_12_months6_ { get; set; }

        /// <summary>
        /// The monthly flags for row 6 run from CoveredIndividual6CoveredJanuary through Dec6_,
        /// twelve in all. Each is a bool?, so a month can be true, false or unset.
        /// </summary>
        public bool? CoveredIndividual6CoveredJanuary { get; set; }
        public bool? CoveredIndividual6CoveredFebruary { get; set; }
        public bool? CoveredIndividual6CoveredMarch { get; set; }
        public bool? CoveredIndividual6CoveredApril { get; set; }
        public bool? CoveredIndividual6CoveredMay { get; set; }
        public bool? CoveredIndividual6CoveredJune { get; set; }
        public bool? CoveredIndividual6CoveredJuly { get; set; }
        public bool? CoveredIndividual6CoveredAugust { get; set; }
        public bool? CoveredIndividual6CoveredSeptember { get; set; }
        public bool? CoveredIndividual6CoveredOctober { get; set; }
        public bool? CoveredIndividual6CoveredNovember { get; set; }
        /// <summary>
        /// Dec6_ closes row 6's monthly group after CoveredIndividual6CoveredNovember. It follows
        /// the same pattern as Dec5_ rather than the CoveredIndividual prefix, so code that builds
        /// property names from the row number must handle this last one separately.
        /// </summary>
        public bool? Dec6_ { get; set; }
        #endregion
        #region line7

        /// <summary>
        /// Row 7 repeats the row 6 layout, with _Covered_FirstName7_ as the backing field. The
        /// number in each property and in its field must match, as it does in every row shown.
        /// </summary>
        public String? Covered_FirstName7_
        {
            get
            {
                return _Covered_FirstName7_?.Truncate(40);
            }
            set
            {
                // Storing through Truncate(40) on set means a later read does not grow the text.
                // Reading and then writing the value back passes it through Truncate twice.
                _Covered_FirstName7_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial7_
        {
            get
            {
                return _Covered_MiddleInitial7_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial7_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName7_
        {
            get
            {
                return _Covered_LastName7_?.Truncate(40);
            }
            set
            {
                _Covered_LastName7_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// The row 7 SSN/TIN uses the same width of 11 as every other row. It has no null-to-empty
        /// conversion, so null stays null on both set and get.
        /// </summary>
        public String? Covered_SSN_TIN7_
        {
            get
            {
                return _Covered_SSN_TIN7_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN7_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB7_ { get; set; }

        /// <summary>
        /// Row 7's all-months flag and its monthly flags can disagree, for example true here while
        /// CoveredIndividual7CoveredMarch is false. Nothing in these members rejects that
        /// combination.
        /// </summary>
        public bool? Covered_all_12_months7_ { get; set; }

        /// <summary>
        /// Row 7's twelve monthly flags start here and end at Dec7_. They hold no default beyond
        /// null until a caller sets them.
        /// </summary>
        public bool? CoveredIndividual7CoveredJanuary { get; set; }
        public bool? CoveredIndividual7CoveredFebruary { get; set; }
        public bool? CoveredIndividual7CoveredMarch { get; set; }
        public bool? CoveredIndividual7CoveredApril { get; set; }
        public bool? CoveredIndividual7CoveredMay { get; set; }
        public bool? CoveredIndividual7CoveredJune { get; set; }
        public bool? CoveredIndividual7CoveredJuly { get; set; }
        public bool? CoveredIndividual7CoveredAugust { get; set; }
        public bool? CoveredIndividual7CoveredSeptember { get; set; }
        public bool? CoveredIndividual7CoveredOctober { get; set; }
        public bool? CoveredIndividual7CoveredNovember { get; set; }
        /// <summary>
        /// Dec7_ is the last monthly flag of row 7 and has the same nullable three-state meaning as
        /// the eleven before it.
        /// </summary>
        public bool? Dec7_ { get; set; }
        #endregion
        #region line8

        /// <summary>
        /// Row 8 first name, backed by _Covered_FirstName8_. Setting null clears the field, and the
        /// getter then returns null without calling Truncate.
        /// </summary>
        public String? Covered_FirstName8_
        {
            get
            {
                return _Covered_FirstName8_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName8_ = value?.Truncate(40);
            }
        }

        /// <summary>
        /// The width of 1 applies on both sides, so a middle initial read from here never has more
        /// than Truncate(1) returns, whatever was written.
        /// </summary>
        public String? Covered_MiddleInitial8_
        {
            get
            {
                return _Covered_MiddleInitial8_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial8_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName8_
        {
            get
            {
                return _Covered_LastName8_?.Truncate(40);
            }
            set
            {
                _Covered_LastName8_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 8 SSN/TIN goes through Truncate(11) on write and again on read, in the same way as
        /// the name fields.
        /// </summary>
        public String? Covered_SSN_TIN8_
        {
            get
            {
                return _Covered_SSN_TIN8_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN8_ = value?.Truncate(11);
            }
        }

        /// <summary>
        /// The row 8 birth date has no range check, so a date such as DateTime.MinValue is stored
        /// and returned unchanged.
        /// </summary>
        public DateTime? Covered_DOB8_ { get; set; }

        public bool? Covered_all_12_months8_ { get; set; }

        public bool? CoveredIndividual8CoveredJanuary { get; set; }
        public bool? CoveredIndividual8CoveredFebruary { get; set; }
        public bool? CoveredIndividual8CoveredMarch { get; set; }
        public bool? CoveredIndividual8CoveredApril { get; set; }
        public bool? CoveredIndividual8CoveredMay { get; set; }
        public bool? CoveredIndividual8CoveredJune { get; set; }
        public bool? CoveredIndividual8CoveredJuly { get; set; }
        public bool? CoveredIndividual8CoveredAugust { get; set; }
        public bool? CoveredIndividual8CoveredSeptember { get; set; }
        public bool? CoveredIndividual8CoveredOctober { get; set; }
        public bool? CoveredIndividual8CoveredNovember { get; set; }
        /// <summary>
        /// Dec8_ closes row 8's monthly flags; like every flag in this group it is independent of
        /// Covered_all_12_months8_.
        /// </summary>
        public bool? Dec8_ { get; set; }
        #endregion
        #region line9

        /// <summary>
        /// Row 9 first name; the same 40 width and null handling apply as in the earlier rows.
        /// </summary>
        public String? Covered_FirstName9_
        {
            get
            {
                return _Covered_FirstName9_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName9_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial9_
        {
            get
            {
                // Reading applies Truncate(1) again to _Covered_MiddleInitial9_, so a value placed
                // in that field by other code still comes out through Truncate.
                return _Covered_MiddleInitial9_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial9_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName9_
        {
            get
            {
                return _Covered_LastName9_?.Truncate(40);
            }
            set
            {
                _Covered_LastName9_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 9 SSN/TIN is not masked or reformatted here; callers get back what Truncate(11)
        /// returned.
        /// </summary>
        public String? Covered_SSN_TIN9_
        {
            get
            {
                return _Covered_SSN_TIN9_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN9_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB9_ { get; set; }

        /// <summary>
        /// Row 9 all-months flag; null, true and false are all distinct states, and none of them
        /// changes the monthly flags.
        /// </summary>
        public bool? Covered_all_12_months9_ { get; set; }

        public bool? CoveredIndividual9CoveredJanuary { get; set; }
        public bool? CoveredIndividual9CoveredFebruary { get; set; }
        public bool? CoveredIndividual9CoveredMarch { get; set; }
        public bool? CoveredIndividual9CoveredApril { get; set; }
        public bool? CoveredIndividual9CoveredMay { get; set; }
        public bool? CoveredIndividual9CoveredJune { get; set; }
        public bool? CoveredIndividual9CoveredJuly { get; set; }
        public bool? CoveredIndividual9CoveredAugust { get; set; }
        public bool? CoveredIndividual9CoveredSeptember { get; set; }
        public bool? CoveredIndividual9CoveredOctober { get; set; }
        public bool? CoveredIndividual9CoveredNovember { get; set; }
        /// <summary>
        /// Dec9_ ends row 9's twelve monthly flags.
        /// </summary>
        public bool? Dec9_ { get; set; }
        #endregion
        #region line10

        /// <summary>
        /// Row 10 first name, stored in _Covered_FirstName10_. If a setter here pointed at another
        /// row's field, two rows would share one name; each property uses its own row number.
        /// </summary>
        public String? Covered_FirstName10_
        {
            get
            {
                return _Covered_FirstName10_?.Truncate(40);
            }
            set
            {
                // The setter runs Truncate(40) before storing, so the field never holds the
                // untouched caller value unless Truncate returns it as it is.
                _Covered_FirstName10_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial10_
        {
            get
            {
                return _Covered_MiddleInitial10_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial10_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName10_
        {
            get
            {
                return _Covered_LastName10_?.Truncate(40);
            }
            set
            {
                _Covered_LastName10_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 10 SSN/TIN uses the same width and the same null pass-through as the other rows.
        /// </summary>
        public String? Covered_SSN_TIN10_
        {
            get
            {
                return _Covered_SSN_TIN10_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN10_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB10_ { get; set; }

        /// <summary>
        /// Row 10 all-months flag; it is stored as given and is not derived from the twelve monthly
        /// flags that follow.
        /// </summary>
        public bool? Covered_all_12_months10_ { get; set; }

        /// <summary>
        /// Row 10 monthly flags, January first, continuing to Dec10_.
        /// </summary>
        public bool? CoveredIndividual10CoveredJanuary { get; set; }
        public bool? CoveredIndividual10CoveredFebruary { get; set; }
        public bool? CoveredIndividual10CoveredMarch { get; set; }
        public bool? CoveredIndividual10CoveredApril { get; set; }
        public bool? CoveredIndividual10CoveredMay { get; set; }
        public bool? CoveredIndividual10CoveredJune { get; set; }
        public bool? CoveredIndividual10CoveredJuly { get; set; }
        public bool? CoveredIndividual10CoveredAugust { get; set; }
        public bool? CoveredIndividual10CoveredSeptember { get; set; }
        public bool? CoveredIndividual10CoveredOctober { get; set; }
        public bool? CoveredIndividual10CoveredNovember { get; set; }
        /// <summary>
        /// Dec10_ closes row 10's monthly group.
        /// </summary>
        public bool? Dec10_ { get; set; }
        #endregion
        #region line11

        /// <summary>
        /// Row 11 first name, with the same Truncate(40) on get and set.
        /// </summary>
        public String? Covered_FirstName11_
        {
            get
            {
                return _Covered_FirstName11_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName11_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial11_
        {
            get
            {
                return _Covered_MiddleInitial11_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial11_ = value?.Truncate(1);
            }
        }

        /// <summary>
        /// Row 11 last name uses width 40, the same as the first name; the two are truncated
        /// separately, not as one combined string.
        /// </summary>
        public String? Covered_LastName11_
        {
            get
            {
                return _Covered_LastName11_?.Truncate(40);
            }
            set
            {
                _Covered_LastName11_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 11 SSN/TIN passes through Truncate(11) on both accessors.
        /// </summary>
        public String? Covered_SSN_TIN11_
        {
            get
            {
                return _Covered_SSN_TIN11_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN11_ = value?.Truncate(11);
            }
        }

        /// <summary>
        /// The row 11 birth date carries no width rule and no conversion; it is stored as given,
        /// like every DOB in this group.
        /// </summary>
        public DateTime? Covered_DOB11_ { get; set; }

        public bool? Covered_all_12_months11_ { get; set; }

        public bool? CoveredIndividual11CoveredJanuary { get; set; }
        public bool? CoveredIndividual11CoveredFebruary { get; set; }
        public bool? CoveredIndividual11CoveredMarch { get; set; }
        public bool? CoveredIndividual11CoveredApril { get; set; }
        public bool? CoveredIndividual11CoveredMay { get; set; }
        public bool? CoveredIndividual11CoveredJune { get; set; }
        public bool? CoveredIndividual11CoveredJuly { get; set; }
        public bool? CoveredIndividual11CoveredAugust { get; set; }
        public bool? CoveredIndividual11CoveredSeptember { get; set; }
        public bool? CoveredIndividual11CoveredOctober { get; set; }
        public bool? CoveredIndividual11CoveredNovember { get; set; }
        /// <summary>
        /// Dec11_ closes row 11's monthly flags.
        /// </summary>
        public bool? Dec11_ { get; set; }
        #endregion
        #region line12

        /// <summary>
        /// Row 12 first name, backed by _Covered_FirstName12_.
        /// </summary>
        public String? Covered_FirstName12_
        {
            get
            {
                return _Covered_FirstName12_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName12_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial12_
        {
            get
            {
                // The getter for row 12's middle initial calls Truncate(1) on the stored field, so
                // the result is Truncate's output even for a field set directly.
                return _Covered_MiddleInitial12_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial12_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName12_
        {
            get
            {
                return _Covered_LastName12_?.Truncate(40);
            }
            set
            {
                _Covered_LastName12_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 12 SSN/TIN; null input is kept as null, and Truncate is not called on it.
        /// </summary>
        public String? Covered_SSN_TIN12_
        {
            get
            {
                return _Covered_SSN_TIN12_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN12_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB12_ { get; set; }

        /// <summary>
        /// Row 12 all-months flag, independent of its monthly flags.
        /// </summary>
        public bool? Covered_all_12_months12_ { get; set; }

        public bool? CoveredIndividual12CoveredJanuary { get; set; }
        public bool? CoveredIndividual12CoveredFebruary { get; set; }
        public bool? CoveredIndividual12CoveredMarch { get; set; }
        public bool? CoveredIndividual12CoveredApril { get; set; }
        public bool? CoveredIndividual12CoveredMay { get; set; }
        public bool? CoveredIndividual12CoveredJune { get; set; }
        public bool? CoveredIndividual12CoveredJuly { get; set; }
        public bool? CoveredIndividual12CoveredAugust { get; set; }
        public bool? CoveredIndividual12CoveredSeptember { get; set; }
        public bool? CoveredIndividual12CoveredOctober { get; set; }
        public bool? CoveredIndividual12CoveredNovember { get; set; }
        /// <summary>
        /// Dec12_ closes row 12's monthly group.
        /// </summary>
        public bool? Dec12_ { get; set; }
        #endregion
        #region line13

        /// <summary>
        /// Row 13 first name, following the same pattern as the rows above it.
        /// </summary>
        public String? Covered_FirstName13_
        {
            get
            {
                return _Covered_FirstName13_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName13_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial13_
        {
            get
            {
                return _Covered_MiddleInitial13_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial13_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName13_
        {
            get
            {
                return _Covered_LastName13_?.Truncate(40);
            }
            set
            {
                _Covered_LastName13_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 13 SSN/TIN uses Truncate(11) in both directions.
        /// </summary>
        public String? Covered_SSN_TIN13_
        {
            get
            {
                return _Covered_SSN_TIN13_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN13_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB13_ { get; set; }

        /// <summary>
        /// Row 13 all-months flag; as in every row, nothing here keeps it in step with
        /// CoveredIndividual13CoveredJanuary through Dec13_.
        /// </summary>
        public bool? Covered_all_12_months13_ { get; set; }

        public bool? CoveredIndividual13CoveredJanuary { get; set; }
        public bool? CoveredIndividual13CoveredFebruary { get; set; }
        public bool? CoveredIndividual13CoveredMarch { get; set; }
        public bool? CoveredIndividual13CoveredApril { get; set; }
        public bool? CoveredIndividual13CoveredMay { get; set; }
        public bool? CoveredIndividual13CoveredJune { get; set; }
        public bool? CoveredIndividual13CoveredJuly { get; set; }
        public bool? CoveredIndividual13CoveredAugust { get; set; }
        public bool? CoveredIndividual13CoveredSeptember { get; set; }
        public bool? CoveredIndividual13CoveredOctober { get; set; }
        public bool? CoveredIndividual13CoveredNovember { get; set; }
        /// <summary>
        /// Dec13_ closes row 13's monthly flags.
        /// </summary>
        public bool? Dec13_ { get; set; }
        #endregion
        #region line14

        /// <summary>
        /// Row 14 first name, stored through Truncate(40).
        /// </summary>
        public String? Covered_FirstName14_
        {
            get
            {
                return _Covered_FirstName14_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName14_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial14_
        {
            get
            {
                return _Covered_MiddleInitial14_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial14_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName14_
        {
            get
            {
                return _Covered_LastName14_?.Truncate(40);
            }
            set
            {
                _Covered_LastName14_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 14 SSN/TIN; because the getter also truncates, the read width matches the write
        /// width.
        /// </summary>
        public String? Covered_SSN_TIN14_
        {
            get
            {
                return _Covered_SSN_TIN14_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN14_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB14_ { get; set; }

        /// <summary>
        /// Row 14 all-months flag, stored as given.
        /// </summary>
        public bool? Covered_all_12_months14_ { get; set; }

        public bool? CoveredIndividual14CoveredJanuary { get; set; }
        public bool? CoveredIndividual14CoveredFebruary { get; set; }
        public bool? CoveredIndividual14CoveredMarch { get; set; }
        public bool? CoveredIndividual14CoveredApril { get; set; }
        public bool? CoveredIndividual14CoveredMay { get; set; }
        public bool? CoveredIndividual14CoveredJune { get; set; }
        public bool? CoveredIndividual14CoveredJuly { get; set; }
        public bool? CoveredIndividual14CoveredAugust { get; set; }
        public bool? CoveredIndividual14CoveredSeptember { get; set; }
        public bool? CoveredIndividual14CoveredOctober { get; set; }
        public bool? CoveredIndividual14CoveredNovember { get; set; }
        /// <summary>
        /// Dec14_ closes row 14's monthly group.
        /// </summary>
        public bool? Dec14_ { get; set; }
        #endregion
        #region line15

        /// <summary>
        /// Row 15 first name, backed by _Covered_FirstName15_.
        /// </summary>
        public String? Covered_FirstName15_
        {
            get
            {
                return _Covered_FirstName15_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName15_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial15_
        {
            get
            {
                return _Covered_MiddleInitial15_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial15_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName15_
        {
            get
            {
                return _Covered_LastName15_?.Truncate(40);
            }
            set
            {
                _Covered_LastName15_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 15 SSN/TIN, width 11 on get and set.
        /// </summary>
        public String? Covered_SSN_TIN15_
        {
            get
            {
                return _Covered_SSN_TIN15_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN15_ = value?.Truncate(11);
            }
        }

        public DateTime? Covered_DOB15_ { get; set; }

        /// <summary>
        /// Row 15 all-months flag; three states, with no link to the monthly flags.
        /// </summary>
        public bool? Covered_all_12_months15_ { get; set; }

        public bool? CoveredIndividual15CoveredJanuary { get; set; }
        public bool? CoveredIndividual15CoveredFebruary { get; set; }
        public bool? CoveredIndividual15CoveredMarch { get; set; }
        public bool? CoveredIndividual15CoveredApril { get; set; }
        public bool? CoveredIndividual15CoveredMay { get; set; }
        public bool? CoveredIndividual15CoveredJune { get; set; }
        public bool? CoveredIndividual15CoveredJuly { get; set; }
        public bool? CoveredIndividual15CoveredAugust { get; set; }
        public bool? CoveredIndividual15CoveredSeptember { get; set; }
        public bool? CoveredIndividual15CoveredOctober { get; set; }
        public bool? CoveredIndividual15CoveredNovember { get; set; }
        /// <summary>
        /// Dec15_ closes row 15's monthly flags.
        /// </summary>
        public bool? Dec15_ { get; set; }
        #endregion
        #region line16

        /// <summary>
        /// Row 16 is the last row here; its members follow the same widths, 40, 1, 40 and 11, as
        /// every row before it.
        /// </summary>
        public String? Covered_FirstName16_
        {
            get
            {
                return _Covered_FirstName16_?.Truncate(40);
            }
            set
            {
                _Covered_FirstName16_ = value?.Truncate(40);
            }
        }

        public String? Covered_MiddleInitial16_
        {
            get
            {
                return _Covered_MiddleInitial16_?.Truncate(1);
            }
            set
            {
                _Covered_MiddleInitial16_ = value?.Truncate(1);
            }
        }

        public String? Covered_LastName16_
        {
            get
            {
                return _Covered_LastName16_?.Truncate(40);
            }
            set
            {
                _Covered_LastName16_ = value?.Truncate(40);
            }
        }


        /// <summary>
        /// Row 16 SSN/TIN, passed through Truncate(11) on get and set.
        /// </summary>
        public String? Covered_SSN_TIN16_
        {
            get
            {
                return _Covered_SSN_TIN16_?.Truncate(11);
            }
            set
            {
                _Covered_SSN_TIN16_ = value?.Truncate(11);
            }
        }

        /// <summary>
        /// The row 16 birth date is stored as given, with null meaning no date.
        /// </summary>
        public DateTime? Covered_DOB16_ { get; set; }

        /// <summary>
        /// Row 16 all-months flag, not derived from its monthly flags.
        /// </summary>
        public bool? Covered_all_12_months16_ { get; set; }

        public bool? CoveredIndividual16CoveredJanuary { get; set; }
        public bool? CoveredIndividual16CoveredFebruary { get; set; }
        public bool? CoveredIndividual16CoveredMarch { get; set; }
        public bool? CoveredIndividual16CoveredApril { get; set; }
        public bool? CoveredIndividual16CoveredMay { get; set; }
        public bool? CoveredIndividual16CoveredJune { get; set; }
        public bool? CoveredIndividual16CoveredJuly { get; set; }
        public bool? CoveredIndividual16CoveredAugust { get; set; }
        public bool? CoveredIndividual16CoveredSeptember { get; set; }
        public bool? CoveredIndividual16CoveredOctober { get; set; }
        public bool? CoveredIndividual16CoveredNovember { get; set; }
        /// <summary>
        /// Dec16_ is the final flag of row 16 and the last member of the group.
        /// </summary>
        public bool? Dec16_ { get; set; }
        #endregion
    }
}
