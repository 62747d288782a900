/*
 * Checks a filled-in Form1095B against the form's filing rules through one long, fixed sequence of
 * ValidateTrue calls. Each call passes a condition, a user-facing message and the nameof list of
 * the fields that message concerns. Every condition is written as the failing case: it is true
 * when the entries break the rule the message states. The sequence covers the Box 8 origin code
 * and the employer section it governs, then the recipient's SSN/TIN and DOB, then five rule
 * families over eighteen covered-individual slots, then employer completeness, format, name,
 * middle-initial and DOB-range checks. Conditions only read field values, so no check depends on
 * another's outcome.
 */
namespace RalriTo.Forms2024
{
    using FireFormInterfaces;
    using FireFormInterfaces.Forms2024;
    using FireFormValidations;

    public partial class Form1095B : IForm1095B, IId, IFormValidation, IFireFormPayer, IFireFormRecipient
    {
        /// <summary>
        /// Has no result of its own. Its whole effect is the ValidateTrue calls below, reached in
        /// source order with no branch, loop or return between them. Several conditions rely on C#
        /// precedence rather than parentheses: &amp;&amp; binds tighter than ||, so read each long
        /// expression with that in mind. A new check should keep the same shape: first a condition
        /// that is true on failure, then the message, then the nameof of each field the message
        /// should mark.
        /// </summary>
        private void FormValidation()
        {            
            // Validate Box 8.
            ValidateTrue(
                Origin_health_cover_.IsEmpty()
                || !Origin_health_cover_.IsMatch("^(A|B|C|D|E|F|G)$"),
                "One of the following codes is required in box 8: A, B, C, D, E, F, or G.",
                nameof(Origin_health_cover_)
            );

            // Validate Box 9.
            ValidateTrue(
                Origin_health_cover_.IsEqual("A")
                && (!(!Employer_Name_.IsEmpty() && !Employer_ID_EIN_.IsEmpty() && !Employer_Address_.IsEmpty() && !Employer_City_town_.IsEmpty() && !Employer_State_province_.IsEmpty() && !Employer_Country_code_.IsEmpty())
                || Employer_ZIP_code_.IsEmpty()),
                "Part II “Employer Sponsored Coverage” is required when code A is selected in Box 8.",
                nameof(Origin_health_cover_),
                nameof(Employer_Name_),
                nameof(Employer_ID_EIN_),
                nameof(Employer_Address_),
                nameof(Employer_City_town_),
                nameof(Employer_State_province_),
                nameof(Employer_Country_code_),
                nameof(Employer_ZIP_code_)
            );
            // Mirror of the code A check just above: with code E in Box 8 the whole employer
            // section must be empty. The grouped operand is true when any of the seven text fields
            // holds a value. Unlike the code A check, that group includes Employer_Address_2_,
            // because blank here means every field. The ZIP code is tested on its own after the
            // ||. Example: origin E, every employer field blank except ZIP "12345". The group is
            // false, !IsEmpty on ZIP is true, so the condition fires. IsEqual("E") is evaluated
            // first, so any other code short-circuits the whole expression.
            ValidateTrue(
                Origin_health_cover_.IsEqual("E")
                && (!(Employer_Name_.IsEmpty() && Employer_ID_EIN_.IsEmpty() && Employer_Address_.IsEmpty() && Employer_Address_2_.IsEmpty() && Employer_City_town_.IsEmpty() && Employer_State_province_.IsEmpty() && Employer_Country_code_.IsEmpty())
                || !Employer_ZIP_code_.IsEmpty()),
                "Part II “Employer Sponsored Coverage” must be blank when code E is selected.",
                nameof(Origin_health_cover_),
                nameof(Employer_Name_),
                nameof(Employer_ID_EIN_),
                nameof(Employer_Address_),
                nameof(Employer_Address_2_),
                nameof(Employer_City_town_),
                nameof(Employer_State_province_),
                nameof(Employer_Country_code_),
                nameof(Employer_ZIP_code_)
            );


            // Validate Box 2.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                !(SsnTin.IsEmpty()
                || SsnTin.IsMatch("(0{4})$")
                || Date_of_birth_.IsEmpty())
                || SsnTin.IsEmpty() && Date_of_birth_.IsEmpty(),
                "Either SSN/TIN (Box 2) or DOB (Box 3) is required, not both.",
                nameof(SsnTin),
                nameof(Date_of_birth_)
            );
            // Fires when the recipient's SSN/TIN is an all-zero placeholder and Box 3 DOB is
            // empty. Since && binds tighter than ||, this reads as (first clause) || (second
            // clause). After De Morgan, the first clause means: SsnTin is non-empty, ends in nine
            // zeros (the pattern is anchored only at the end), and DOB is empty. The second clause
            // covers the dashed form "000-00-0000", whose dashes break the run of nine zeros. The
            // Box 2 check above exempts any SSN ending in four zeros, which covers both forms, so
            // an all-zero SSN is judged only here.
            ValidateTrue(
                !(SsnTin.IsEmpty()
                || !SsnTin.IsMatch("(0{9})$")
                || !Date_of_birth_.IsEmpty())
                || !SsnTin.IsEmpty() && SsnTin == "000-00-0000" && Date_of_birth_.IsEmpty(),
                "Box 3 DOB is required when Box 2 SSN/TIN is unknown.",
                nameof(SsnTin),
                nameof(Date_of_birth_)
            );


            // Validate Box 23-40.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName1_.IsEmpty() || !Covered_MiddleInitial1_.IsEmpty() || !Covered_LastName1_.IsEmpty()) && (Covered_SSN_TIN1_.IsEmpty() && Covered_DOB1_.IsEmpty() || !Covered_SSN_TIN1_.IsEmpty() && !Covered_DOB1_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN1_),
                nameof(Covered_DOB1_)
            );
            // Slot 2 of the per-slot SSN-or-DOB rule. The left operand opens the rule only when
            // the slot carries a name: any one of first name, middle initial or last name being
            // non-empty is enough. The right operand is true when the two identifier fields agree
            // in emptiness. The message therefore fires for a named person with neither an SSN/TIN
            // nor a DOB, and for one with both. A slot with every name part empty is skipped
            // entirely, whatever its identifier fields hold.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName2_.IsEmpty() || !Covered_MiddleInitial2_.IsEmpty() || !Covered_LastName2_.IsEmpty()) && (Covered_SSN_TIN2_.IsEmpty() && Covered_DOB2_.IsEmpty() || !Covered_SSN_TIN2_.IsEmpty() && !Covered_DOB2_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN2_),
                nameof(Covered_DOB2_)
            );
            // Same rule for slot 3. Trace: Covered_FirstName3_ and Covered_LastName3_ set,
            // Covered_SSN_TIN3_ set, Covered_DOB3_ blank. The name gate is true. Inside the right
            // operand, the first conjunct fails on the non-empty SSN and the second fails on the
            // empty DOB, so the whole condition is false and slot 3 passes. Only emptiness is
            // tested here; the SSN/TIN text is never compared against a pattern in this check.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName3_.IsEmpty() || !Covered_MiddleInitial3_.IsEmpty() || !Covered_LastName3_.IsEmpty()) && (Covered_SSN_TIN3_.IsEmpty() && Covered_DOB3_.IsEmpty() || !Covered_SSN_TIN3_.IsEmpty() && !Covered_DOB3_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN3_),
                nameof(Covered_DOB3_)
            );
            // Slot 4. Trace of the neither case: only Covered_LastName4_ filled, no SSN/TIN, no
            // DOB. The gate is true through the last name. Covered_SSN_TIN4_.IsEmpty() &&
            // Covered_DOB4_.IsEmpty() is true, so the right operand is true and the message is
            // raised, even though its wording stresses "not both". The nameof list marks only the
            // two identifier fields, not the name fields that opened the rule.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName4_.IsEmpty() || !Covered_MiddleInitial4_.IsEmpty() || !Covered_LastName4_.IsEmpty()) && (Covered_SSN_TIN4_.IsEmpty() && Covered_DOB4_.IsEmpty() || !Covered_SSN_TIN4_.IsEmpty() && !Covered_DOB4_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN4_),
                nameof(Covered_DOB4_)
            );
            // Slot 5. Trace of the both case: Covered_FirstName5_ set, and Covered_SSN_TIN5_ and
            // Covered_DOB5_ both set. The gate holds; the first inner conjunct fails, the second
            // (both non-empty) succeeds, so the condition is true and the message is raised. This
            // slot's identifier fields use the usual Covered_…5_ names, even though its month
            // checkboxes, read by later rules, are named differently.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName5_.IsEmpty() || !Covered_MiddleInitial5_.IsEmpty() || !Covered_LastName5_.IsEmpty()) && (Covered_SSN_TIN5_.IsEmpty() && Covered_DOB5_.IsEmpty() || !Covered_SSN_TIN5_.IsEmpty() && !Covered_DOB5_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN5_),
                nameof(Covered_DOB5_)
            );
            // Slot 6. Inside the right-hand parentheses && again binds tighter than ||, so the
            // expression reads (both empty) || (both filled). Put another way, the message fires
            // whenever Covered_SSN_TIN6_ and Covered_DOB6_ agree on emptiness. Trace: first name
            // set, SSN blank, DOB set. The first conjunct fails on the DOB and the second fails on
            // the SSN, so no message is raised for slot 6.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName6_.IsEmpty() || !Covered_MiddleInitial6_.IsEmpty() || !Covered_LastName6_.IsEmpty()) && (Covered_SSN_TIN6_.IsEmpty() && Covered_DOB6_.IsEmpty() || !Covered_SSN_TIN6_.IsEmpty() && !Covered_DOB6_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN6_),
                nameof(Covered_DOB6_)
            );
            // Slot 7. A slot whose three name parts are all empty never reaches the identifier
            // test here, even if Covered_SSN_TIN7_ and Covered_DOB7_ are both filled. That slot is
            // still reported, but by the names-required check for slot 7 further down. That check
            // treats a lone SSN/TIN or DOB as a sign the slot is in use and then asks for both
            // first and last name.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName7_.IsEmpty() || !Covered_MiddleInitial7_.IsEmpty() || !Covered_LastName7_.IsEmpty()) && (Covered_SSN_TIN7_.IsEmpty() && Covered_DOB7_.IsEmpty() || !Covered_SSN_TIN7_.IsEmpty() && !Covered_DOB7_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN7_),
                nameof(Covered_DOB7_)
            );
            // Slot 8. The gate uses the middle initial as well as first and last name, so a slot
            // holding only Covered_MiddleInitial8_ counts as named for this rule. Example: middle
            // initial only, no identifiers. The gate is true and both-empty is true, so the
            // message is raised. The names-required check for slot 8 also fires, since a middle
            // initial alone counts as use of the slot there too.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName8_.IsEmpty() || !Covered_MiddleInitial8_.IsEmpty() || !Covered_LastName8_.IsEmpty()) && (Covered_SSN_TIN8_.IsEmpty() && Covered_DOB8_.IsEmpty() || !Covered_SSN_TIN8_.IsEmpty() && !Covered_DOB8_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN8_),
                nameof(Covered_DOB8_)
            );
            // Slot 9. The message string is repeated verbatim in all eighteen checks of this
            // family, so a change of wording must be made eighteen times to keep the slots
            // consistent. The nameof pair always names the slot's own SSN/TIN and DOB fields. When
            // editing one slot's block, change the suffix in both the condition and the nameof
            // arguments, or the message will be attached to another slot's fields.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName9_.IsEmpty() || !Covered_MiddleInitial9_.IsEmpty() || !Covered_LastName9_.IsEmpty()) && (Covered_SSN_TIN9_.IsEmpty() && Covered_DOB9_.IsEmpty() || !Covered_SSN_TIN9_.IsEmpty() && !Covered_DOB9_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN9_),
                nameof(Covered_DOB9_)
            );
            // Slot 10. Only presence is tested: a DOB that is filled in satisfies the identifier
            // half of this rule whatever date it holds. Whether the date itself is accepted is
            // left to the later IsBetween check on Covered_DOB10_, which uses the bounds 1-1-1903
            // and 12-31-2024. Trace: name set, DOB typed, no SSN/TIN. The emptiness of the two
            // fields differs, so this check passes regardless of the year.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName10_.IsEmpty() || !Covered_MiddleInitial10_.IsEmpty() || !Covered_LastName10_.IsEmpty()) && (Covered_SSN_TIN10_.IsEmpty() && Covered_DOB10_.IsEmpty() || !Covered_SSN_TIN10_.IsEmpty() && !Covered_DOB10_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN10_),
                nameof(Covered_DOB10_)
            );
            // Slot 11. Trace of an untouched slot: all name parts are empty, so the gate is false
            // and && short-circuits. The identifier fields are not even read. This is what lets
            // all eighteen checks run on every form without flagging slots that hold nothing. A
            // slot becomes subject to the rule as soon as any one of its three name parts is
            // typed.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName11_.IsEmpty() || !Covered_MiddleInitial11_.IsEmpty() || !Covered_LastName11_.IsEmpty()) && (Covered_SSN_TIN11_.IsEmpty() && Covered_DOB11_.IsEmpty() || !Covered_SSN_TIN11_.IsEmpty() && !Covered_DOB11_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN11_),
                nameof(Covered_DOB11_)
            );
            // Slot 12. Trace: Covered_FirstName12_ and Covered_LastName12_ set, with
            // Covered_SSN_TIN12_ and Covered_DOB12_ both set. The gate is true. The first inner
            // conjunct is false (SSN present) and the second is true (both present), so the
            // message is raised and marks Covered_SSN_TIN12_ and Covered_DOB12_. Clearing either
            // of those two fields makes the inner expression false and the condition false for
            // this slot.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName12_.IsEmpty() || !Covered_MiddleInitial12_.IsEmpty() || !Covered_LastName12_.IsEmpty()) && (Covered_SSN_TIN12_.IsEmpty() && Covered_DOB12_.IsEmpty() || !Covered_SSN_TIN12_.IsEmpty() && !Covered_DOB12_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN12_),
                nameof(Covered_DOB12_)
            );
            // Slot 13. The extra outer pair of parentheses changes nothing: the condition is
            // simply gate && (neither || both). Truth table for a named slot: SSN only gives
            // false, DOB only gives false, neither gives true, both gives true. For an unnamed
            // slot every row gives false, because the gate fails before the identifiers are looked
            // at.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName13_.IsEmpty() || !Covered_MiddleInitial13_.IsEmpty() || !Covered_LastName13_.IsEmpty()) && (Covered_SSN_TIN13_.IsEmpty() && Covered_DOB13_.IsEmpty() || !Covered_SSN_TIN13_.IsEmpty() && !Covered_DOB13_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN13_),
                nameof(Covered_DOB13_)
            );
            // Slot 14. This rule does not look at the recipient-level SsnTin or Date_of_birth_
            // checked near the top. Each covered slot is judged only by its own pair, here
            // Covered_SSN_TIN14_ and Covered_DOB14_. Filling Box 2 or Box 3 therefore neither
            // satisfies nor breaks the rule for slot 14, and the recipient checks do not read any
            // covered-slot field.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName14_.IsEmpty() || !Covered_MiddleInitial14_.IsEmpty() || !Covered_LastName14_.IsEmpty()) && (Covered_SSN_TIN14_.IsEmpty() && Covered_DOB14_.IsEmpty() || !Covered_SSN_TIN14_.IsEmpty() && !Covered_DOB14_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN14_),
                nameof(Covered_DOB14_)
            );
            // Slot 15. Example with every text field of the slot filled: name parts,
            // Covered_SSN_TIN15_ and Covered_DOB15_. The gate is true and both-filled is true, so
            // the message fires; the checkboxes play no part in this rule. Removing the DOB leaves
            // the SSN only. The inner expression then becomes false and slot 15 passes this check.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName15_.IsEmpty() || !Covered_MiddleInitial15_.IsEmpty() || !Covered_LastName15_.IsEmpty()) && (Covered_SSN_TIN15_.IsEmpty() && Covered_DOB15_.IsEmpty() || !Covered_SSN_TIN15_.IsEmpty() && !Covered_DOB15_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN15_),
                nameof(Covered_DOB15_)
            );
            // Slot 16, the last slot whose month checkboxes use the CoveredIndividual…Covered…
            // naming. That naming does not affect this rule, which reads only the three name parts
            // and the two identifier fields. All five are named with the plain Covered_…16_
            // pattern, like every other slot in this family.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName16_.IsEmpty() || !Covered_MiddleInitial16_.IsEmpty() || !Covered_LastName16_.IsEmpty()) && (Covered_SSN_TIN16_.IsEmpty() && Covered_DOB16_.IsEmpty() || !Covered_SSN_TIN16_.IsEmpty() && !Covered_DOB16_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN16_),
                nameof(Covered_DOB16_)
            );
            // Slot 17, with the same gate and identifier test as every slot above. Trace of a
            // half-filled slot: Covered_FirstName17_ set, middle initial and last name blank, DOB
            // set, SSN blank. The gate is true through the first name and the identifiers differ
            // in emptiness, so this check passes. The missing last name is reported by the
            // names-required check for slot 17 instead.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName17_.IsEmpty() || !Covered_MiddleInitial17_.IsEmpty() || !Covered_LastName17_.IsEmpty()) && (Covered_SSN_TIN17_.IsEmpty() && Covered_DOB17_.IsEmpty() || !Covered_SSN_TIN17_.IsEmpty() && !Covered_DOB17_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN17_),
                nameof(Covered_DOB17_)
            );
            // Slot 18, the last of the SSN-or-DOB family; the next calls switch to the
            // coverage-duration rule and start again at slot 1. Trace: last name set, SSN and DOB
            // blank. The gate is true and both-empty is true, so the message is raised against
            // Covered_SSN_TIN18_ and Covered_DOB18_.
            ValidateTrue(
                // Don't allow both DOB and TIN numbers.
                ((!Covered_FirstName18_.IsEmpty() || !Covered_MiddleInitial18_.IsEmpty() || !Covered_LastName18_.IsEmpty()) && (Covered_SSN_TIN18_.IsEmpty() && Covered_DOB18_.IsEmpty() || !Covered_SSN_TIN18_.IsEmpty() && !Covered_DOB18_.IsEmpty())),
                "Enter either (b) “SSN or other TIN” or (c) “DOB” for each listed covered individual, not both.",
                nameof(Covered_SSN_TIN18_),
                nameof(Covered_DOB18_)
            );
            // Coverage-duration rule for slot 1: a named slot must show some coverage period. The
            // first group is the same three-part name gate used above. The second group is true
            // only when Covered_all_12_months1_ is not ticked and none of Jan1_ through Dec1_ is,
            // so the message fires for a named person with no box at all. Trace: name set, only
            // Mar1_ ticked. The month OR turns true at Mar1_, its negation is false, and the
            // condition is false.
            ValidateTrue(
                (
                    !Covered_FirstName1_.IsEmpty()
                    || !Covered_MiddleInitial1_.IsEmpty()
                    || !Covered_LastName1_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months1_.IsTrue() && !(Jan1_.IsTrue() || Feb1_.IsTrue() || Mar1_.IsTrue() || Apr1_.IsTrue() || May1_.IsTrue() || Jun1_.IsTrue() || Jul1_.IsTrue() || Aug1_.IsTrue() || Sep1_.IsTrue() || Oct1_.IsTrue() || Nov1_.IsTrue() || Dec1_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName1_),
                nameof(Covered_MiddleInitial1_),
                nameof(Covered_LastName1_),
                nameof(Covered_all_12_months1_),
                nameof(Jan1_),
                nameof(Feb1_),
                nameof(Mar1_),
                nameof(Apr1_),
                nameof(May1_),
                nameof(Jun1_),
                nameof(Jul1_),
                nameof(Aug1_),
                nameof(Sep1_),
                nameof(Oct1_),
                nameof(Nov1_),
                nameof(Dec1_)
            );
            // Slot 2. The nameof list carries the three name fields plus all thirteen checkboxes,
            // so the message is tied to every field that could resolve it. Trace: first name set,
            // nothing ticked. The gate is true, !Covered_all_12_months2_.IsTrue() is true, the
            // month OR is false and its negation true, so the condition is true. Ticking any
            // single box, including the all-12 box alone, makes it false.
            ValidateTrue(
                (
                    !Covered_FirstName2_.IsEmpty()
                    || !Covered_MiddleInitial2_.IsEmpty()
                    || !Covered_LastName2_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months2_.IsTrue() && !(Jan2_.IsTrue() || Feb2_.IsTrue() || Mar2_.IsTrue() || Apr2_.IsTrue() || May2_.IsTrue() || Jun2_.IsTrue() || Jul2_.IsTrue() || Aug2_.IsTrue() || Sep2_.IsTrue() || Oct2_.IsTrue() || Nov2_.IsTrue() || Dec2_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName2_),
                nameof(Covered_MiddleInitial2_),
                nameof(Covered_LastName2_),
                nameof(Covered_all_12_months2_),
                nameof(Jan2_),
                nameof(Feb2_),
                nameof(Mar2_),
                nameof(Apr2_),
                nameof(May2_),
                nameof(Jun2_),
                nameof(Jul2_),
                nameof(Aug2_),
                nameof(Sep2_),
                nameof(Oct2_),
                nameof(Nov2_),
                nameof(Dec2_)
            );
            // Slot 3. Because of the name gate, ticked boxes in an unnamed slot are not reported
            // by this rule: with all three name parts empty the && short-circuits and no checkbox
            // is read. Such a slot is reported by the names-required rule for slot 3 below, which
            // treats any ticked box as use of the slot.
            ValidateTrue(
                (
                    !Covered_FirstName3_.IsEmpty()
                    || !Covered_MiddleInitial3_.IsEmpty()
                    || !Covered_LastName3_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months3_.IsTrue() && !(Jan3_.IsTrue() || Feb3_.IsTrue() || Mar3_.IsTrue() || Apr3_.IsTrue() || May3_.IsTrue() || Jun3_.IsTrue() || Jul3_.IsTrue() || Aug3_.IsTrue() || Sep3_.IsTrue() || Oct3_.IsTrue() || Nov3_.IsTrue() || Dec3_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName3_),
                nameof(Covered_MiddleInitial3_),
                nameof(Covered_LastName3_),
                nameof(Covered_all_12_months3_),
                nameof(Jan3_),
                nameof(Feb3_),
                nameof(Mar3_),
                nameof(Apr3_),
                nameof(May3_),
                nameof(Jun3_),
                nameof(Jul3_),
                nameof(Aug3_),
                nameof(Sep3_),
                nameof(Oct3_),
                nameof(Nov3_),
                nameof(Dec3_)
            );
            // Slot 4. Ticking both the all-12 box and one or more months satisfies this rule,
            // since !Covered_all_12_months4_.IsTrue() is then false. That conflict is left to the
            // one-column rule for slot 4 further down. Each message therefore names one problem:
            // this one means nothing was chosen, the later one means both columns were chosen.
            ValidateTrue(
                (
                    !Covered_FirstName4_.IsEmpty()
                    || !Covered_MiddleInitial4_.IsEmpty()
                    || !Covered_LastName4_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months4_.IsTrue() && !(Jan4_.IsTrue() || Feb4_.IsTrue() || Mar4_.IsTrue() || Apr4_.IsTrue() || May4_.IsTrue() || Jun4_.IsTrue() || Jul4_.IsTrue() || Aug4_.IsTrue() || Sep4_.IsTrue() || Oct4_.IsTrue() || Nov4_.IsTrue() || Dec4_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName4_),
                nameof(Covered_MiddleInitial4_),
                nameof(Covered_LastName4_),
                nameof(Covered_all_12_months4_),
                nameof(Jan4_),
                nameof(Feb4_),
                nameof(Mar4_),
                nameof(Apr4_),
                nameof(May4_),
                nameof(Jun4_),
                nameof(Jul4_),
                nameof(Aug4_),
                nameof(Sep4_),
                nameof(Oct4_),
                nameof(Nov4_),
                nameof(Dec4_)
            );
            // Slot 5. Its month checkboxes are EmployeeCoveredJanuary through
            // EmployeeCoveredNovember plus Dec5_, not Jan5_-style names. The same thirteen fields
            // appear in the slot 5 names-required and one-column rules below. Any rename of these
            // fields has to be carried through all three checks, in both the condition and the
            // nameof list of each.
            ValidateTrue(
                (
                    !Covered_FirstName5_.IsEmpty()
                    || !Covered_MiddleInitial5_.IsEmpty()
                    || !Covered_LastName5_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months5_.IsTrue() && !(EmployeeCoveredJanuary.IsTrue() || EmployeeCoveredFebruary.IsTrue() || EmployeeCoveredMarch.IsTrue() || EmployeeCoveredApril.IsTrue() || EmployeeCoveredMay.IsTrue() || EmployeeCoveredJune.IsTrue() || EmployeeCoveredJuly.IsTrue() || EmployeeCoveredAugust.IsTrue() || EmployeeCoveredSeptember.IsTrue() || EmployeeCoveredOctober.IsTrue() || EmployeeCoveredNovember.IsTrue() || Dec5_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName5_),
                nameof(Covered_MiddleInitial5_),
                nameof(Covered_LastName5_),
                nameof(Covered_all_12_months5_),
                nameof(EmployeeCoveredJanuary),
                nameof(EmployeeCoveredFebruary),
                nameof(EmployeeCoveredMarch),
                nameof(EmployeeCoveredApril),
                nameof(EmployeeCoveredMay),
                nameof(EmployeeCoveredJune),
                nameof(EmployeeCoveredJuly),
                nameof(EmployeeCoveredAugust),
                nameof(EmployeeCoveredSeptember),
                nameof(EmployeeCoveredOctober),
                nameof(EmployeeCoveredNovember),
                nameof(Dec5_)
            );
            // Slot 6. From here through slot 16 the months are CoveredIndividualNCoveredJanuary
            // through …November, with the slot number inside the name, while December stays DecN_.
            // In this slot the twelfth month operand is Dec6_. Ticking Dec6_ alone is enough to
            // make the month OR true and keep this rule quiet for a named slot.
            ValidateTrue(
                (
                    !Covered_FirstName6_.IsEmpty()
                    || !Covered_MiddleInitial6_.IsEmpty()
                    || !Covered_LastName6_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months6_.IsTrue() && !(CoveredIndividual6CoveredJanuary.IsTrue() || CoveredIndividual6CoveredFebruary.IsTrue() || CoveredIndividual6CoveredMarch.IsTrue() || CoveredIndividual6CoveredApril.IsTrue() || CoveredIndividual6CoveredMay.IsTrue() || CoveredIndividual6CoveredJune.IsTrue() || CoveredIndividual6CoveredJuly.IsTrue() || CoveredIndividual6CoveredAugust.IsTrue() || CoveredIndividual6CoveredSeptember.IsTrue() || CoveredIndividual6CoveredOctober.IsTrue() || CoveredIndividual6CoveredNovember.IsTrue() || Dec6_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName6_),
                nameof(Covered_MiddleInitial6_),
                nameof(Covered_LastName6_),
                nameof(Covered_all_12_months6_),
                nameof(CoveredIndividual6CoveredJanuary),
                nameof(CoveredIndividual6CoveredFebruary),
                nameof(CoveredIndividual6CoveredMarch),
                nameof(CoveredIndividual6CoveredApril),
                nameof(CoveredIndividual6CoveredMay),
                nameof(CoveredIndividual6CoveredJune),
                nameof(CoveredIndividual6CoveredJuly),
                nameof(CoveredIndividual6CoveredAugust),
                nameof(CoveredIndividual6CoveredSeptember),
                nameof(CoveredIndividual6CoveredOctober),
                nameof(CoveredIndividual6CoveredNovember),
                nameof(Dec6_)
            );
            // Slot 7. The month OR short-circuits at the first ticked month, so a slot with
            // January ticked is decided without reading the rest. Trace: middle initial only,
            // Covered_all_12_months7_ unticked, CoveredIndividual7CoveredJuly ticked. The gate is
            // true, the first conjunct of the second group is true, the month OR is true and its
            // negation false, so no message is raised.
            ValidateTrue(
                (
                    !Covered_FirstName7_.IsEmpty()
                    || !Covered_MiddleInitial7_.IsEmpty()
                    || !Covered_LastName7_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months7_.IsTrue() && !(CoveredIndividual7CoveredJanuary.IsTrue() || CoveredIndividual7CoveredFebruary.IsTrue() || CoveredIndividual7CoveredMarch.IsTrue() || CoveredIndividual7CoveredApril.IsTrue() || CoveredIndividual7CoveredMay.IsTrue() || CoveredIndividual7CoveredJune.IsTrue() || CoveredIndividual7CoveredJuly.IsTrue() || CoveredIndividual7CoveredAugust.IsTrue() || CoveredIndividual7CoveredSeptember.IsTrue() || CoveredIndividual7CoveredOctober.IsTrue() || CoveredIndividual7CoveredNovember.IsTrue() || Dec7_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName7_),
                nameof(Covered_MiddleInitial7_),
                nameof(Covered_LastName7_),
                nameof(Covered_all_12_months7_),
                nameof(CoveredIndividual7CoveredJanuary),
                nameof(CoveredIndividual7CoveredFebruary),
                nameof(CoveredIndividual7CoveredMarch),
                nameof(CoveredIndividual7CoveredApril),
                nameof(CoveredIndividual7CoveredMay),
                nameof(CoveredIndividual7CoveredJune),
                nameof(CoveredIndividual7CoveredJuly),
                nameof(CoveredIndividual7CoveredAugust),
                nameof(CoveredIndividual7CoveredSeptember),
                nameof(CoveredIndividual7CoveredOctober),
                nameof(CoveredIndividual7CoveredNovember),
                nameof(Dec7_)
            );
            // Slot 8. By De Morgan the second group equals !(all-12 || any month), so the rule
            // reads as: named, and none of the thirteen boxes ticked. The all-12 box and the month
            // boxes are treated alike here. Which column is chosen does not matter to this rule,
            // only that at least one box in either column is ticked.
            ValidateTrue(
                (
                    !Covered_FirstName8_.IsEmpty()
                    || !Covered_MiddleInitial8_.IsEmpty()
                    || !Covered_LastName8_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months8_.IsTrue() && !(CoveredIndividual8CoveredJanuary.IsTrue() || CoveredIndividual8CoveredFebruary.IsTrue() || CoveredIndividual8CoveredMarch.IsTrue() || CoveredIndividual8CoveredApril.IsTrue() || CoveredIndividual8CoveredMay.IsTrue() || CoveredIndividual8CoveredJune.IsTrue() || CoveredIndividual8CoveredJuly.IsTrue() || CoveredIndividual8CoveredAugust.IsTrue() || CoveredIndividual8CoveredSeptember.IsTrue() || CoveredIndividual8CoveredOctober.IsTrue() || CoveredIndividual8CoveredNovember.IsTrue() || Dec8_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName8_),
                nameof(Covered_MiddleInitial8_),
                nameof(Covered_LastName8_),
                nameof(Covered_all_12_months8_),
                nameof(CoveredIndividual8CoveredJanuary),
                nameof(CoveredIndividual8CoveredFebruary),
                nameof(CoveredIndividual8CoveredMarch),
                nameof(CoveredIndividual8CoveredApril),
                nameof(CoveredIndividual8CoveredMay),
                nameof(CoveredIndividual8CoveredJune),
                nameof(CoveredIndividual8CoveredJuly),
                nameof(CoveredIndividual8CoveredAugust),
                nameof(CoveredIndividual8CoveredSeptember),
                nameof(CoveredIndividual8CoveredOctober),
                nameof(CoveredIndividual8CoveredNovember),
                nameof(Dec8_)
            );
            // Slot 9. Trace of the common failing case: first and last name typed, SSN entered, no
            // boxes. The gate is true and Covered_all_12_months9_ is unticked. Every
            // CoveredIndividual9Covered… month and Dec9_ is unticked, so the OR is false and its
            // negation true. The condition is true and the message is raised with all sixteen
            // fields in the nameof list.
            ValidateTrue(
                (
                    !Covered_FirstName9_.IsEmpty()
                    || !Covered_MiddleInitial9_.IsEmpty()
                    || !Covered_LastName9_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months9_.IsTrue() && !(CoveredIndividual9CoveredJanuary.IsTrue() || CoveredIndividual9CoveredFebruary.IsTrue() || CoveredIndividual9CoveredMarch.IsTrue() || CoveredIndividual9CoveredApril.IsTrue() || CoveredIndividual9CoveredMay.IsTrue() || CoveredIndividual9CoveredJune.IsTrue() || CoveredIndividual9CoveredJuly.IsTrue() || CoveredIndividual9CoveredAugust.IsTrue() || CoveredIndividual9CoveredSeptember.IsTrue() || CoveredIndividual9CoveredOctober.IsTrue() || CoveredIndividual9CoveredNovember.IsTrue() || Dec9_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName9_),
                nameof(Covered_MiddleInitial9_),
                nameof(Covered_LastName9_),
                nameof(Covered_all_12_months9_),
                nameof(CoveredIndividual9CoveredJanuary),
                nameof(CoveredIndividual9CoveredFebruary),
                nameof(CoveredIndividual9CoveredMarch),
                nameof(CoveredIndividual9CoveredApril),
                nameof(CoveredIndividual9CoveredMay),
                nameof(CoveredIndividual9CoveredJune),
                nameof(CoveredIndividual9CoveredJuly),
                nameof(CoveredIndividual9CoveredAugust),
                nameof(CoveredIndividual9CoveredSeptember),
                nameof(CoveredIndividual9CoveredOctober),
                nameof(CoveredIndividual9CoveredNovember),
                nameof(Dec9_)
            );
            // Slot 10. The gate tests emptiness only, through IsEmpty on each name part, so the
            // characters of the name are not judged here. Character rules are left to the pattern
            // checks on Covered_FirstName10_ and Covered_LastName10_ later in the method. A slot
            // whose name holds characters those patterns reject still counts as named for this
            // rule.
            ValidateTrue(
                (
                    !Covered_FirstName10_.IsEmpty()
                    || !Covered_MiddleInitial10_.IsEmpty()
                    || !Covered_LastName10_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months10_.IsTrue() && !(CoveredIndividual10CoveredJanuary.IsTrue() || CoveredIndividual10CoveredFebruary.IsTrue() || CoveredIndividual10CoveredMarch.IsTrue() || CoveredIndividual10CoveredApril.IsTrue() || CoveredIndividual10CoveredMay.IsTrue() || CoveredIndividual10CoveredJune.IsTrue() || CoveredIndividual10CoveredJuly.IsTrue() || CoveredIndividual10CoveredAugust.IsTrue() || CoveredIndividual10CoveredSeptember.IsTrue() || CoveredIndividual10CoveredOctober.IsTrue() || CoveredIndividual10CoveredNovember.IsTrue() || Dec10_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName10_),
                nameof(Covered_MiddleInitial10_),
                nameof(Covered_LastName10_),
                nameof(Covered_all_12_months10_),
                nameof(CoveredIndividual10CoveredJanuary),
                nameof(CoveredIndividual10CoveredFebruary),
                nameof(CoveredIndividual10CoveredMarch),
                nameof(CoveredIndividual10CoveredApril),
                nameof(CoveredIndividual10CoveredMay),
                nameof(CoveredIndividual10CoveredJune),
                nameof(CoveredIndividual10CoveredJuly),
                nameof(CoveredIndividual10CoveredAugust),
                nameof(CoveredIndividual10CoveredSeptember),
                nameof(CoveredIndividual10CoveredOctober),
                nameof(CoveredIndividual10CoveredNovember),
                nameof(Dec10_)
            );
            // Slot 11. Trace: name set, Covered_all_12_months11_ ticked, no months. !IsTrue on the
            // all-12 box is false, so the inner && fails before any month is read and no message
            // is raised. The months are read only when the all-12 box is unticked.
            ValidateTrue(
                (
                    !Covered_FirstName11_.IsEmpty()
                    || !Covered_MiddleInitial11_.IsEmpty()
                    || !Covered_LastName11_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months11_.IsTrue() && !(CoveredIndividual11CoveredJanuary.IsTrue() || CoveredIndividual11CoveredFebruary.IsTrue() || CoveredIndividual11CoveredMarch.IsTrue() || CoveredIndividual11CoveredApril.IsTrue() || CoveredIndividual11CoveredMay.IsTrue() || CoveredIndividual11CoveredJune.IsTrue() || CoveredIndividual11CoveredJuly.IsTrue() || CoveredIndividual11CoveredAugust.IsTrue() || CoveredIndividual11CoveredSeptember.IsTrue() || CoveredIndividual11CoveredOctober.IsTrue() || CoveredIndividual11CoveredNovember.IsTrue() || Dec11_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName11_),
                nameof(Covered_MiddleInitial11_),
                nameof(Covered_LastName11_),
                nameof(Covered_all_12_months11_),
                nameof(CoveredIndividual11CoveredJanuary),
                nameof(CoveredIndividual11CoveredFebruary),
                nameof(CoveredIndividual11CoveredMarch),
                nameof(CoveredIndividual11CoveredApril),
                nameof(CoveredIndividual11CoveredMay),
                nameof(CoveredIndividual11CoveredJune),
                nameof(CoveredIndividual11CoveredJuly),
                nameof(CoveredIndividual11CoveredAugust),
                nameof(CoveredIndividual11CoveredSeptember),
                nameof(CoveredIndividual11CoveredOctober),
                nameof(CoveredIndividual11CoveredNovember),
                nameof(Dec11_)
            );
            // Slot 12. The message string, identical across all eighteen duration checks, refers
            // to boxes (d) and (e) by column letter rather than by slot. The nameof list is
            // therefore what tells the user which slot failed. When editing, keep that list in
            // step with the fields actually used in the condition.
            ValidateTrue(
                (
                    !Covered_FirstName12_.IsEmpty()
                    || !Covered_MiddleInitial12_.IsEmpty()
                    || !Covered_LastName12_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months12_.IsTrue() && !(CoveredIndividual12CoveredJanuary.IsTrue() || CoveredIndividual12CoveredFebruary.IsTrue() || CoveredIndividual12CoveredMarch.IsTrue() || CoveredIndividual12CoveredApril.IsTrue() || CoveredIndividual12CoveredMay.IsTrue() || CoveredIndividual12CoveredJune.IsTrue() || CoveredIndividual12CoveredJuly.IsTrue() || CoveredIndividual12CoveredAugust.IsTrue() || CoveredIndividual12CoveredSeptember.IsTrue() || CoveredIndividual12CoveredOctober.IsTrue() || CoveredIndividual12CoveredNovember.IsTrue() || Dec12_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName12_),
                nameof(Covered_MiddleInitial12_),
                nameof(Covered_LastName12_),
                nameof(Covered_all_12_months12_),
                nameof(CoveredIndividual12CoveredJanuary),
                nameof(CoveredIndividual12CoveredFebruary),
                nameof(CoveredIndividual12CoveredMarch),
                nameof(CoveredIndividual12CoveredApril),
                nameof(CoveredIndividual12CoveredMay),
                nameof(CoveredIndividual12CoveredJune),
                nameof(CoveredIndividual12CoveredJuly),
                nameof(CoveredIndividual12CoveredAugust),
                nameof(CoveredIndividual12CoveredSeptember),
                nameof(CoveredIndividual12CoveredOctober),
                nameof(CoveredIndividual12CoveredNovember),
                nameof(Dec12_)
            );
            // Slot 13. Outcome table for a named slot: no boxes raises the message; all-12 only,
            // none; one or more months only, none; all-12 plus months, none here, but the
            // one-column rule catches it. For a slot with every name part empty no combination of
            // boxes raises this message.
            ValidateTrue(
                (
                    !Covered_FirstName13_.IsEmpty()
                    || !Covered_MiddleInitial13_.IsEmpty()
                    || !Covered_LastName13_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months13_.IsTrue() && !(CoveredIndividual13CoveredJanuary.IsTrue() || CoveredIndividual13CoveredFebruary.IsTrue() || CoveredIndividual13CoveredMarch.IsTrue() || CoveredIndividual13CoveredApril.IsTrue() || CoveredIndividual13CoveredMay.IsTrue() || CoveredIndividual13CoveredJune.IsTrue() || CoveredIndividual13CoveredJuly.IsTrue() || CoveredIndividual13CoveredAugust.IsTrue() || CoveredIndividual13CoveredSeptember.IsTrue() || CoveredIndividual13CoveredOctober.IsTrue() || CoveredIndividual13CoveredNovember.IsTrue() || Dec13_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName13_),
                nameof(Covered_MiddleInitial13_),
                nameof(Covered_LastName13_),
                nameof(Covered_all_12_months13_),
                nameof(CoveredIndividual13CoveredJanuary),
                nameof(CoveredIndividual13CoveredFebruary),
                nameof(CoveredIndividual13CoveredMarch),
                nameof(CoveredIndividual13CoveredApril),
                nameof(CoveredIndividual13CoveredMay),
                nameof(CoveredIndividual13CoveredJune),
                nameof(CoveredIndividual13CoveredJuly),
                nameof(CoveredIndividual13CoveredAugust),
                nameof(CoveredIndividual13CoveredSeptember),
                nameof(CoveredIndividual13CoveredOctober),
                nameof(CoveredIndividual13CoveredNovember),
                nameof(Dec13_)
            );
            // Slot 14. Trace: Covered_LastName14_ set, CoveredIndividual14CoveredNovember ticked
            // and nothing else. The month OR reaches November as its eleventh operand and turns
            // true. The negation is false, so the condition is false and slot 14 passes.
            ValidateTrue(
                (
                    !Covered_FirstName14_.IsEmpty()
                    || !Covered_MiddleInitial14_.IsEmpty()
                    || !Covered_LastName14_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months14_.IsTrue() && !(CoveredIndividual14CoveredJanuary.IsTrue() || CoveredIndividual14CoveredFebruary.IsTrue() || CoveredIndividual14CoveredMarch.IsTrue() || CoveredIndividual14CoveredApril.IsTrue() || CoveredIndividual14CoveredMay.IsTrue() || CoveredIndividual14CoveredJune.IsTrue() || CoveredIndividual14CoveredJuly.IsTrue() || CoveredIndividual14CoveredAugust.IsTrue() || CoveredIndividual14CoveredSeptember.IsTrue() || CoveredIndividual14CoveredOctober.IsTrue() || CoveredIndividual14CoveredNovember.IsTrue() || Dec14_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName14_),
                nameof(Covered_MiddleInitial14_),
                nameof(Covered_LastName14_),
                nameof(Covered_all_12_months14_),
                nameof(CoveredIndividual14CoveredJanuary),
                nameof(CoveredIndividual14CoveredFebruary),
                nameof(CoveredIndividual14CoveredMarch),
                nameof(CoveredIndividual14CoveredApril),
                nameof(CoveredIndividual14CoveredMay),
                nameof(CoveredIndividual14CoveredJune),
                nameof(CoveredIndividual14CoveredJuly),
                nameof(CoveredIndividual14CoveredAugust),
                nameof(CoveredIndividual14CoveredSeptember),
                nameof(CoveredIndividual14CoveredOctober),
                nameof(CoveredIndividual14CoveredNovember),
                nameof(Dec14_)
            );
            // Slot 15. Like every duration check, this one does not look at Covered_SSN_TIN15_ or
            // Covered_DOB15_. A named slot with identifiers but no boxes fails here. A named slot
            // with boxes but no identifiers fails the SSN-or-DOB check instead. Each missing piece
            // gets its own message.
            ValidateTrue(
                (
                    !Covered_FirstName15_.IsEmpty()
                    || !Covered_MiddleInitial15_.IsEmpty()
                    || !Covered_LastName15_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months15_.IsTrue() && !(CoveredIndividual15CoveredJanuary.IsTrue() || CoveredIndividual15CoveredFebruary.IsTrue() || CoveredIndividual15CoveredMarch.IsTrue() || CoveredIndividual15CoveredApril.IsTrue() || CoveredIndividual15CoveredMay.IsTrue() || CoveredIndividual15CoveredJune.IsTrue() || CoveredIndividual15CoveredJuly.IsTrue() || CoveredIndividual15CoveredAugust.IsTrue() || CoveredIndividual15CoveredSeptember.IsTrue() || CoveredIndividual15CoveredOctober.IsTrue() || CoveredIndividual15CoveredNovember.IsTrue() || Dec15_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName15_),
                nameof(Covered_MiddleInitial15_),
                nameof(Covered_LastName15_),
                nameof(Covered_all_12_months15_),
                nameof(CoveredIndividual15CoveredJanuary),
                nameof(CoveredIndividual15CoveredFebruary),
                nameof(CoveredIndividual15CoveredMarch),
                nameof(CoveredIndividual15CoveredApril),
                nameof(CoveredIndividual15CoveredMay),
                nameof(CoveredIndividual15CoveredJune),
                nameof(CoveredIndividual15CoveredJuly),
                nameof(CoveredIndividual15CoveredAugust),
                nameof(CoveredIndividual15CoveredSeptember),
                nameof(CoveredIndividual15CoveredOctober),
                nameof(CoveredIndividual15CoveredNovember),
                nameof(Dec15_)
            );
            // Slot 16, the last slot using the CoveredIndividualNCovered… month names; from slot
            // 17 the months switch to the short Jan17 form. Trace: all name parts empty but Dec16_
            // ticked. The gate is false, so this rule raises nothing; the names-required rule for
            // slot 16 reports the slot.
            ValidateTrue(
                (
                    !Covered_FirstName16_.IsEmpty()
                    || !Covered_MiddleInitial16_.IsEmpty()
                    || !Covered_LastName16_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months16_.IsTrue() && !(CoveredIndividual16CoveredJanuary.IsTrue() || CoveredIndividual16CoveredFebruary.IsTrue() || CoveredIndividual16CoveredMarch.IsTrue() || CoveredIndividual16CoveredApril.IsTrue() || CoveredIndividual16CoveredMay.IsTrue() || CoveredIndividual16CoveredJune.IsTrue() || CoveredIndividual16CoveredJuly.IsTrue() || CoveredIndividual16CoveredAugust.IsTrue() || CoveredIndividual16CoveredSeptember.IsTrue() || CoveredIndividual16CoveredOctober.IsTrue() || CoveredIndividual16CoveredNovember.IsTrue() || Dec16_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName16_),
                nameof(Covered_MiddleInitial16_),
                nameof(Covered_LastName16_),
                nameof(Covered_all_12_months16_),
                nameof(CoveredIndividual16CoveredJanuary),
                nameof(CoveredIndividual16CoveredFebruary),
                nameof(CoveredIndividual16CoveredMarch),
                nameof(CoveredIndividual16CoveredApril),
                nameof(CoveredIndividual16CoveredMay),
                nameof(CoveredIndividual16CoveredJune),
                nameof(CoveredIndividual16CoveredJuly),
                nameof(CoveredIndividual16CoveredAugust),
                nameof(CoveredIndividual16CoveredSeptember),
                nameof(CoveredIndividual16CoveredOctober),
                nameof(CoveredIndividual16CoveredNovember),
                nameof(Dec16_)
            );
            // Slot 17. The month fields here are Jan17 through Nov17 with no trailing underscore,
            // while December is Dec17_ with one. Both spellings appear in the condition and the
            // nameof list exactly as written. The slot 17 names-required and one-column checks
            // below use the same thirteen fields.
            ValidateTrue(
                (
                    !Covered_FirstName17_.IsEmpty()
                    || !Covered_MiddleInitial17_.IsEmpty()
                    || !Covered_LastName17_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months17_.IsTrue() && !(Jan17.IsTrue() || Feb17.IsTrue() || Mar17.IsTrue() || Apr17.IsTrue() || May17.IsTrue() || Jun17.IsTrue() || Jul17.IsTrue() || Aug17.IsTrue() || Sep17.IsTrue() || Oct17.IsTrue() || Nov17.IsTrue() || Dec17_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName17_),
                nameof(Covered_MiddleInitial17_),
                nameof(Covered_LastName17_),
                nameof(Covered_all_12_months17_),
                nameof(Jan17),
                nameof(Feb17),
                nameof(Mar17),
                nameof(Apr17),
                nameof(May17),
                nameof(Jun17),
                nameof(Jul17),
                nameof(Aug17),
                nameof(Sep17),
                nameof(Oct17),
                nameof(Nov17),
                nameof(Dec17_)
            );
            // Slot 18, the last of the duration family, with Jan18 through Nov18 and Dec18_.
            // Trace: first name set, Covered_all_12_months18_ ticked and Jun18 ticked. The rule
            // passes because the all-12 box is ticked; the conflict between the columns is
            // reported by the one-column rule for slot 18 instead.
            ValidateTrue(
                (
                    !Covered_FirstName18_.IsEmpty()
                    || !Covered_MiddleInitial18_.IsEmpty()
                    || !Covered_LastName18_.IsEmpty()
                )
                &&
                (
                    !Covered_all_12_months18_.IsTrue() && !(Jan18.IsTrue() || Feb18.IsTrue() || Mar18.IsTrue() || Apr18.IsTrue() || May18.IsTrue() || Jun18.IsTrue() || Jul18.IsTrue() || Aug18.IsTrue() || Sep18.IsTrue() || Oct18.IsTrue() || Nov18.IsTrue() || Dec18_.IsTrue())
                ),
                "You must select either box (d) (Covered all 12 months) or box (e) (Months of Coverage) for each covered individual listed in box (a) to indicate the duration of coverage.",
                nameof(Covered_FirstName18_),
                nameof(Covered_MiddleInitial18_),
                nameof(Covered_LastName18_),
                nameof(Covered_all_12_months18_),
                nameof(Jan18),
                nameof(Feb18),
                nameof(Mar18),
                nameof(Apr18),
                nameof(May18),
                nameof(Jun18),
                nameof(Jul18),
                nameof(Aug18),
                nameof(Sep18),
                nameof(Oct18),
                nameof(Nov18),
                nameof(Dec18_)
            );
            // At-least-one-individual rule, which reads slot 1 only. It fires when slot 1's name
            // parts, SSN/TIN and DOB are all empty and the checkbox part is true. The checkbox
            // part, !all-12 || !any month, is false only when Covered_all_12_months1_ and at least
            // one month are both ticked. Trace: slot 1 entirely blank, so the message is raised.
            // Slots 2 through 18 are not read, so entries placed only in a later slot still leave
            // this condition true.
            ValidateTrue(
                Covered_FirstName1_.IsEmpty()
                && Covered_MiddleInitial1_.IsEmpty()
                && Covered_LastName1_.IsEmpty()
                && Covered_SSN_TIN1_.IsEmpty()
                && Covered_DOB1_.IsEmpty()
                && (!Covered_all_12_months1_.IsTrue()
                || !(Jan1_.IsTrue()
                   || Feb1_.IsTrue()
                   || Mar1_.IsTrue()
                   || Apr1_.IsTrue()
                   || May1_.IsTrue()
                   || Jun1_.IsTrue()
                   || Jul1_.IsTrue()
                   || Aug1_.IsTrue()
                   || Sep1_.IsTrue()
                   || Oct1_.IsTrue()
                   || Nov1_.IsTrue()
                   || Dec1_.IsTrue())),
                "At least one covered individual in Part IV (Line 23) is required.",
                nameof(Covered_FirstName1_),
                nameof(Covered_MiddleInitial1_),
                nameof(Covered_LastName1_),
                nameof(Covered_SSN_TIN1_),
                nameof(Covered_DOB1_),
                nameof(Covered_all_12_months1_),
                nameof(Jan1_),
                nameof(Feb1_),
                nameof(Mar1_),
                nameof(Apr1_),
                nameof(May1_),
                nameof(Jun1_),
                nameof(Jul1_),
                nameof(Aug1_),
                nameof(Sep1_),
                nameof(Oct1_),
                nameof(Nov1_),
                nameof(Dec1_)
            );
            // Names-required rule for slot 1. The first group marks the slot as in use when any
            // non-name entry is present: the all-12 box, any month, an SSN/TIN, a DOB or a middle
            // initial. The second group is true if either the first or the last name is missing.
            // Trace: DOB typed, first name typed, last name blank. Both groups are true, so the
            // message is raised. A first name with nothing else does not trigger this rule; the
            // SSN-or-DOB rule reports that slot instead.
            ValidateTrue(
                (Covered_all_12_months1_.IsTrue() || Jan1_.IsTrue() || Feb1_.IsTrue() || Mar1_.IsTrue() || Apr1_.IsTrue() || May1_.IsTrue()
                || Jun1_.IsTrue() || Jul1_.IsTrue() || Aug1_.IsTrue() || Sep1_.IsTrue() || Oct1_.IsTrue()
                || Nov1_.IsTrue() || Dec1_.IsTrue() || !Covered_SSN_TIN1_.IsEmpty() || !Covered_DOB1_.IsEmpty()
                || !Covered_MiddleInitial1_.IsEmpty())
                && (Covered_FirstName1_.IsEmpty() || Covered_LastName1_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName1_),
                nameof(Covered_LastName1_)
            );
            // Slot 2. Trace: only Covered_MiddleInitial2_ set. The middle initial alone makes the
            // first group true, and both names are empty, so the message fires. The nameof list
            // holds only the first and last name fields, since those are what the message asks
            // for.
            ValidateTrue(
                (Covered_all_12_months2_.IsTrue() || Jan2_.IsTrue() || Feb2_.IsTrue() || Mar2_.IsTrue() || Apr2_.IsTrue() || May2_.IsTrue()
                || Jun2_.IsTrue() || Jul2_.IsTrue() || Aug2_.IsTrue() || Sep2_.IsTrue() || Oct2_.IsTrue()
                || Nov2_.IsTrue() || Dec2_.IsTrue() || !Covered_SSN_TIN2_.IsEmpty() || !Covered_DOB2_.IsEmpty()
                || !Covered_MiddleInitial2_.IsEmpty())
                && (Covered_FirstName2_.IsEmpty() || Covered_LastName2_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName2_),
                nameof(Covered_LastName2_)
            );
            // Slot 3. Trace: first and last name both set, Jan3_ ticked, SSN typed. The first
            // group is true, but Covered_FirstName3_.IsEmpty() and Covered_LastName3_.IsEmpty()
            // are both false, so the second group and the condition are false. Either name alone
            // does not satisfy the rule, because the || fires on whichever one is empty.
            ValidateTrue(
                (Covered_all_12_months3_.IsTrue() || Jan3_.IsTrue() || Feb3_.IsTrue() || Mar3_.IsTrue() || Apr3_.IsTrue() || May3_.IsTrue()
                || Jun3_.IsTrue() || Jul3_.IsTrue() || Aug3_.IsTrue() || Sep3_.IsTrue() || Oct3_.IsTrue()
                || Nov3_.IsTrue() || Dec3_.IsTrue() || !Covered_SSN_TIN3_.IsEmpty() || !Covered_DOB3_.IsEmpty()
                || !Covered_MiddleInitial3_.IsEmpty())
                && (Covered_FirstName3_.IsEmpty() || Covered_LastName3_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName3_),
                nameof(Covered_LastName3_)
            );
            // Slot 4. The first group lists thirteen checkbox tests followed by three text tests.
            // OR evaluation stops at the first true operand, so a ticked all-12 box decides the
            // group before any month or text field is read. With all sixteen inputs empty or
            // unticked the group is false and the slot is not checked, whatever the names hold.
            ValidateTrue(
                (Covered_all_12_months4_.IsTrue() || Jan4_.IsTrue() || Feb4_.IsTrue() || Mar4_.IsTrue() || Apr4_.IsTrue() || May4_.IsTrue()
                || Jun4_.IsTrue() || Jul4_.IsTrue() || Aug4_.IsTrue() || Sep4_.IsTrue() || Oct4_.IsTrue()
                || Nov4_.IsTrue() || Dec4_.IsTrue() || !Covered_SSN_TIN4_.IsEmpty() || !Covered_DOB4_.IsEmpty()
                || !Covered_MiddleInitial4_.IsEmpty())
                && (Covered_FirstName4_.IsEmpty() || Covered_LastName4_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName4_),
                nameof(Covered_LastName4_)
            );
            // Slot 5, using the EmployeeCovered… month fields and Dec5_, as in the slot 5 duration
            // rule above. Trace: EmployeeCoveredMarch ticked, last name set, first name blank. The
            // first group is true at the March operand and Covered_FirstName5_.IsEmpty() is true,
            // so the message is raised against both name fields.
            ValidateTrue(
                (Covered_all_12_months5_.IsTrue() || EmployeeCoveredJanuary.IsTrue() || EmployeeCoveredFebruary.IsTrue() || EmployeeCoveredMarch.IsTrue() || EmployeeCoveredApril.IsTrue() || EmployeeCoveredMay.IsTrue()
                || EmployeeCoveredJune.IsTrue() || EmployeeCoveredJuly.IsTrue() || EmployeeCoveredAugust.IsTrue() || EmployeeCoveredSeptember.IsTrue() || EmployeeCoveredOctober.IsTrue()
                || EmployeeCoveredNovember.IsTrue() || Dec5_.IsTrue() || !Covered_SSN_TIN5_.IsEmpty() || !Covered_DOB5_.IsEmpty()
                || !Covered_MiddleInitial5_.IsEmpty())
                && (Covered_FirstName5_.IsEmpty() || Covered_LastName5_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName5_),
                nameof(Covered_LastName5_)
            );
            // Slot 6, with the CoveredIndividual6Covered… months. Both groups are parenthesized,
            // so the rule reads plainly as in-use && name-incomplete, with no precedence
            // subtleties between them. Trace: Covered_SSN_TIN6_ set, no names. The slot is in use
            // and the names are incomplete, so the message is raised.
            ValidateTrue(
                (Covered_all_12_months6_.IsTrue() || CoveredIndividual6CoveredJanuary.IsTrue() || CoveredIndividual6CoveredFebruary.IsTrue() || CoveredIndividual6CoveredMarch.IsTrue() || CoveredIndividual6CoveredApril.IsTrue() || CoveredIndividual6CoveredMay.IsTrue()
                || CoveredIndividual6CoveredJune.IsTrue() || CoveredIndividual6CoveredJuly.IsTrue() || CoveredIndividual6CoveredAugust.IsTrue() || CoveredIndividual6CoveredSeptember.IsTrue() || CoveredIndividual6CoveredOctober.IsTrue()
                || CoveredIndividual6CoveredNovember.IsTrue() || Dec6_.IsTrue() || !Covered_SSN_TIN6_.IsEmpty() || !Covered_DOB6_.IsEmpty()
                || !Covered_MiddleInitial6_.IsEmpty())
                && (Covered_FirstName6_.IsEmpty() || Covered_LastName6_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName6_),
                nameof(Covered_LastName6_)
            );
            // Slot 7. The SSN-or-DOB and duration rules start from the name; this rule starts from
            // the other entries. It is therefore the rule that reports a slot filled in everywhere
            // except the names. Trace: Covered_all_12_months7_ ticked and Covered_DOB7_ set, no
            // names: message raised. The two earlier rules for slot 7 stay silent because their
            // name gate is false.
            ValidateTrue(
                (Covered_all_12_months7_.IsTrue() || CoveredIndividual7CoveredJanuary.IsTrue() || CoveredIndividual7CoveredFebruary.IsTrue() || CoveredIndividual7CoveredMarch.IsTrue() || CoveredIndividual7CoveredApril.IsTrue() || CoveredIndividual7CoveredMay.IsTrue()
                || CoveredIndividual7CoveredJune.IsTrue() || CoveredIndividual7CoveredJuly.IsTrue() || CoveredIndividual7CoveredAugust.IsTrue() || CoveredIndividual7CoveredSeptember.IsTrue() || CoveredIndividual7CoveredOctober.IsTrue()
                || CoveredIndividual7CoveredNovember.IsTrue() || Dec7_.IsTrue() || !Covered_SSN_TIN7_.IsEmpty() || !Covered_DOB7_.IsEmpty()
                || !Covered_MiddleInitial7_.IsEmpty())
                && (Covered_FirstName7_.IsEmpty() || Covered_LastName7_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName7_),
                nameof(Covered_LastName7_)
            );
            // Slot 8. Trace of a fully completed slot: first name, last name, DOB, and
            // CoveredIndividual8CoveredMay ticked. The in-use group is true, but neither name is
            // empty, so the second group is false and the slot passes. A middle initial is never
            // required by this rule; its presence only marks the slot as in use.
            ValidateTrue(
                (Covered_all_12_months8_.IsTrue() || CoveredIndividual8CoveredJanuary.IsTrue() || CoveredIndividual8CoveredFebruary.IsTrue() || CoveredIndividual8CoveredMarch.IsTrue() || CoveredIndividual8CoveredApril.IsTrue() || CoveredIndividual8CoveredMay.IsTrue()
                || CoveredIndividual8CoveredJune.IsTrue() || CoveredIndividual8CoveredJuly.IsTrue() || CoveredIndividual8CoveredAugust.IsTrue() || CoveredIndividual8CoveredSeptember.IsTrue() || CoveredIndividual8CoveredOctober.IsTrue()
                || CoveredIndividual8CoveredNovember.IsTrue() || Dec8_.IsTrue() || !Covered_SSN_TIN8_.IsEmpty() || !Covered_DOB8_.IsEmpty()
                || !Covered_MiddleInitial8_.IsEmpty())
                && (Covered_FirstName8_.IsEmpty() || Covered_LastName8_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName8_),
                nameof(Covered_LastName8_)
            );
            // Slot 9. The name checks use IsEmpty only, so any non-empty text satisfies this rule.
            // The character rules for names are applied by the separate pattern checks on
            // Covered_FirstName9_ and Covered_LastName9_ later in the method, which report their
            // own message.
            ValidateTrue(
                (Covered_all_12_months9_.IsTrue() || CoveredIndividual9CoveredJanuary.IsTrue() || CoveredIndividual9CoveredFebruary.IsTrue() || CoveredIndividual9CoveredMarch.IsTrue() || CoveredIndividual9CoveredApril.IsTrue() || CoveredIndividual9CoveredMay.IsTrue()
                || CoveredIndividual9CoveredJune.IsTrue() || CoveredIndividual9CoveredJuly.IsTrue() || CoveredIndividual9CoveredAugust.IsTrue() || CoveredIndividual9CoveredSeptember.IsTrue() || CoveredIndividual9CoveredOctober.IsTrue()
                || CoveredIndividual9CoveredNovember.IsTrue() || Dec9_.IsTrue() || !Covered_SSN_TIN9_.IsEmpty() || !Covered_DOB9_.IsEmpty()
                || !Covered_MiddleInitial9_.IsEmpty())
                && (Covered_FirstName9_.IsEmpty() || Covered_LastName9_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName9_),
                nameof(Covered_LastName9_)
            );
            // Slot 10. Trace: Covered_FirstName10_ set, Covered_LastName10_ blank, nothing else in
            // the slot. The first group is false because no box, identifier or middle initial is
            // present, so this rule does not fire. The SSN-or-DOB rule for slot 10 does fire,
            // since the first name opens its gate and both identifiers are empty.
            ValidateTrue(
                (Covered_all_12_months10_.IsTrue() || CoveredIndividual10CoveredJanuary.IsTrue() || CoveredIndividual10CoveredFebruary.IsTrue() || CoveredIndividual10CoveredMarch.IsTrue() || CoveredIndividual10CoveredApril.IsTrue() || CoveredIndividual10CoveredMay.IsTrue()
                || CoveredIndividual10CoveredJune.IsTrue() || CoveredIndividual10CoveredJuly.IsTrue() || CoveredIndividual10CoveredAugust.IsTrue() || CoveredIndividual10CoveredSeptember.IsTrue() || CoveredIndividual10CoveredOctober.IsTrue()
                || CoveredIndividual10CoveredNovember.IsTrue() || Dec10_.IsTrue() || !Covered_SSN_TIN10_.IsEmpty() || !Covered_DOB10_.IsEmpty()
                || !Covered_MiddleInitial10_.IsEmpty())
                && (Covered_FirstName10_.IsEmpty() || Covered_LastName10_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName10_),
                nameof(Covered_LastName10_)
            );
            // Slot 11. The sixteen operands of the first group each read one field of slot 11,
            // including the CoveredIndividual11Covered… month names. The two name tests in the
            // second group use the same suffix. Any edit to one slot's block has to keep the
            // suffix consistent across all eighteen field references and the two nameof arguments.
            ValidateTrue(
                (Covered_all_12_months11_.IsTrue() || CoveredIndividual11CoveredJanuary.IsTrue() || CoveredIndividual11CoveredFebruary.IsTrue() || CoveredIndividual11CoveredMarch.IsTrue() || CoveredIndividual11CoveredApril.IsTrue() || CoveredIndividual11CoveredMay.IsTrue()
                || CoveredIndividual11CoveredJune.IsTrue() || CoveredIndividual11CoveredJuly.IsTrue() || CoveredIndividual11CoveredAugust.IsTrue() || CoveredIndividual11CoveredSeptember.IsTrue() || CoveredIndividual11CoveredOctober.IsTrue()
                || CoveredIndividual11CoveredNovember.IsTrue() || Dec11_.IsTrue() || !Covered_SSN_TIN11_.IsEmpty() || !Covered_DOB11_.IsEmpty()
                || !Covered_MiddleInitial11_.IsEmpty())
                && (Covered_FirstName11_.IsEmpty() || Covered_LastName11_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName11_),
                nameof(Covered_LastName11_)
            );
            // Slot 12. Trace: only CoveredIndividual12CoveredOctober ticked, no text anywhere in
            // the slot. The first group is true and both names are empty, so the message is
            // raised. The duration and SSN-or-DOB rules for slot 12 do not fire, because their
            // name gate is false, so this is the per-slot rule that reports the stray box.
            ValidateTrue(
                (Covered_all_12_months12_.IsTrue() || CoveredIndividual12CoveredJanuary.IsTrue() || CoveredIndividual12CoveredFebruary.IsTrue() || CoveredIndividual12CoveredMarch.IsTrue() || CoveredIndividual12CoveredApril.IsTrue() || CoveredIndividual12CoveredMay.IsTrue()
                || CoveredIndividual12CoveredJune.IsTrue() || CoveredIndividual12CoveredJuly.IsTrue() || CoveredIndividual12CoveredAugust.IsTrue() || CoveredIndividual12CoveredSeptember.IsTrue() || CoveredIndividual12CoveredOctober.IsTrue()
                || CoveredIndividual12CoveredNovember.IsTrue() || Dec12_.IsTrue() || !Covered_SSN_TIN12_.IsEmpty() || !Covered_DOB12_.IsEmpty()
                || !Covered_MiddleInitial12_.IsEmpty())
                && (Covered_FirstName12_.IsEmpty() || Covered_LastName12_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName12_),
                nameof(Covered_LastName12_)
            );
            // Slot 13. Outcome table when the slot is in use: both names set passes; first name
            // only fires; last name only fires; neither fires. When nothing but a first and/or
            // last name is present, the first group is false and the rule passes whichever names
            // are set.
            ValidateTrue(
                (Covered_all_12_months13_.IsTrue() || CoveredIndividual13CoveredJanuary.IsTrue() || CoveredIndividual13CoveredFebruary.IsTrue() || CoveredIndividual13CoveredMarch.IsTrue() || CoveredIndividual13CoveredApril.IsTrue() || CoveredIndividual13CoveredMay.IsTrue()
                || CoveredIndividual13CoveredJune.IsTrue() || CoveredIndividual13CoveredJuly.IsTrue() || CoveredIndividual13CoveredAugust.IsTrue() || CoveredIndividual13CoveredSeptember.IsTrue() || CoveredIndividual13CoveredOctober.IsTrue()
                || CoveredIndividual13CoveredNovember.IsTrue() || Dec13_.IsTrue() || !Covered_SSN_TIN13_.IsEmpty() || !Covered_DOB13_.IsEmpty()
                || !Covered_MiddleInitial13_.IsEmpty())
                && (Covered_FirstName13_.IsEmpty() || Covered_LastName13_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName13_),
                nameof(Covered_LastName13_)
            );
            // Slot 14. Trace: Covered_all_12_months14_ ticked, first and last name set. The all-12
            // operand alone makes the first group true, but neither name is empty, so the
            // condition is false. The earlier duration rule also passes for this slot, since the
            // all-12 box counts as a coverage period.
            ValidateTrue(
                (Covered_all_12_months14_.IsTrue() || CoveredIndividual14CoveredJanuary.IsTrue() || CoveredIndividual14CoveredFebruary.IsTrue() || CoveredIndividual14CoveredMarch.IsTrue() || CoveredIndividual14CoveredApril.IsTrue() || CoveredIndividual14CoveredMay.IsTrue()
                || CoveredIndividual14CoveredJune.IsTrue() || CoveredIndividual14CoveredJuly.IsTrue() || CoveredIndividual14CoveredAugust.IsTrue() || CoveredIndividual14CoveredSeptember.IsTrue() || CoveredIndividual14CoveredOctober.IsTrue()
                || CoveredIndividual14CoveredNovember.IsTrue() || Dec14_.IsTrue() || !Covered_SSN_TIN14_.IsEmpty() || !Covered_DOB14_.IsEmpty()
                || !Covered_MiddleInitial14_.IsEmpty())
                && (Covered_FirstName14_.IsEmpty() || Covered_LastName14_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName14_),
                nameof(Covered_LastName14_)
            );
            // Slot 15. A DOB typed into the slot marks it as in use here whatever its value, since
            // this rule reads only whether Covered_DOB15_ is empty. The date's range is judged
            // separately by the IsBetween check near the end of the method. A stray date in an
            // unnamed slot can therefore lead to this names message as well as any date message.
            ValidateTrue(
                (Covered_all_12_months15_.IsTrue() || CoveredIndividual15CoveredJanuary.IsTrue() || CoveredIndividual15CoveredFebruary.IsTrue() || CoveredIndividual15CoveredMarch.IsTrue() || CoveredIndividual15CoveredApril.IsTrue() || CoveredIndividual15CoveredMay.IsTrue()
                || CoveredIndividual15CoveredJune.IsTrue() || CoveredIndividual15CoveredJuly.IsTrue() || CoveredIndividual15CoveredAugust.IsTrue() || CoveredIndividual15CoveredSeptember.IsTrue() || CoveredIndividual15CoveredOctober.IsTrue()
                || CoveredIndividual15CoveredNovember.IsTrue() || Dec15_.IsTrue() || !Covered_SSN_TIN15_.IsEmpty() || !Covered_DOB15_.IsEmpty()
                || !Covered_MiddleInitial15_.IsEmpty())
                && (Covered_FirstName15_.IsEmpty() || Covered_LastName15_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName15_),
                nameof(Covered_LastName15_)
            );
            // Slot 16. Trace: Covered_MiddleInitial16_ "A" and Covered_LastName16_ set, first name
            // blank. The first group is true through the middle initial and
            // Covered_FirstName16_.IsEmpty() is true, so the message is raised. It is pointed at
            // both name fields even though only the first name is missing.
            ValidateTrue(
                (Covered_all_12_months16_.IsTrue() || CoveredIndividual16CoveredJanuary.IsTrue() || CoveredIndividual16CoveredFebruary.IsTrue() || CoveredIndividual16CoveredMarch.IsTrue() || CoveredIndividual16CoveredApril.IsTrue() || CoveredIndividual16CoveredMay.IsTrue()
                || CoveredIndividual16CoveredJune.IsTrue() || CoveredIndividual16CoveredJuly.IsTrue() || CoveredIndividual16CoveredAugust.IsTrue() || CoveredIndividual16CoveredSeptember.IsTrue() || CoveredIndividual16CoveredOctober.IsTrue()
                || CoveredIndividual16CoveredNovember.IsTrue() || Dec16_.IsTrue() || !Covered_SSN_TIN16_.IsEmpty() || !Covered_DOB16_.IsEmpty()
                || !Covered_MiddleInitial16_.IsEmpty())
                && (Covered_FirstName16_.IsEmpty() || Covered_LastName16_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName16_),
                nameof(Covered_LastName16_)
            );
            // Slot 17, with Jan17 through Nov17 and Dec17_ as its months. Trace: Nov17 ticked,
            // both names set, no identifiers. This rule passes because both names are present. The
            // SSN-or-DOB rule for slot 17 fires, however, because the named slot has neither an
            // SSN/TIN nor a DOB.
            ValidateTrue(
                (Covered_all_12_months17_.IsTrue() || Jan17.IsTrue() || Feb17.IsTrue() || Mar17.IsTrue() || Apr17.IsTrue() || May17.IsTrue()
                || Jun17.IsTrue() || Jul17.IsTrue() || Aug17.IsTrue() || Sep17.IsTrue() || Oct17.IsTrue()
                || Nov17.IsTrue() || Dec17_.IsTrue() || !Covered_SSN_TIN17_.IsEmpty() || !Covered_DOB17_.IsEmpty()
                || !Covered_MiddleInitial17_.IsEmpty())
                && (Covered_FirstName17_.IsEmpty() || Covered_LastName17_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName17_),
                nameof(Covered_LastName17_)
            );
            // Slot 18, the last of the names-required family; the next calls switch to the
            // one-column rule and start again at slot 1. Trace: Covered_SSN_TIN18_ and
            // Covered_LastName18_ set, first name blank. The first group is true through the SSN,
            // the second through the empty first name, so the message is raised against
            // Covered_FirstName18_ and Covered_LastName18_.
            ValidateTrue(
                (Covered_all_12_months18_.IsTrue() || Jan18.IsTrue() || Feb18.IsTrue() || Mar18.IsTrue() || Apr18.IsTrue() || May18.IsTrue()
                || Jun18.IsTrue() || Jul18.IsTrue() || Aug18.IsTrue() || Sep18.IsTrue() || Oct18.IsTrue()
                || Nov18.IsTrue() || Dec18_.IsTrue() || !Covered_SSN_TIN18_.IsEmpty() || !Covered_DOB18_.IsEmpty()
                || !Covered_MiddleInitial18_.IsEmpty())
                && (Covered_FirstName18_.IsEmpty() || Covered_LastName18_.IsEmpty()),
                "First and Last Names are required for Covered Individuals.",
                nameof(Covered_FirstName18_),
                nameof(Covered_LastName18_)
            );
            // One-column rule for slot 1: the all-12 box and the month boxes must not both be
            // ticked. The condition is Covered_all_12_months1_ ticked && (any of Jan1_ through
            // Nov1_ || Dec1_). The extra parentheses around January to November split the OR in
            // two without changing its result. Trace: all-12 and Feb1_ ticked gives true, so the
            // message is raised. No name gate applies, so the rule fires even in a slot with no
            // text.
            ValidateTrue(
                Covered_all_12_months1_.IsTrue()
                && ((Jan1_.IsTrue()
                || Feb1_.IsTrue()
                || Mar1_.IsTrue()
                || Apr1_.IsTrue()
                || May1_.IsTrue()
                || Jun1_.IsTrue()
                || Jul1_.IsTrue()
                || Aug1_.IsTrue()
                || Sep1_.IsTrue()
                || Oct1_.IsTrue()
                || Nov1_.IsTrue())
                || Dec1_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months1_),
                nameof(Jan1_),
                nameof(Feb1_),
                nameof(Mar1_),
                nameof(Apr1_),
                nameof(May1_),
                nameof(Jun1_),
                nameof(Jul1_),
                nameof(Aug1_),
                nameof(Sep1_),
                nameof(Oct1_),
                nameof(Nov1_),
                nameof(Dec1_)
            );
            // Slot 2. Only checkbox fields are read, so the slot's names, SSN/TIN and DOB play no
            // part. Trace: all-12 unticked, every month ticked. The first conjunct is false and &&
            // short-circuits, so no message is raised. Ticking all twelve months instead of the
            // all-12 box is accepted by this rule.
            ValidateTrue(
                Covered_all_12_months2_.IsTrue()
                && ((Jan2_.IsTrue()
                || Feb2_.IsTrue()
                || Mar2_.IsTrue()
                || Apr2_.IsTrue()
                || May2_.IsTrue()
                || Jun2_.IsTrue()
                || Jul2_.IsTrue()
                || Aug2_.IsTrue()
                || Sep2_.IsTrue()
                || Oct2_.IsTrue()
                || Nov2_.IsTrue())
                || Dec2_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months2_),
                nameof(Jan2_),
                nameof(Feb2_),
                nameof(Mar2_),
                nameof(Apr2_),
                nameof(May2_),
                nameof(Jun2_),
                nameof(Jul2_),
                nameof(Aug2_),
                nameof(Sep2_),
                nameof(Oct2_),
                nameof(Nov2_),
                nameof(Dec2_)
            );
            // Slot 3. Trace: Covered_all_12_months3_ ticked and only Dec3_ ticked. The inner
            // January–November group is false, then the outer || reaches Dec3_ and turns true, so
            // the condition fires. December sits outside the inner parentheses, which is why it is
            // tested last.
            ValidateTrue(
                Covered_all_12_months3_.IsTrue()
                && ((Jan3_.IsTrue()
                || Feb3_.IsTrue()
                || Mar3_.IsTrue()
                || Apr3_.IsTrue()
                || May3_.IsTrue()
                || Jun3_.IsTrue()
                || Jul3_.IsTrue()
                || Aug3_.IsTrue()
                || Sep3_.IsTrue()
                || Oct3_.IsTrue()
                || Nov3_.IsTrue())
                || Dec3_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months3_),
                nameof(Jan3_),
                nameof(Feb3_),
                nameof(Mar3_),
                nameof(Apr3_),
                nameof(May3_),
                nameof(Jun3_),
                nameof(Jul3_),
                nameof(Aug3_),
                nameof(Sep3_),
                nameof(Oct3_),
                nameof(Nov3_),
                nameof(Dec3_)
            );
            // Slot 4. This rule and the slot 4 duration rule split the checkbox outcomes between
            // them. No box ticked is reported by the duration rule, when the slot is named. Both
            // columns ticked is reported by this rule. Exactly one column ticked is reported by
            // neither.
            ValidateTrue(
                Covered_all_12_months4_.IsTrue()
                && ((Jan4_.IsTrue()
                || Feb4_.IsTrue()
                || Mar4_.IsTrue()
                || Apr4_.IsTrue()
                || May4_.IsTrue()
                || Jun4_.IsTrue()
                || Jul4_.IsTrue()
                || Aug4_.IsTrue()
                || Sep4_.IsTrue()
                || Oct4_.IsTrue()
                || Nov4_.IsTrue())
                || Dec4_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months4_),
                nameof(Jan4_),
                nameof(Feb4_),
                nameof(Mar4_),
                nameof(Apr4_),
                nameof(May4_),
                nameof(Jun4_),
                nameof(Jul4_),
                nameof(Aug4_),
                nameof(Sep4_),
                nameof(Oct4_),
                nameof(Nov4_),
                nameof(Dec4_)
            );
            // Slot 5, with EmployeeCoveredJanuary through EmployeeCoveredNovember in the inner
            // group and Dec5_ after it, the same fields as the other slot 5 checkbox rules. Trace:
            // all-12 and EmployeeCoveredJune ticked. The inner group is true at June, so the
            // condition is true and the message is raised against all thirteen boxes.
            ValidateTrue(
                Covered_all_12_months5_.IsTrue()
                && ((EmployeeCoveredJanuary.IsTrue()
                || EmployeeCoveredFebruary.IsTrue()
                || EmployeeCoveredMarch.IsTrue()
                || EmployeeCoveredApril.IsTrue()
                || EmployeeCoveredMay.IsTrue()
                || EmployeeCoveredJune.IsTrue()
                || EmployeeCoveredJuly.IsTrue()
                || EmployeeCoveredAugust.IsTrue()
                || EmployeeCoveredSeptember.IsTrue()
                || EmployeeCoveredOctober.IsTrue()
                || EmployeeCoveredNovember.IsTrue())
                || Dec5_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months5_),
                nameof(EmployeeCoveredJanuary),
                nameof(EmployeeCoveredFebruary),
                nameof(EmployeeCoveredMarch),
                nameof(EmployeeCoveredApril),
                nameof(EmployeeCoveredMay),
                nameof(EmployeeCoveredJune),
                nameof(EmployeeCoveredJuly),
                nameof(EmployeeCoveredAugust),
                nameof(EmployeeCoveredSeptember),
                nameof(EmployeeCoveredOctober),
                nameof(EmployeeCoveredNovember),
                nameof(Dec5_)
            );
            // Slot 6. The nameof list holds the all-12 box first and then the twelve months in
            // calendar order, matching the order in the condition. The message is thus attached to
            // every box the user could untick to resolve it.
            ValidateTrue(
                Covered_all_12_months6_.IsTrue()
                && ((CoveredIndividual6CoveredJanuary.IsTrue()
                || CoveredIndividual6CoveredFebruary.IsTrue()
                || CoveredIndividual6CoveredMarch.IsTrue()
                || CoveredIndividual6CoveredApril.IsTrue()
                || CoveredIndividual6CoveredMay.IsTrue()
                || CoveredIndividual6CoveredJune.IsTrue()
                || CoveredIndividual6CoveredJuly.IsTrue()
                || CoveredIndividual6CoveredAugust.IsTrue()
                || CoveredIndividual6CoveredSeptember.IsTrue()
                || CoveredIndividual6CoveredOctober.IsTrue()
                || CoveredIndividual6CoveredNovember.IsTrue())
                || Dec6_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months6_),
                nameof(CoveredIndividual6CoveredJanuary),
                nameof(CoveredIndividual6CoveredFebruary),
                nameof(CoveredIndividual6CoveredMarch),
                nameof(CoveredIndividual6CoveredApril),
                nameof(CoveredIndividual6CoveredMay),
                nameof(CoveredIndividual6CoveredJune),
                nameof(CoveredIndividual6CoveredJuly),
                nameof(CoveredIndividual6CoveredAugust),
                nameof(CoveredIndividual6CoveredSeptember),
                nameof(CoveredIndividual6CoveredOctober),
                nameof(CoveredIndividual6CoveredNovember),
                nameof(Dec6_)
            );
            // Slot 7. Trace: Covered_all_12_months7_ unticked. The whole condition is false at
            // once and no CoveredIndividual7Covered… month is read. Only a ticked all-12 box
            // combined with at least one ticked month raises the message.
            ValidateTrue(
                Covered_all_12_months7_.IsTrue()
                && ((CoveredIndividual7CoveredJanuary.IsTrue()
                || CoveredIndividual7CoveredFebruary.IsTrue()
                || CoveredIndividual7CoveredMarch.IsTrue()
                || CoveredIndividual7CoveredApril.IsTrue()
                || CoveredIndividual7CoveredMay.IsTrue()
                || CoveredIndividual7CoveredJune.IsTrue()
                || CoveredIndividual7CoveredJuly.IsTrue()
                || CoveredIndividual7CoveredAugust.IsTrue()
                || CoveredIndividual7CoveredSeptember.IsTrue()
                || CoveredIndividual7CoveredOctober.IsTrue()
                || CoveredIndividual7CoveredNovember.IsTrue())
                || Dec7_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months7_),
                nameof(CoveredIndividual7CoveredJanuary),
                nameof(CoveredIndividual7CoveredFebruary),
                nameof(CoveredIndividual7CoveredMarch),
                nameof(CoveredIndividual7CoveredApril),
                nameof(CoveredIndividual7CoveredMay),
                nameof(CoveredIndividual7CoveredJune),
                nameof(CoveredIndividual7CoveredJuly),
                nameof(CoveredIndividual7CoveredAugust),
                nameof(CoveredIndividual7CoveredSeptember),
                nameof(CoveredIndividual7CoveredOctober),
                nameof(CoveredIndividual7CoveredNovember),
                nameof(Dec7_)
            );
            // Slot 8. Truth table: all-12 off with any months passes; all-12 on with no months
            // passes; all-12 on with one or more months fires. How many months are ticked does not
            // matter once at least one is.
            ValidateTrue(
                Covered_all_12_months8_.IsTrue()
                && ((CoveredIndividual8CoveredJanuary.IsTrue()
                || CoveredIndividual8CoveredFebruary.IsTrue()
                || CoveredIndividual8CoveredMarch.IsTrue()
                || CoveredIndividual8CoveredApril.IsTrue()
                || CoveredIndividual8CoveredMay.IsTrue()
                || CoveredIndividual8CoveredJune.IsTrue()
                || CoveredIndividual8CoveredJuly.IsTrue()
                || CoveredIndividual8CoveredAugust.IsTrue()
                || CoveredIndividual8CoveredSeptember.IsTrue()
                || CoveredIndividual8CoveredOctober.IsTrue()
                || CoveredIndividual8CoveredNovember.IsTrue())
                || Dec8_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months8_),
                nameof(CoveredIndividual8CoveredJanuary),
                nameof(CoveredIndividual8CoveredFebruary),
                nameof(CoveredIndividual8CoveredMarch),
                nameof(CoveredIndividual8CoveredApril),
                nameof(CoveredIndividual8CoveredMay),
                nameof(CoveredIndividual8CoveredJune),
                nameof(CoveredIndividual8CoveredJuly),
                nameof(CoveredIndividual8CoveredAugust),
                nameof(CoveredIndividual8CoveredSeptember),
                nameof(CoveredIndividual8CoveredOctober),
                nameof(CoveredIndividual8CoveredNovember),
                nameof(Dec8_)
            );
            // Slot 9. Trace: all-12 ticked, with CoveredIndividual9CoveredJanuary and Dec9_
            // ticked. The inner group is decided at its first operand, so Dec9_ is never read. The
            // result is true and the message is raised.
            ValidateTrue(
                Covered_all_12_months9_.IsTrue()
                && ((CoveredIndividual9CoveredJanuary.IsTrue()
                || CoveredIndividual9CoveredFebruary.IsTrue()
                || CoveredIndividual9CoveredMarch.IsTrue()
                || CoveredIndividual9CoveredApril.IsTrue()
                || CoveredIndividual9CoveredMay.IsTrue()
                || CoveredIndividual9CoveredJune.IsTrue()
                || CoveredIndividual9CoveredJuly.IsTrue()
                || CoveredIndividual9CoveredAugust.IsTrue()
                || CoveredIndividual9CoveredSeptember.IsTrue()
                || CoveredIndividual9CoveredOctober.IsTrue()
                || CoveredIndividual9CoveredNovember.IsTrue())
                || Dec9_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months9_),
                nameof(CoveredIndividual9CoveredJanuary),
                nameof(CoveredIndividual9CoveredFebruary),
                nameof(CoveredIndividual9CoveredMarch),
                nameof(CoveredIndividual9CoveredApril),
                nameof(CoveredIndividual9CoveredMay),
                nameof(CoveredIndividual9CoveredJune),
                nameof(CoveredIndividual9CoveredJuly),
                nameof(CoveredIndividual9CoveredAugust),
                nameof(CoveredIndividual9CoveredSeptember),
                nameof(CoveredIndividual9CoveredOctober),
                nameof(CoveredIndividual9CoveredNovember),
                nameof(Dec9_)
            );
            // Slot 10. Because there is no name gate, a slot that is otherwise empty but has the
            // all-12 box and a month ticked raises this message. The names-required rule for slot
            // 10 raises a second one asking for first and last name.
            ValidateTrue(
                Covered_all_12_months10_.IsTrue()
                && ((CoveredIndividual10CoveredJanuary.IsTrue()
                || CoveredIndividual10CoveredFebruary.IsTrue()
                || CoveredIndividual10CoveredMarch.IsTrue()
                || CoveredIndividual10CoveredApril.IsTrue()
                || CoveredIndividual10CoveredMay.IsTrue()
                || CoveredIndividual10CoveredJune.IsTrue()
                || CoveredIndividual10CoveredJuly.IsTrue()
                || CoveredIndividual10CoveredAugust.IsTrue()
                || CoveredIndividual10CoveredSeptember.IsTrue()
                || CoveredIndividual10CoveredOctober.IsTrue()
                || CoveredIndividual10CoveredNovember.IsTrue())
                || Dec10_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months10_),
                nameof(CoveredIndividual10CoveredJanuary),
                nameof(CoveredIndividual10CoveredFebruary),
                nameof(CoveredIndividual10CoveredMarch),
                nameof(CoveredIndividual10CoveredApril),
                nameof(CoveredIndividual10CoveredMay),
                nameof(CoveredIndividual10CoveredJune),
                nameof(CoveredIndividual10CoveredJuly),
                nameof(CoveredIndividual10CoveredAugust),
                nameof(CoveredIndividual10CoveredSeptember),
                nameof(CoveredIndividual10CoveredOctober),
                nameof(CoveredIndividual10CoveredNovember),
                nameof(Dec10_)
            );
            // Slot 11. The message wording is shared by all eighteen one-column checks and names
            // the columns (d) and (e), not the slot. The nameof list is what places the message on
            // slot 11's boxes, so it must keep the slot 11 field names.
            ValidateTrue(
                Covered_all_12_months11_.IsTrue()
                && ((CoveredIndividual11CoveredJanuary.IsTrue()
                || CoveredIndividual11CoveredFebruary.IsTrue()
                || CoveredIndividual11CoveredMarch.IsTrue()
                || CoveredIndividual11CoveredApril.IsTrue()
                || CoveredIndividual11CoveredMay.IsTrue()
                || CoveredIndividual11CoveredJune.IsTrue()
                || CoveredIndividual11CoveredJuly.IsTrue()
                || CoveredIndividual11CoveredAugust.IsTrue()
                || CoveredIndividual11CoveredSeptember.IsTrue()
                || CoveredIndividual11CoveredOctober.IsTrue()
                || CoveredIndividual11CoveredNovember.IsTrue())
                || Dec11_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months11_),
                nameof(CoveredIndividual11CoveredJanuary),
                nameof(CoveredIndividual11CoveredFebruary),
                nameof(CoveredIndividual11CoveredMarch),
                nameof(CoveredIndividual11CoveredApril),
                nameof(CoveredIndividual11CoveredMay),
                nameof(CoveredIndividual11CoveredJune),
                nameof(CoveredIndividual11CoveredJuly),
                nameof(CoveredIndividual11CoveredAugust),
                nameof(CoveredIndividual11CoveredSeptember),
                nameof(CoveredIndividual11CoveredOctober),
                nameof(CoveredIndividual11CoveredNovember),
                nameof(Dec11_)
            );
            // Slot 12. Trace: Covered_all_12_months12_ and CoveredIndividual12CoveredSeptember
            // ticked. The inner group turns true at its ninth operand, so the condition is true.
            // Unticking September, with no other month set, makes the condition false and leaves
            // the all-12 column as the single choice.
            ValidateTrue(
                Covered_all_12_months12_.IsTrue()
                && ((CoveredIndividual12CoveredJanuary.IsTrue()
                || CoveredIndividual12CoveredFebruary.IsTrue()
                || CoveredIndividual12CoveredMarch.IsTrue()
                || CoveredIndividual12CoveredApril.IsTrue()
                || CoveredIndividual12CoveredMay.IsTrue()
                || CoveredIndividual12CoveredJune.IsTrue()
                || CoveredIndividual12CoveredJuly.IsTrue()
                || CoveredIndividual12CoveredAugust.IsTrue()
                || CoveredIndividual12CoveredSeptember.IsTrue()
                || CoveredIndividual12CoveredOctober.IsTrue()
                || CoveredIndividual12CoveredNovember.IsTrue())
                || Dec12_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months12_),
                nameof(CoveredIndividual12CoveredJanuary),
                nameof(CoveredIndividual12CoveredFebruary),
                nameof(CoveredIndividual12CoveredMarch),
                nameof(CoveredIndividual12CoveredApril),
                nameof(CoveredIndividual12CoveredMay),
                nameof(CoveredIndividual12CoveredJune),
                nameof(CoveredIndividual12CoveredJuly),
                nameof(CoveredIndividual12CoveredAugust),
                nameof(CoveredIndividual12CoveredSeptember),
                nameof(CoveredIndividual12CoveredOctober),
                nameof(CoveredIndividual12CoveredNovember),
                nameof(Dec12_)
            );
            // Slot 13. Unlike the names-required rule, this one never reads text fields, so
            // entering or removing names in slot 13 has no effect on it. Only the thirteen
            // checkboxes decide the result.
            ValidateTrue(
                Covered_all_12_months13_.IsTrue()
                && ((CoveredIndividual13CoveredJanuary.IsTrue()
                || CoveredIndividual13CoveredFebruary.IsTrue()
                || CoveredIndividual13CoveredMarch.IsTrue()
                || CoveredIndividual13CoveredApril.IsTrue()
                || CoveredIndividual13CoveredMay.IsTrue()
                || CoveredIndividual13CoveredJune.IsTrue()
                || CoveredIndividual13CoveredJuly.IsTrue()
                || CoveredIndividual13CoveredAugust.IsTrue()
                || CoveredIndividual13CoveredSeptember.IsTrue()
                || CoveredIndividual13CoveredOctober.IsTrue()
                || CoveredIndividual13CoveredNovember.IsTrue())
                || Dec13_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months13_),
                nameof(CoveredIndividual13CoveredJanuary),
                nameof(CoveredIndividual13CoveredFebruary),
                nameof(CoveredIndividual13CoveredMarch),
                nameof(CoveredIndividual13CoveredApril),
                nameof(CoveredIndividual13CoveredMay),
                nameof(CoveredIndividual13CoveredJune),
                nameof(CoveredIndividual13CoveredJuly),
                nameof(CoveredIndividual13CoveredAugust),
                nameof(CoveredIndividual13CoveredSeptember),
                nameof(CoveredIndividual13CoveredOctober),
                nameof(CoveredIndividual13CoveredNovember),
                nameof(Dec13_)
            );
            // Slot 14. Trace: no box ticked at all. The first conjunct is false, so no message is
            // raised here. A named slot in that state is reported by the slot 14 duration rule
            // instead, which asks for at least one column.
            ValidateTrue(
                Covered_all_12_months14_.IsTrue()
                && ((CoveredIndividual14CoveredJanuary.IsTrue()
                || CoveredIndividual14CoveredFebruary.IsTrue()
                || CoveredIndividual14CoveredMarch.IsTrue()
                || CoveredIndividual14CoveredApril.IsTrue()
                || CoveredIndividual14CoveredMay.IsTrue()
                || CoveredIndividual14CoveredJune.IsTrue()
                || CoveredIndividual14CoveredJuly.IsTrue()
                || CoveredIndividual14CoveredAugust.IsTrue()
                || CoveredIndividual14CoveredSeptember.IsTrue()
                || CoveredIndividual14CoveredOctober.IsTrue()
                || CoveredIndividual14CoveredNovember.IsTrue())
                || Dec14_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months14_),
                nameof(CoveredIndividual14CoveredJanuary),
                nameof(CoveredIndividual14CoveredFebruary),
                nameof(CoveredIndividual14CoveredMarch),
                nameof(CoveredIndividual14CoveredApril),
                nameof(CoveredIndividual14CoveredMay),
                nameof(CoveredIndividual14CoveredJune),
                nameof(CoveredIndividual14CoveredJuly),
                nameof(CoveredIndividual14CoveredAugust),
                nameof(CoveredIndividual14CoveredSeptember),
                nameof(CoveredIndividual14CoveredOctober),
                nameof(CoveredIndividual14CoveredNovember),
                nameof(Dec14_)
            );
            // Slot 15. Each box is read through IsTrue, the same test the duration and
            // names-required rules for slot 15 use. All three rules therefore agree on which boxes
            // count as ticked.
            ValidateTrue(
                Covered_all_12_months15_.IsTrue()
                && ((CoveredIndividual15CoveredJanuary.IsTrue()
                || CoveredIndividual15CoveredFebruary.IsTrue()
                || CoveredIndividual15CoveredMarch.IsTrue()
                || CoveredIndividual15CoveredApril.IsTrue()
                || CoveredIndividual15CoveredMay.IsTrue()
                || CoveredIndividual15CoveredJune.IsTrue()
                || CoveredIndividual15CoveredJuly.IsTrue()
                || CoveredIndividual15CoveredAugust.IsTrue()
                || CoveredIndividual15CoveredSeptember.IsTrue()
                || CoveredIndividual15CoveredOctober.IsTrue()
                || CoveredIndividual15CoveredNovember.IsTrue())
                || Dec15_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months15_),
                nameof(CoveredIndividual15CoveredJanuary),
                nameof(CoveredIndividual15CoveredFebruary),
                nameof(CoveredIndividual15CoveredMarch),
                nameof(CoveredIndividual15CoveredApril),
                nameof(CoveredIndividual15CoveredMay),
                nameof(CoveredIndividual15CoveredJune),
                nameof(CoveredIndividual15CoveredJuly),
                nameof(CoveredIndividual15CoveredAugust),
                nameof(CoveredIndividual15CoveredSeptember),
                nameof(CoveredIndividual15CoveredOctober),
                nameof(CoveredIndividual15CoveredNovember),
                nameof(Dec15_)
            );
            // Slot 16, the last slot using CoveredIndividual16Covered… months with Dec16_. Trace:
            // all-12 and CoveredIndividual16CoveredApril ticked. The inner group is true at April,
            // so the condition is true and the message is raised against all thirteen boxes.
            ValidateTrue(
                Covered_all_12_months16_.IsTrue()
                && ((CoveredIndividual16CoveredJanuary.IsTrue()
                || CoveredIndividual16CoveredFebruary.IsTrue()
                || CoveredIndividual16CoveredMarch.IsTrue()
                || CoveredIndividual16CoveredApril.IsTrue()
                || CoveredIndividual16CoveredMay.IsTrue()
                || CoveredIndividual16CoveredJune.IsTrue()
                || CoveredIndividual16CoveredJuly.IsTrue()
                || CoveredIndividual16CoveredAugust.IsTrue()
                || CoveredIndividual16CoveredSeptember.IsTrue()
                || CoveredIndividual16CoveredOctober.IsTrue()
                || CoveredIndividual16CoveredNovember.IsTrue())
                || Dec16_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months16_),
                nameof(CoveredIndividual16CoveredJanuary),
                nameof(CoveredIndividual16CoveredFebruary),
                nameof(CoveredIndividual16CoveredMarch),
                nameof(CoveredIndividual16CoveredApril),
                nameof(CoveredIndividual16CoveredMay),
                nameof(CoveredIndividual16CoveredJune),
                nameof(CoveredIndividual16CoveredJuly),
                nameof(CoveredIndividual16CoveredAugust),
                nameof(CoveredIndividual16CoveredSeptember),
                nameof(CoveredIndividual16CoveredOctober),
                nameof(CoveredIndividual16CoveredNovember),
                nameof(Dec16_)
            );
            // Slot 17, using Jan17 through Nov17 and Dec17_. Trace: Covered_all_12_months17_ and
            // Aug17 ticked gives true, so the message is raised. Unticking the all-12 box instead
            // turns the first conjunct false and leaves August as the single recorded month.
            ValidateTrue(
                Covered_all_12_months17_.IsTrue()
                && ((Jan17.IsTrue()
                || Feb17.IsTrue()
                || Mar17.IsTrue()
                || Apr17.IsTrue()
                || May17.IsTrue()
                || Jun17.IsTrue()
                || Jul17.IsTrue()
                || Aug17.IsTrue()
                || Sep17.IsTrue()
                || Oct17.IsTrue()
                || Nov17.IsTrue())
                || Dec17_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months17_),
                nameof(Jan17),
                nameof(Feb17),
                nameof(Mar17),
                nameof(Apr17),
                nameof(May17),
                nameof(Jun17),
                nameof(Jul17),
                nameof(Aug17),
                nameof(Sep17),
                nameof(Oct17),
                nameof(Nov17),
                nameof(Dec17_)
            );
            // Slot 18, the last of the one-column family and of the per-slot checkbox rules. The
            // calls after it turn to the employer Part II completeness check and then to per-field
            // character and range checks. Trace: all-12 ticked with Jan18 and Dec18_ also ticked.
            // The inner group is true at Jan18, so the condition is true and the message is
            // raised.
            ValidateTrue(
                Covered_all_12_months18_.IsTrue()
                && ((Jan18.IsTrue()
                || Feb18.IsTrue()
                || Mar18.IsTrue()
                || Apr18.IsTrue()
                || May18.IsTrue()
                || Jun18.IsTrue()
                || Jul18.IsTrue()
                || Aug18.IsTrue()
                || Sep18.IsTrue()
                || Oct18.IsTrue()
                || Nov18.IsTrue())
                || Dec18_.IsTrue()),
                "Only complete one column, either (d) Covered all 12 months or (e) Months of Coverage for each covered individual.",
                nameof(Covered_all_12_months18_),
                nameof(Jan18),
                nameof(Feb18),
                nameof(Mar18),
                nameof(Apr18),
                nameof(May18),
                nameof(Jun18),
                nameof(Jul18),
                nameof(Aug18),
                nameof(Sep18),
                nameof(Oct18),
                nameof(Nov18),
                nameof(Dec18_)
            );
            // Ensure Part II fields are entered if any Part II field is filled in.
            ValidateTrue(
                (!Employer_Name_.IsEmpty() || !Employer_ID_EIN_.IsEmpty() || !Employer_Address_.IsEmpty() || !Employer_Address_2_.IsEmpty() || !Employer_City_town_.IsEmpty() || !Employer_State_province_.IsEmpty() || !Employer_Country_code_.IsEmpty() || !Employer_ZIP_code_.IsEmpty())
                &&
                (!(!Employer_Name_.IsEmpty() && !Employer_ID_EIN_.IsEmpty() && !Employer_Address_.IsEmpty() && !Employer_City_town_.IsEmpty() && !Employer_State_province_.IsEmpty() && !Employer_Country_code_.IsEmpty()) || Employer_ZIP_code_.IsEmpty()), // Only validates if Part II has any input.
            "If a value is entered in any field in Part II, then all of the following boxes must also have a value: Box 10, Box 11, Box 12 Address 1, Box 13, Box 14, Box 15 Country and Box 15 ZIP code.",
                nameof(Employer_Name_),
                nameof(Employer_ID_EIN_),
                nameof(Employer_Address_),
                nameof(Employer_City_town_),
                nameof(Employer_State_province_),
                nameof(Employer_Country_code_),
                nameof(Employer_ZIP_code_)
            );




            // Validate ZIP code only allows letters, numbers, and - (dash).
            ValidateTrue(
                !Employer_ZIP_code_.IsEmpty() && !Employer_ZIP_code_.IsMatch("^[A-Za-z0-9-]{1,10}$"),
                "Please enter a valid ZIP code.",
                nameof(Employer_ZIP_code_)
            );

            // Validate Employer_Name_ only allows letters, numbers, &, ', ., commas, -, and spaces.
            ValidateTrue(
                // Only validate if Employer_Name_ has input.
                !Employer_Name_.IsEmpty() && !Employer_Name_.IsMatch("^[A-Za-z0-9 &'.,-]{1,40}$"),
                "Please enter a valid employer Name.",
                nameof(Employer_Name_)
            );

            // Validate Employer_City_town_ doesn't contain commas, periods, or slashes.
            ValidateTrue(
                // Only validate if Employer_City_town_ has input.
                !Employer_City_town_.IsEmpty() && !Employer_City_town_.IsMatch("^[^/,.]+$"),
                "Please enter a valid employer city or town.",
                nameof(Employer_City_town_)
            );

            // Validate Employer_State_province_ only allowed state letters if Employer_Country_code_ is equal to US.
            ValidateTrue(
                // Only validate if Employer_State_province_ has input.
                !Employer_State_province_.IsEmpty() && Employer_Country_code_.IsEqual("US") && !Employer_State_province_.IsValidState(),
                "Please enter a valid state code.",
                nameof(Employer_State_province_)
            );

            // Validate Employer_State_province_ only allows letters, numbers, &, ', ., commas, -, and spaces.
            ValidateTrue(
                // Only validate if Employer_State_province_ has input.
                !Employer_State_province_.IsEmpty() && !Employer_State_province_.IsMatch("^[A-Za-z0-9 &'.,-]{1,40}$"),
                "Please enter a valid employer state or province.",
                nameof(Employer_State_province_)
            );

            // Validate Employer_Country_code_ only allows two letters.
            ValidateTrue(
                // Only validate if Employer_Country_code_ has input.
                !Employer_Country_code_.IsEmpty() && !Employer_Country_code_.IsMatch("^[A-Za-z]{2}$"),
                "Please enter a valid employer country code.",
                nameof(Employer_Country_code_)
            );

            // Validate Covered_FirstName1_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName1_ has input.
                !Covered_FirstName1_.IsEmpty() && !Covered_FirstName1_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName1_)
            );
            // Validate Covered_LastName1_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName1_ has input.
                !Covered_LastName1_.IsEmpty() && !Covered_LastName1_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName1_)
            );
            // Validate Covered_FirstName2_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName2_ has input.
                !Covered_FirstName2_.IsEmpty() && !Covered_FirstName2_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName2_)
            );
            // Validate Covered_LastName2_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName2_ has input.
                !Covered_LastName2_.IsEmpty() && !Covered_LastName2_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName2_)
            );
            // Validate Covered_FirstName3_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName3_ has input.
                !Covered_FirstName3_.IsEmpty() && !Covered_FirstName3_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName3_)
            );
            // Validate Covered_LastName3_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName3_ has input.
                !Covered_LastName3_.IsEmpty() && !Covered_LastName3_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName3_)
            );
            // Validate Covered_FirstName4_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName4_ has input.
                !Covered_FirstName4_.IsEmpty() && !Covered_FirstName4_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName4_)
            );
            // Validate Covered_LastName4_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName4_ has input.
                !Covered_LastName4_.IsEmpty() && !Covered_LastName4_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName4_)
            );
            // Validate Covered_FirstName5_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName5_ has input.
                !Covered_FirstName5_.IsEmpty() && !Covered_FirstName5_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName5_)
            );
            // Validate Covered_LastName5_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName5_ has input.
                !Covered_LastName5_.IsEmpty() && !Covered_LastName5_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName5_)
            );
            // Validate Covered_FirstName6_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName6_ has input.
                !Covered_FirstName6_.IsEmpty() && !Covered_FirstName6_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName6_)
            );
            // Validate Covered_LastName6_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName6_ has input.
                !Covered_LastName6_.IsEmpty() && !Covered_LastName6_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName6_)
            );
            // Validate Covered_FirstName7_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName7_ has input.
                !Covered_FirstName7_.IsEmpty() && !Covered_FirstName7_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName7_)
            );
            // Validate Covered_LastName7_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName7_ has input.
                !Covered_LastName7_.IsEmpty() && !Covered_LastName7_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName7_)
            );
            // Validate Covered_FirstName8_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName8_ has input.
                !Covered_FirstName8_.IsEmpty() && !Covered_FirstName8_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName8_)
            );
            // Validate Covered_LastName8_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName8_ has input.
                !Covered_LastName8_.IsEmpty() && !Covered_LastName8_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName8_)
            );
            // Validate Covered_FirstName9_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName9_ has input.
                !Covered_FirstName9_.IsEmpty() && !Covered_FirstName9_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName9_)
            );
            // Validate Covered_LastName9_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName9_ has input.
                !Covered_LastName9_.IsEmpty() && !Covered_LastName9_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName9_)
            );
            // Validate Covered_FirstName10_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName10_ has input.
                !Covered_FirstName10_.IsEmpty() && !Covered_FirstName10_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName10_)
            );
            // Validate Covered_LastName10_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName10_ has input.
                !Covered_LastName10_.IsEmpty() && !Covered_LastName10_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName10_)
            );
            // Validate Covered_FirstName11_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName11_ has input.
                !Covered_FirstName11_.IsEmpty() && !Covered_FirstName11_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName11_)
            );
            // Validate Covered_LastName11_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName11_ has input.
                !Covered_LastName11_.IsEmpty() && !Covered_LastName11_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName11_)
            );
            // Validate Covered_FirstName12_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName12_ has input.
                !Covered_FirstName12_.IsEmpty() && !Covered_FirstName12_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName12_)
            );
            // Validate Covered_LastName12_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName12_ has input.
                !Covered_LastName12_.IsEmpty() && !Covered_LastName12_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName12_)
            );
            // Validate Covered_FirstName13_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName13_ has input.
                !Covered_FirstName13_.IsEmpty() && !Covered_FirstName13_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName13_)
            );
            // Validate Covered_LastName13_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName13_ has input.
                !Covered_LastName13_.IsEmpty() && !Covered_LastName13_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName13_)
            );
            // Validate Covered_FirstName14_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName14_ has input.
                !Covered_FirstName14_.IsEmpty() && !Covered_FirstName14_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName14_)
            );
            // Validate Covered_LastName14_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName14_ has input.
                !Covered_LastName14_.IsEmpty() && !Covered_LastName14_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName14_)
            );
            // Validate Covered_FirstName15_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName15_ has input.
                !Covered_FirstName15_.IsEmpty() && !Covered_FirstName15_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName15_)
            );
            // Validate Covered_LastName15_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName15_ has input.
                !Covered_LastName15_.IsEmpty() && !Covered_LastName15_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName15_)
            );
            // Validate Covered_FirstName16_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName16_ has input.
                !Covered_FirstName16_.IsEmpty() && !Covered_FirstName16_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName16_)
            );
            // Validate Covered_LastName16_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName16_ has input.
                !Covered_LastName16_.IsEmpty() && !Covered_LastName16_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName16_)
            );
            // Validate Covered_FirstName17_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName17_ has input.
                !Covered_FirstName17_.IsEmpty() && !Covered_FirstName17_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName17_)
            );
            // Validate Covered_LastName17_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName17_ has input.
                !Covered_LastName17_.IsEmpty() && !Covered_LastName17_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName17_)
            );
            // Validate Covered_FirstName18_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_FirstName18_ has input.
                !Covered_FirstName18_.IsEmpty() && !Covered_FirstName18_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_FirstName18_)
            );
            // Validate Covered_LastName18_ only allows letters, hyphens, and spaces.
            ValidateTrue(
                // Only validate if Covered_LastName18_ has input.
                !Covered_LastName18_.IsEmpty() && !Covered_LastName18_.IsMatch("^[a-zA-Z]+((?:-[a-zA-Z]+)*(?: [a-zA-Z]+)*)*$"),
                "Only letters, hyphens, and spaces are allowed in First name and Last name fields in Part IV Covered Individuals.",
                nameof(Covered_LastName18_)
            );

            // Validate Covered_MiddleInitial1_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial1_ has input.
                !Covered_MiddleInitial1_.IsEmpty() && !Covered_MiddleInitial1_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial1_)
            );
            // Validate Covered_MiddleInitial2_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial2_ has input.
                !Covered_MiddleInitial2_.IsEmpty() && !Covered_MiddleInitial2_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial2_)
            );
            // Validate Covered_MiddleInitial3_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial3_ has input.
                !Covered_MiddleInitial3_.IsEmpty() && !Covered_MiddleInitial3_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial3_)
            );
            // Validate Covered_MiddleInitial4_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial4_ has input.
                !Covered_MiddleInitial4_.IsEmpty() && !Covered_MiddleInitial4_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial4_)
            );
            // Validate Covered_MiddleInitial5_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial5_ has input.
                !Covered_MiddleInitial5_.IsEmpty() && !Covered_MiddleInitial5_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial5_)
            );
            // Validate Covered_MiddleInitial6_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial6_ has input.
                !Covered_MiddleInitial6_.IsEmpty() && !Covered_MiddleInitial6_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial6_)
            );
            // Validate Covered_MiddleInitial7_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial7_ has input.
                !Covered_MiddleInitial7_.IsEmpty() && !Covered_MiddleInitial7_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial7_)
            );
            // Validate Covered_MiddleInitial8_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial8_ has input.
                !Covered_MiddleInitial8_.IsEmpty() && !Covered_MiddleInitial8_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial8_)
            );
            // Validate Covered_MiddleInitial9_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial9_ has input.
                !Covered_MiddleInitial9_.IsEmpty() && !Covered_MiddleInitial9_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial9_)
            );
            // Validate Covered_MiddleInitial10_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial10_ has input.
                !Covered_MiddleInitial10_.IsEmpty() && !Covered_MiddleInitial10_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial10_)
            );
            // Validate Covered_MiddleInitial11_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial11_ has input.
                !Covered_MiddleInitial11_.IsEmpty() && !Covered_MiddleInitial11_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial11_)
            );
            // Validate Covered_MiddleInitial12_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial12_ has input.
                !Covered_MiddleInitial12_.IsEmpty() && !Covered_MiddleInitial12_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial12_)
            );
            // Validate Covered_MiddleInitial13_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial13_ has input.
                !Covered_MiddleInitial13_.IsEmpty() && !Covered_MiddleInitial13_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial13_)
            );
            // Validate Covered_MiddleInitial14_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial14_ has input.
                !Covered_MiddleInitial14_.IsEmpty() && !Covered_MiddleInitial14_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial14_)
            );
            // Validate Covered_MiddleInitial15_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial15_ has input.
                !Covered_MiddleInitial15_.IsEmpty() && !Covered_MiddleInitial15_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial15_)
            );
            // Validate Covered_MiddleInitial16_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial16_ has input.
                !Covered_MiddleInitial16_.IsEmpty() && !Covered_MiddleInitial16_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial16_)
            );
            // Validate Covered_MiddleInitial17_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial17_ has input.
                !Covered_MiddleInitial17_.IsEmpty() && !Covered_MiddleInitial17_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial17_)
            );
            // Validate Covered_MiddleInitial18_ only allows one letter for Middle initial.
            ValidateTrue(
                // Only validate if Covered_MiddleInitial18_ has input.
                !Covered_MiddleInitial18_.IsEmpty() && !Covered_MiddleInitial18_.IsMatch("^[a-zA-Z]?$"),
                "Only one letter is allowed in Middle initial field in Part IV Covered Individuals.",
                nameof(Covered_MiddleInitial18_)
            );
            // Validate Covered_DOB1_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB1_ is not empty.
                !Covered_DOB1_.IsEmpty() && !Covered_DOB1_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 23c. 'Covered Individual 1 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB1_)
            );
            // Validate Covered_DOB2_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB2_ is not empty.
                !Covered_DOB2_.IsEmpty() && !Covered_DOB2_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 24c. 'Covered Individual 2 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB2_)
            );
            // Validate Covered_DOB3_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB3_ is not empty.
                !Covered_DOB3_.IsEmpty() && !Covered_DOB3_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 25c. 'Covered Individual 3 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB3_)
            );
            // Validate Covered_DOB4_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB4_ is not empty.
                !Covered_DOB4_.IsEmpty() && !Covered_DOB4_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 26c. 'Covered Individual 4 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB4_)
            );
            // Validate Covered_DOB5_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB5_ is not empty.
                !Covered_DOB5_.IsEmpty() && !Covered_DOB5_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 27c. 'Covered Individual 5 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB5_)
            );
            // Validate Covered_DOB6_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB6_ is not empty.
                !Covered_DOB6_.IsEmpty() && !Covered_DOB6_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 28c. 'Covered Individual 6 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB6_)
            );
            // Validate Covered_DOB7_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB7_ is not empty.
                !Covered_DOB7_.IsEmpty() && !Covered_DOB7_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 29c. 'Covered Individual 7 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB7_)
            );
            // Validate Covered_DOB8_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB8_ is not empty.
                !Covered_DOB8_.IsEmpty() && !Covered_DOB8_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 30c. 'Covered Individual 8 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB8_)
            );
            // Validate Covered_DOB9_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB9_ is not empty.
                !Covered_DOB9_.IsEmpty() && !Covered_DOB9_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 31c. 'Covered Individual 9 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB9_)
            );
            // Validate Covered_DOB10_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB10_ is not empty.
                !Covered_DOB10_.IsEmpty() && !Covered_DOB10_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 32c. 'Covered Individual 10 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB10_)
            );
            // Validate Covered_DOB11_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB11_ is not empty.
                !Covered_DOB11_.IsEmpty() && !Covered_DOB11_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 33c. 'Covered Individual 11 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB11_)
            );
            // Validate Covered_DOB12_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB12_ is not empty.
                !Covered_DOB12_.IsEmpty() && !Covered_DOB12_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 34c. 'Covered Individual 12 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB12_)
            );
            // Validate Covered_DOB13_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB13_ is not empty.
                !Covered_DOB13_.IsEmpty() && !Covered_DOB13_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 35c. 'Covered Individual 13 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB13_)
            );
            // Validate Covered_DOB14_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB14_ is not empty.
                !Covered_DOB14_.IsEmpty() && !Covered_DOB14_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 36c. 'Covered Individual 14 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB14_)
            );
            // Validate Covered_DOB15_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB15_ is not empty.
                !Covered_DOB15_.IsEmpty() && !Covered_DOB15_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 37c. 'Covered Individual 15 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB15_)
            );
            // Validate Covered_DOB16_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB16_ is not empty.
                !Covered_DOB16_.IsEmpty() && !Covered_DOB16_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 38c. 'Covered Individual 16 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB16_)
            );
            // Validate Covered_DOB17_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB17_ is not empty.
                !Covered_DOB17_.IsEmpty() && !Covered_DOB17_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 39c. 'Covered Individual 17 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB17_)
            );
            // Validate Covered_DOB18_ to only accept dates between 1903 and 2024.
            ValidateTrue(
                // Only validate if Covered_DOB18_ is not empty.
                !Covered_DOB18_.IsEmpty() && !Covered_DOB18_.IsBetween("1-1-1903", "12-31-2024"),
                "Please enter a valid date between the years 1903 and 2024 in Box 40c. 'Covered Individual 18 DOB (if SSN or other TIN is not available)'.",
                nameof(Covered_DOB18_)
            );
        }
    }
}
