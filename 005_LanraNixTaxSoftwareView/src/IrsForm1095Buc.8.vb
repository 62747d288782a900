' Clears the person rows numbered 17 through 34 on this form control and puts date-of-birth hints
' back into their date fields. ResetCoveredData wipes each row's name box, its four name-part
' labels, its TIN box, its date field and its thirteen month check boxes. ResetL17L34Date writes a
' gray "MM/DD/YYYY" hint into the recipient date field and into every row's date field.
' ResetCoveredData sets those same date fields to an empty string, so the hint stays visible only
' if ResetL17L34Date runs after it. If they run the other way round, the fields end up blank and
' their text color stays gray.
Imports LanraNix.TaxSoftware.View.Shared
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.Utilities.View.WinForms
Imports System.Drawing
Partial Public Class IrsForm1095Buc
    Inherits UserControl


    ''' <summary>
    ''' Each of the eighteen rows, 17 to 34, gets the same twenty-one assignments: name box, four
    ''' labels, TIN box, date field, the all-months box and twelve month boxes. Nothing is read or
    ''' checked first, so a second call gives the same result as the first. A new control added to a
    ''' row layout has to be added to all eighteen blocks here, or that one field keeps its old
    ''' value after a reset.
    ''' </summary>
    Private Sub ResetCoveredData()
        ' The free-text name box and the four labels below are cleared together. Clearing only the
        ' box would leave the labels showing whatever first name, middle initial, last name and
        ' suffix they held before.
        txtL17_Name.Text = String.Empty
        lblL17_FirstName.Text = String.Empty
        lblL17_MI.Text = String.Empty
        lblL17_LastName.Text = String.Empty
        lblL17_Suffix.Text = String.Empty
        txtL17_TIN.Text = String.Empty
        ' This empties the date field instead of restoring the "MM/DD/YYYY" hint, and it does not
        ' change the field's ForeColor. Whatever color was last set, gray or otherwise, stays in
        ' place until ResetL17L34Date or other code changes it.
        DtpL17_Dob.Text = String.Empty

        ' The all-months box is cleared on its own line. Nothing in this routine ties it to the
        ' twelve month boxes, which is why each month is listed separately below instead of
        ' relying on this box.
        chkIs17AllMonths.CheckState = CheckState.Unchecked

        ' Assigning CheckState.Unchecked clears a box whether it was Checked or Indeterminate, so
        ' every month box leaves this routine in the same single state.
        chkIs17Jan.CheckState = CheckState.Unchecked
        chkIs17Feb.CheckState = CheckState.Unchecked
        chkIs17Mar.CheckState = CheckState.Unchecked
        ' Month control names are not abbreviated consistently: April, June and July are spelled
        ' out, while the rest use three letters. New code has to use the names exactly as they
        ' appear here.
        chkIs17April.CheckState = CheckState.Unchecked
        chkIs17May.CheckState = CheckState.Unchecked
        chkIs17June.CheckState = CheckState.Unchecked
        chkIs17July.CheckState = CheckState.Unchecked
        chkIs17Aug.CheckState = CheckState.Unchecked
        chkIs17Sep.CheckState = CheckState.Unchecked
        chkIs17Oct.CheckState = CheckState.Unchecked
        chkIs17Nov.CheckState = CheckState.Unchecked
        chkIs17Dec.CheckState = CheckState.Unchecked

        '18
        txtL18_Name.Text = String.Empty
        ' Row 18 repeats row 17 exactly, and only the two digits in each control name differ. When
        ' copying a block, every digit pair must be changed; otherwise the earlier row is cleared
        ' twice and this row keeps its data.
        lblL18_FirstName.Text = String.Empty
        lblL18_MI.Text = String.Empty
        lblL18_LastName.Text = String.Empty
        lblL18_Suffix.Text = String.Empty
        txtL18_TIN.Text = String.Empty
        DtpL18_Dob.Text = String.Empty

        ' Same all-months clear as row 17, again with no effect on the month boxes that follow.
        chkIs18AllMonths.CheckState = CheckState.Unchecked

        chkIs18Jan.CheckState = CheckState.Unchecked
        chkIs18Feb.CheckState = CheckState.Unchecked
        chkIs18Mar.CheckState = CheckState.Unchecked
        chkIs18April.CheckState = CheckState.Unchecked
        chkIs18May.CheckState = CheckState.Unchecked
        chkIs18June.CheckState = CheckState.Unchecked
        chkIs18July.CheckState = CheckState.Unchecked
        chkIs18Aug.CheckState = CheckState.Unchecked
        chkIs18Sep.CheckState = CheckState.Unchecked
        chkIs18Oct.CheckState = CheckState.Unchecked
        chkIs18Nov.CheckState = CheckState.Unchecked
        chkIs18Dec.CheckState = CheckState.Unchecked

        '19
        txtL19_Name.Text = String.Empty
        ' Row 19 starts the same sequence: name box, then the four name-part labels, then TIN and
        ' date.
        lblL19_FirstName.Text = String.Empty
        lblL19_MI.Text = String.Empty
        lblL19_LastName.Text = String.Empty
        lblL19_Suffix.Text = String.Empty
        txtL19_TIN.Text = String.Empty
        DtpL19_Dob.Text = String.Empty
        ' From row 19 on, the blocks drop the blank lines between the date field and the check
        ' boxes. The assignments and their order are unchanged.
        chkIs19AllMonths.CheckState = CheckState.Unchecked
        chkIs19Jan.CheckState = CheckState.Unchecked
        chkIs19Feb.CheckState = CheckState.Unchecked
        chkIs19Mar.CheckState = CheckState.Unchecked
        chkIs19April.CheckState = CheckState.Unchecked
        chkIs19May.CheckState = CheckState.Unchecked
        chkIs19June.CheckState = CheckState.Unchecked
        chkIs19July.CheckState = CheckState.Unchecked
        chkIs19Aug.CheckState = CheckState.Unchecked
        chkIs19Sep.CheckState = CheckState.Unchecked
        chkIs19Oct.CheckState = CheckState.Unchecked
        chkIs19Nov.CheckState = CheckState.Unchecked
        chkIs19Dec.CheckState = CheckState.Unchecked

        '20
        txtL20_Name.Text = String.Empty
        ' Row 20 name-part labels are cleared right after the name box, which keeps the pairing
        ' described for row 17.
        lblL20_FirstName.Text = String.Empty
        lblL20_MI.Text = String.Empty
        lblL20_LastName.Text = String.Empty
        lblL20_Suffix.Text = String.Empty
        txtL20_TIN.Text = String.Empty
        ' As in every row, the date field is set to an empty string here, not to the gray hint.
        DtpL20_Dob.Text = String.Empty
        chkIs20AllMonths.CheckState = CheckState.Unchecked
        chkIs20Jan.CheckState = CheckState.Unchecked
        chkIs20Feb.CheckState = CheckState.Unchecked
        chkIs20Mar.CheckState = CheckState.Unchecked
        chkIs20April.CheckState = CheckState.Unchecked
        chkIs20May.CheckState = CheckState.Unchecked
        chkIs20June.CheckState = CheckState.Unchecked
        chkIs20July.CheckState = CheckState.Unchecked
        chkIs20Aug.CheckState = CheckState.Unchecked
        chkIs20Sep.CheckState = CheckState.Unchecked
        chkIs20Oct.CheckState = CheckState.Unchecked
        chkIs20Nov.CheckState = CheckState.Unchecked
        chkIs20Dec.CheckState = CheckState.Unchecked
        '21
        txtL21_Name.Text = String.Empty
        ' Row 21 block, identical in shape to the rows above it.
        lblL21_FirstName.Text = String.Empty
        lblL21_MI.Text = String.Empty
        lblL21_LastName.Text = String.Empty
        lblL21_Suffix.Text = String.Empty
        txtL21_TIN.Text = String.Empty
        DtpL21_Dob.Text = String.Empty
        chkIs21AllMonths.CheckState = CheckState.Unchecked
        chkIs21Jan.CheckState = CheckState.Unchecked
        chkIs21Feb.CheckState = CheckState.Unchecked
        chkIs21Mar.CheckState = CheckState.Unchecked
        chkIs21April.CheckState = CheckState.Unchecked
        chkIs21May.CheckState = CheckState.Unchecked
        chkIs21June.CheckState = CheckState.Unchecked
        chkIs21July.CheckState = CheckState.Unchecked
        chkIs21Aug.CheckState = CheckState.Unchecked
        chkIs21Sep.CheckState = CheckState.Unchecked
        chkIs21Oct.CheckState = CheckState.Unchecked
        chkIs21Nov.CheckState = CheckState.Unchecked
        chkIs21Dec.CheckState = CheckState.Unchecked
        '22
        txtL22_Name.Text = String.Empty
        lblL22_FirstName.Text = String.Empty
        lblL22_MI.Text = String.Empty
        lblL22_LastName.Text = String.Empty
        lblL22_Suffix.Text = String.Empty
        txtL22_TIN.Text = String.Empty
        ' The row 22 date field ends up blank here. It shows the hint only if ResetL17L34Date is
        ' called afterwards.
        DtpL22_Dob.Text = String.Empty
        chkIs22AllMonths.CheckState = CheckState.Unchecked
        chkIs22Jan.CheckState = CheckState.Unchecked
        chkIs22Feb.CheckState = CheckState.Unchecked
        chkIs22Mar.CheckState = CheckState.Unchecked
        chkIs22April.CheckState = CheckState.Unchecked
        chkIs22May.CheckState = CheckState.Unchecked
        chkIs22June.CheckState = CheckState.Unchecked
        chkIs22July.CheckState = CheckState.Unchecked
        chkIs22Aug.CheckState = CheckState.Unchecked
        chkIs22Sep.CheckState = CheckState.Unchecked
        chkIs22Oct.CheckState = CheckState.Unchecked
        chkIs22Nov.CheckState = CheckState.Unchecked
        chkIs22Dec.CheckState = CheckState.Unchecked
        '23
        txtL23_Name.Text = String.Empty
        lblL23_FirstName.Text = String.Empty
        lblL23_MI.Text = String.Empty
        lblL23_LastName.Text = String.Empty
        lblL23_Suffix.Text = String.Empty
        txtL23_TIN.Text = String.Empty
        DtpL23_Dob.Text = String.Empty
        ' Row 23 all-months box is cleared independently, followed by all twelve months in
        ' calendar order.
        chkIs23AllMonths.CheckState = CheckState.Unchecked
        chkIs23Jan.CheckState = CheckState.Unchecked
        chkIs23Feb.CheckState = CheckState.Unchecked
        chkIs23Mar.CheckState = CheckState.Unchecked
        chkIs23April.CheckState = CheckState.Unchecked
        chkIs23May.CheckState = CheckState.Unchecked
        chkIs23June.CheckState = CheckState.Unchecked
        chkIs23July.CheckState = CheckState.Unchecked
        chkIs23Aug.CheckState = CheckState.Unchecked
        chkIs23Sep.CheckState = CheckState.Unchecked
        chkIs23Oct.CheckState = CheckState.Unchecked
        chkIs23Nov.CheckState = CheckState.Unchecked
        chkIs23Dec.CheckState = CheckState.Unchecked
        '24
        txtL24_Name.Text = String.Empty
        lblL24_FirstName.Text = String.Empty
        lblL24_MI.Text = String.Empty
        lblL24_LastName.Text = String.Empty
        lblL24_Suffix.Text = String.Empty
        ' The row 24 TIN box is emptied like every other row's TIN box. No format or length is
        ' checked, because the value is simply overwritten.
        txtL24_TIN.Text = String.Empty
        DtpL24_Dob.Text = String.Empty
        chkIs24AllMonths.CheckState = CheckState.Unchecked
        chkIs24Jan.CheckState = CheckState.Unchecked
        chkIs24Feb.CheckState = CheckState.Unchecked
        chkIs24Mar.CheckState = CheckState.Unchecked
        chkIs24April.CheckState = CheckState.Unchecked
        chkIs24May.CheckState = CheckState.Unchecked
        chkIs24June.CheckState = CheckState.Unchecked
        chkIs24July.CheckState = CheckState.Unchecked
        chkIs24Aug.CheckState = CheckState.Unchecked
        chkIs24Sep.CheckState = CheckState.Unchecked
        chkIs24Oct.CheckState = CheckState.Unchecked
        chkIs24Nov.CheckState = CheckState.Unchecked
        chkIs24Dec.CheckState = CheckState.Unchecked
        '25
        txtL25_Name.Text = String.Empty
        lblL25_FirstName.Text = String.Empty
        lblL25_MI.Text = String.Empty
        lblL25_LastName.Text = String.Empty
        lblL25_Suffix.Text = String.Empty
        txtL25_TIN.Text = String.Empty
        ' The row 25 date field is cleared, and its ForeColor is left as it was.
        DtpL25_Dob.Text = String.Empty
        chkIs25AllMonths.CheckState = CheckState.Unchecked
        chkIs25Jan.CheckState = CheckState.Unchecked
        chkIs25Feb.CheckState = CheckState.Unchecked
        chkIs25Mar.CheckState = CheckState.Unchecked
        chkIs25April.CheckState = CheckState.Unchecked
        chkIs25May.CheckState = CheckState.Unchecked
        chkIs25June.CheckState = CheckState.Unchecked
        chkIs25July.CheckState = CheckState.Unchecked
        chkIs25Aug.CheckState = CheckState.Unchecked
        chkIs25Sep.CheckState = CheckState.Unchecked
        chkIs25Oct.CheckState = CheckState.Unchecked
        chkIs25Nov.CheckState = CheckState.Unchecked
        chkIs25Dec.CheckState = CheckState.Unchecked
        '26
        txtL26_Name.Text = String.Empty
        lblL26_FirstName.Text = String.Empty
        lblL26_MI.Text = String.Empty
        lblL26_LastName.Text = String.Empty
        lblL26_Suffix.Text = String.Empty
        txtL26_TIN.Text = String.Empty
        DtpL26_Dob.Text = String.Empty
        ' Row 26 uses the same thirteen check boxes, and each one is set to Unchecked rather than
        ' toggled. A box that is already unchecked is therefore unaffected.
        chkIs26AllMonths.CheckState = CheckState.Unchecked
        chkIs26Jan.CheckState = CheckState.Unchecked
        chkIs26Feb.CheckState = CheckState.Unchecked
        chkIs26Mar.CheckState = CheckState.Unchecked
        chkIs26April.CheckState = CheckState.Unchecked
        chkIs26May.CheckState = CheckState.Unchecked
        chkIs26June.CheckState = CheckState.Unchecked
        chkIs26July.CheckState = CheckState.Unchecked
        chkIs26Aug.CheckState = CheckState.Unchecked
        chkIs26Sep.CheckState = CheckState.Unchecked
        chkIs26Oct.CheckState = CheckState.Unchecked
        chkIs26Nov.CheckState = CheckState.Unchecked
        chkIs26Dec.CheckState = CheckState.Unchecked
        '27
        txtL27_Name.Text = String.Empty
        lblL27_FirstName.Text = String.Empty
        lblL27_MI.Text = String.Empty
        lblL27_LastName.Text = String.Empty
        lblL27_Suffix.Text = String.Empty
        txtL27_TIN.Text = String.Empty
        ' The row 27 date field follows the same blank-text rule as the other rows.
        DtpL27_Dob.Text = String.Empty
        chkIs27AllMonths.CheckState = CheckState.Unchecked
        chkIs27Jan.CheckState = CheckState.Unchecked
        chkIs27Feb.CheckState = CheckState.Unchecked
        chkIs27Mar.CheckState = CheckState.Unchecked
        chkIs27April.CheckState = CheckState.Unchecked
        chkIs27May.CheckState = CheckState.Unchecked
        chkIs27June.CheckState = CheckState.Unchecked
        chkIs27July.CheckState = CheckState.Unchecked
        chkIs27Aug.CheckState = CheckState.Unchecked
        chkIs27Sep.CheckState = CheckState.Unchecked
        chkIs27Oct.CheckState = CheckState.Unchecked
        chkIs27Nov.CheckState = CheckState.Unchecked
        chkIs27Dec.CheckState = CheckState.Unchecked
        '28
        txtL28_Name.Text = String.Empty
        lblL28_FirstName.Text = String.Empty
        lblL28_MI.Text = String.Empty
        lblL28_LastName.Text = String.Empty
        lblL28_Suffix.Text = String.Empty
        txtL28_TIN.Text = String.Empty
        DtpL28_Dob.Text = String.Empty
        ' Row 28 check boxes start here. The order of the assignments does not affect the final
        ' state, because each one sets a fixed value.
        chkIs28AllMonths.CheckState = CheckState.Unchecked
        chkIs28Jan.CheckState = CheckState.Unchecked
        chkIs28Feb.CheckState = CheckState.Unchecked
        chkIs28Mar.CheckState = CheckState.Unchecked
        chkIs28April.CheckState = CheckState.Unchecked
        chkIs28May.CheckState = CheckState.Unchecked
        chkIs28June.CheckState = CheckState.Unchecked
        chkIs28July.CheckState = CheckState.Unchecked
        chkIs28Aug.CheckState = CheckState.Unchecked
        chkIs28Sep.CheckState = CheckState.Unchecked
        chkIs28Oct.CheckState = CheckState.Unchecked
        chkIs28Nov.CheckState = CheckState.Unchecked
        chkIs28Dec.CheckState = CheckState.Unchecked
        '29
        txtL29_Name.Text = String.Empty
        lblL29_FirstName.Text = String.Empty
        lblL29_MI.Text = String.Empty
        lblL29_LastName.Text = String.Empty
        lblL29_Suffix.Text = String.Empty
        txtL29_TIN.Text = String.Empty
        ' The row 29 date field is emptied. The hint text and gray color come only from
        ' ResetL17L34Date.
        DtpL29_Dob.Text = String.Empty
        chkIs29AllMonths.CheckState = CheckState.Unchecked
        chkIs29Jan.CheckState = CheckState.Unchecked
        chkIs29Feb.CheckState = CheckState.Unchecked
        chkIs29Mar.CheckState = CheckState.Unchecked
        chkIs29April.CheckState = CheckState.Unchecked
        chkIs29May.CheckState = CheckState.Unchecked
        chkIs29June.CheckState = CheckState.Unchecked
        chkIs29July.CheckState = CheckState.Unchecked
        chkIs29Aug.CheckState = CheckState.Unchecked
        chkIs29Sep.CheckState = CheckState.Unchecked
        chkIs29Oct.CheckState = CheckState.Unchecked
        chkIs29Nov.CheckState = CheckState.Unchecked
        chkIs29Dec.CheckState = CheckState.Unchecked
        '30
        txtL30_Name.Text = String.Empty
        lblL30_FirstName.Text = String.Empty
        lblL30_MI.Text = String.Empty
        lblL30_LastName.Text = String.Empty
        lblL30_Suffix.Text = String.Empty
        txtL30_TIN.Text = String.Empty
        DtpL30_Dob.Text = String.Empty
        ' Row 30 all-months box, cleared the same way as in the earlier rows.
        chkIs30AllMonths.CheckState = CheckState.Unchecked
        chkIs30Jan.CheckState = CheckState.Unchecked
        chkIs30Feb.CheckState = CheckState.Unchecked
        chkIs30Mar.CheckState = CheckState.Unchecked
        chkIs30April.CheckState = CheckState.Unchecked
        chkIs30May.CheckState = CheckState.Unchecked
        chkIs30June.CheckState = CheckState.Unchecked
        chkIs30July.CheckState = CheckState.Unchecked
        chkIs30Aug.CheckState = CheckState.Unchecked
        chkIs30Sep.CheckState = CheckState.Unchecked
        chkIs30Oct.CheckState = CheckState.Unchecked
        chkIs30Nov.CheckState = CheckState.Unchecked
        chkIs30Dec.CheckState = CheckState.Unchecked
        '31
        txtL31_Name.Text = String.Empty
        lblL31_FirstName.Text = String.Empty
        lblL31_MI.Text = String.Empty
        lblL31_LastName.Text = String.Empty
        lblL31_Suffix.Text = String.Empty
        txtL31_TIN.Text = String.Empty
        DtpL31_Dob.Text = String.Empty
        ' Row 31 check boxes. Each row's thirteen boxes are cleared in full, so no month from an
        ' earlier entry stays checked.
        chkIs31AllMonths.CheckState = CheckState.Unchecked
        chkIs31Jan.CheckState = CheckState.Unchecked
        chkIs31Feb.CheckState = CheckState.Unchecked
        chkIs31Mar.CheckState = CheckState.Unchecked
        chkIs31April.CheckState = CheckState.Unchecked
        chkIs31May.CheckState = CheckState.Unchecked
        chkIs31June.CheckState = CheckState.Unchecked
        chkIs31July.CheckState = CheckState.Unchecked
        chkIs31Aug.CheckState = CheckState.Unchecked
        chkIs31Sep.CheckState = CheckState.Unchecked
        chkIs31Oct.CheckState = CheckState.Unchecked
        chkIs31Nov.CheckState = CheckState.Unchecked
        chkIs31Dec.CheckState = CheckState.Unchecked
        '32
        txtL32_Name.Text = String.Empty
        lblL32_FirstName.Text = String.Empty
        lblL32_MI.Text = String.Empty
        lblL32_LastName.Text = String.Empty
        lblL32_Suffix.Text = String.Empty
        txtL32_TIN.Text = String.Empty
        ' Row 32 date field is cleared, keeping the pattern of one date field per row.
        DtpL32_Dob.Text = String.Empty
        chkIs32AllMonths.CheckState = CheckState.Unchecked
        chkIs32Jan.CheckState = CheckState.Unchecked
        chkIs32Feb.CheckState = CheckState.Unchecked
        chkIs32Mar.CheckState = CheckState.Unchecked
        chkIs32April.CheckState = CheckState.Unchecked
        chkIs32May.CheckState = CheckState.Unchecked
        chkIs32June.CheckState = CheckState.Unchecked
        chkIs32July.CheckState = CheckState.Unchecked
        chkIs32Aug.CheckState = CheckState.Unchecked
        chkIs32Sep.CheckState = CheckState.Unchecked
        chkIs32Oct.CheckState = CheckState.Unchecked
        chkIs32Nov.CheckState = CheckState.Unchecked
        chkIs32Dec.CheckState = CheckState.Unchecked
        '33
        txtL33_Name.Text = String.Empty
        lblL33_FirstName.Text = String.Empty
        lblL33_MI.Text = String.Empty
        lblL33_LastName.Text = String.Empty
        lblL33_Suffix.Text = String.Empty
        txtL33_TIN.Text = String.Empty
        DtpL33_Dob.Text = String.Empty
        ' Row 33 check boxes follow the same fixed all-months-then-January-to-December order.
        chkIs33AllMonths.CheckState = CheckState.Unchecked
        chkIs33Jan.CheckState = CheckState.Unchecked
        chkIs33Feb.CheckState = CheckState.Unchecked
        chkIs33Mar.CheckState = CheckState.Unchecked
        chkIs33April.CheckState = CheckState.Unchecked
        chkIs33May.CheckState = CheckState.Unchecked
        chkIs33June.CheckState = CheckState.Unchecked
        chkIs33July.CheckState = CheckState.Unchecked
        chkIs33Aug.CheckState = CheckState.Unchecked
        chkIs33Sep.CheckState = CheckState.Unchecked
        chkIs33Oct.CheckState = CheckState.Unchecked
        chkIs33Nov.CheckState = CheckState.Unchecked
        chkIs33Dec.CheckState = CheckState.Unchecked
        '34
        txtL34_Name.Text = String.Empty
        lblL34_FirstName.Text = String.Empty
        lblL34_MI.Text = String.Empty
        lblL34_LastName.Text = String.Empty
        lblL34_Suffix.Text = String.Empty
        txtL34_TIN.Text = String.Empty
        DtpL34_Dob.Text = String.Empty
        ' Row 34 is the last row this routine touches. The recipient date field handled in
        ' ResetL17L34Date is not cleared here.
        chkIs34AllMonths.CheckState = CheckState.Unchecked
        chkIs34Jan.CheckState = CheckState.Unchecked
        chkIs34Feb.CheckState = CheckState.Unchecked
        chkIs34Mar.CheckState = CheckState.Unchecked
        chkIs34April.CheckState = CheckState.Unchecked
        chkIs34May.CheckState = CheckState.Unchecked
        chkIs34June.CheckState = CheckState.Unchecked
        chkIs34July.CheckState = CheckState.Unchecked
        chkIs34Aug.CheckState = CheckState.Unchecked
        chkIs34Sep.CheckState = CheckState.Unchecked
        chkIs34Oct.CheckState = CheckState.Unchecked
        chkIs34Nov.CheckState = CheckState.Unchecked
        ' After this December box, the routine ends. Every row from 17 to 34 now has empty text
        ' fields and every month box unchecked.
        chkIs34Dec.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Writes the literal text "MM/DD/YYYY" in gray into nineteen date fields: the recipient field
    ''' plus one for each row from 17 to 34. After this runs, those fields hold that string instead
    ''' of an empty one. Any code that reads them sees text that is not a date until the user
    ''' replaces it.
    ''' </summary>
    Private Sub ResetL17L34Date()
        ' The recipient date field is included here even though it sits outside rows 17 to 34 and
        ' ResetCoveredData never clears it.
        txtRecipientDob.Text = "MM/DD/YYYY"
        ' Gray is the only color this routine sets. Neither routine in this file sets a darker
        ' color again, so when a real date is entered, its color depends on code outside these two
        ' routines.
        txtRecipientDob.ForeColor = Color.Gray
        ' Each field gets its text and then its color. The two properties are independent, so
        ' swapping them within a pair gives the same final state.
        DtpL17_Dob.Text = "MM/DD/YYYY"
        DtpL17_Dob.ForeColor = Color.Gray
        DtpL18_Dob.Text = "MM/DD/YYYY"
        DtpL18_Dob.ForeColor = Color.Gray
        DtpL19_Dob.Text = "MM/DD/YYYY"
        DtpL19_Dob.ForeColor = Color.Gray
        DtpL20_Dob.Text = "MM/DD/YYYY"
        DtpL20_Dob.ForeColor = Color.Gray
        DtpL21_Dob.Text = "MM/DD/YYYY"
        DtpL21_Dob.ForeColor = Color.Gray
        DtpL22_Dob.Text = "MM/DD/YYYY"
        DtpL22_Dob.ForeColor = Color.Gray
        DtpL23_Dob.Text = "MM/DD/YYYY"
        DtpL23_Dob.ForeColor = Color.Gray
        DtpL24_Dob.Text = "MM/DD/YYYY"
        DtpL24_Dob.ForeColor = Color.Gray
        ' Row 25 gets the same hint-and-gray pair as every other row. Leaving one row out would
        ' leave that field blank after a ResetCoveredData call.
        DtpL25_Dob.Text = "MM/DD/YYYY"
        DtpL25_Dob.ForeColor = Color.Gray
        DtpL26_Dob.Text = "MM/DD/YYYY"
        DtpL26_Dob.ForeColor = Color.Gray
        DtpL27_Dob.Text = "MM/DD/YYYY"
        DtpL27_Dob.ForeColor = Color.Gray
        DtpL28_Dob.Text = "MM/DD/YYYY"
        DtpL28_Dob.ForeColor = Color.Gray
        DtpL29_Dob.Text = "MM/DD/YYYY"
        DtpL29_Dob.ForeColor = Color.Gray
        DtpL30_Dob.Text = "MM/DD/YYYY"
        DtpL30_Dob.ForeColor = Color.Gray
        ' Row 31 date field hint. The string has to match the other rows exactly, so that all
        ' nineteen fields look and read the same.
        DtpL31_Dob.Text = "MM/DD/YYYY"
        DtpL31_Dob.ForeColor = Color.Gray
        DtpL32_Dob.Text = "MM/DD/YYYY"
        DtpL32_Dob.ForeColor = Color.Gray
        DtpL33_Dob.Text = "MM/DD/YYYY"
        DtpL33_Dob.ForeColor = Color.Gray
        ' Last pair: row 34 date field. Once this runs, all nineteen date fields show the gray
        ' hint.
        DtpL34_Dob.Text = "MM/DD/YYYY"
        DtpL34_Dob.ForeColor = Color.Gray
    End Sub

End Class
