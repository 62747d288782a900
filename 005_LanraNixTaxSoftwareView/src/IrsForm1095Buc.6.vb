' Copies the current contents of a form-entry user control into its view model in one pass, then
' calls CopyDataToList. CopyViewToVm first takes the filer id from the control's _PayerId field.
' It then copies the header fields: recipient date of birth, filer phone, employer name, street,
' EIN, city, state, postal code and country, plus the coverage code and the corrected and void
' flags. After that it copies eighteen person rows, numbered 17 through 34, and each row holds
' name parts, a TIN, a date of birth, an all-months flag and twelve month flags. Most text is
' trimmed before storage, and the void box and every row check box count as set unless they are
' unchecked. CopyDataToList runs last, so it works from a view model that this call has already
' filled.
Imports CrCommon = LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Common
Imports SysText = System.Text
Imports DevExpress.XtraReports.UI

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Common.PubCommon.CrCommonEnum
Imports LanraNix.TaxSoftware.Common.PubCommon.Publics
Imports LanraNix.TaxSoftware.ViewModel.Utility
Imports LanraNix.Utilities.View.WinForms.PubFunctions

Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Takes no parameters and returns nothing. It writes into the control's shared vm field and
    ''' overwrites each property it touches on every call. The only vm value it reads back is
    ''' Postal, and only after setting it a few lines below. Two calls with unchanged controls
    ''' therefore leave vm in the same state.
    ''' </summary>
    Private Sub CopyViewToVm()

        ' The filer id comes from the _PayerId field, not from a control. Whatever set _PayerId
        ' before this call decides which filer the copied data is tagged with. Calling this method
        ' before _PayerId is assigned stores that field's default value.
        vm.CurrFilerId = _PayerId

        '--- L 9 
        vm.RecipientDob = txtRecipientDob.Text

        ' Trim removes only leading and trailing whitespace. Inner characters such as dashes,
        ' spaces or parentheses in a phone number pass through unchanged. No format check is made
        ' here.
        vm.FilerTelephone = txtFilerPhone.Text.Trim
        '-- Company name L4
        vm.EmployerName = txtEmployerName.Text.Trim
        ' address L5
        vm.EmployerStreet = txtEmployerStreet.Text.Trim
        '--Employer EIN
        vm.EmployerEin = txtEmployerEin.Text.Trim
        ' City L6
        vm.EmployerCity = txtEmployerCity.Text.Trim
        '--- L7 State
        vm.EmployerState = txtEmployerState.Text.Trim.ToUpper
        '-- Postal code L 8a
        If txtEmployerPostal.Text.Trim.Length = 6 Then
            ' The dash is stripped only when the trimmed text is exactly six characters. For
            ' example, "12-345" becomes "12345", and a six-character value without a dash is
            ' stored as it is.
            vm.Postal = txtEmployerPostal.Text.Trim.Replace("-", String.Empty)
        Else
            ' Any other length keeps its dashes. For example, "12345-6789" (ten characters) is
            ' stored unchanged. Blank or whitespace-only input trims to an empty string here.
            vm.Postal = txtEmployerPostal.Text.Trim
        End If
        ' The country is taken from the combo's SelectedValue, not from its displayed text. What
        ' ends up here therefore depends on how the combo's items and value member were bound.
        vm.Country = CStr(cboCountry.SelectedValue)
        ' Joins the country value and the cleaned postal code with a pipe. For example, a country
        ' value of "US" and a postal code of "12-345" give "US|12345". A blank postal box gives an
        ' empty string whatever the country. The blank test reads the textbox again rather than
        ' vm.Postal, but both are empty in the same cases. IIf evaluates both branches before it
        ' picks one, so the concatenation runs even when the box is blank.
        vm.EmployerPostal = IIf(String.IsNullOrEmpty(txtEmployerPostal.Text.Trim),
                                    "",
                                    cboCountry.SelectedValue + "|" + vm.Postal)
        ' Check IsCorrected
        vm.OriginCoverage = Mid(cbbCodeA.Text.Trim, 1, 1)
        ' IsCorrected reads the box's Checked property directly. The void flag on the next line
        ' and every row flag read CheckState instead.
        vm.IsCorrected = chkIsCorrected.Checked
        ' Comparison binds tighter than Not, so this reads as Not (CheckState = Unchecked). Both
        ' Checked and Indeterminate give True, and only Unchecked gives False. Every month and
        ' all-months flag in the rows below follows the same rule.
        vm.IsVoid = Not chkIsVoid.CheckState = CheckState.Unchecked

        '--R 17 Information
        vm.l17FirstName = lblL17_FirstName.Text.Trim()
        ' Row 17's name parts come from label controls, not text boxes. The stored values are
        ' whatever text those labels were given elsewhere, trimmed. The middle name comes from the
        ' MI label and goes into l17Midname.
        vm.l17Midname = lblL17_MI.Text.Trim()
        vm.l17LastName = lblL17_LastName.Text.Trim()
        vm.l17Suffix = lblL17_Suffix.Text.Trim()
        ' The TIN text is trimmed and then passed through ExcelUtil.BlankTinInput before it is
        ' stored. The raw textbox text is never written to vm directly.
        vm.l17Tin = ExcelUtil.BlankTinInput(txtL17_TIN.Text.Trim)
        ' The date of birth is stored as the date picker's display text, trimmed, not as a date
        ' value. Its format therefore follows the picker's own format settings.
        vm.l17Dob = DtpL17_Dob.Text.Trim()
        ' The all-months flag is copied on its own. Nothing here derives it from the twelve month
        ' flags or clears them, so a row can carry all-months together with individual months.
        vm.is17AllMonths = Not chkIs17AllMonths.CheckState = CheckState.Unchecked
        ' For example, a row with only January ticked stores is17Jan as True and the other eleven
        ' month flags as False. Row 17's stored month set is then just January.
        vm.is17Jan = Not chkIs17Jan.CheckState = CheckState.Unchecked
        vm.is17Feb = Not chkIs17Feb.CheckState = CheckState.Unchecked
        vm.is17Mar = Not chkIs17Mar.CheckState = CheckState.Unchecked
        vm.is17April = Not chkIs17April.CheckState = CheckState.Unchecked
        vm.is17May = Not chkIs17May.CheckState = CheckState.Unchecked
        vm.is17June = Not chkIs17June.CheckState = CheckState.Unchecked
        vm.is17July = Not chkIs17July.CheckState = CheckState.Unchecked
        vm.is17Aug = Not chkIs17Aug.CheckState = CheckState.Unchecked
        vm.is17Sep = Not chkIs17Sep.CheckState = CheckState.Unchecked
        vm.is17Oct = Not chkIs17Oct.CheckState = CheckState.Unchecked
        vm.is17Nov = Not chkIs17Nov.CheckState = CheckState.Unchecked
        vm.is17Dec = Not chkIs17Dec.CheckState = CheckState.Unchecked
        '--R 18 Information
        vm.l18FirstName = lblL18_FirstName.Text.Trim()
        ' Row 18 repeats row 17's pattern field for field. Each block is nineteen assignments:
        ' four name parts, TIN, date of birth, all-months and twelve months.
        vm.l18Midname = lblL18_MI.Text.Trim()
        vm.l18LastName = lblL18_LastName.Text.Trim()
        vm.l18Suffix = lblL18_Suffix.Text.Trim()
        ' Row 18's TIN goes through the same ExcelUtil.BlankTinInput call. All eighteen rows
        ' handle TINs the same way, so a change to TIN handling needs matching edits in all
        ' eighteen blocks.
        vm.l18Tin = ExcelUtil.BlankTinInput(txtL18_TIN.Text.Trim)
        vm.l18Dob = DtpL18_Dob.Text.Trim()
        vm.is18AllMonths = Not chkIs18AllMonths.CheckState = CheckState.Unchecked
        vm.is18Jan = Not chkIs18Jan.CheckState = CheckState.Unchecked
        vm.is18Feb = Not chkIs18Feb.CheckState = CheckState.Unchecked
        vm.is18Mar = Not chkIs18Mar.CheckState = CheckState.Unchecked
        vm.is18April = Not chkIs18April.CheckState = CheckState.Unchecked
        vm.is18May = Not chkIs18May.CheckState = CheckState.Unchecked
        vm.is18June = Not chkIs18June.CheckState = CheckState.Unchecked
        vm.is18July = Not chkIs18July.CheckState = CheckState.Unchecked
        vm.is18Aug = Not chkIs18Aug.CheckState = CheckState.Unchecked
        vm.is18Sep = Not chkIs18Sep.CheckState = CheckState.Unchecked
        vm.is18Oct = Not chkIs18Oct.CheckState = CheckState.Unchecked
        vm.is18Nov = Not chkIs18Nov.CheckState = CheckState.Unchecked
        vm.is18Dec = Not chkIs18Dec.CheckState = CheckState.Unchecked
        '--R 19 Information
        vm.l19FirstName = lblL19_FirstName.Text.Trim()
        ' Every control and property name in a block carries its row number. A copied block must
        ' have all nineteen numbers changed, or it will write another row's controls into this
        ' row's properties.
        vm.l19Midname = lblL19_MI.Text.Trim()
        vm.l19LastName = lblL19_LastName.Text.Trim()
        vm.l19Suffix = lblL19_Suffix.Text.Trim()
        ' Row 19's TIN comes from txtL19_TIN and is stored in l19Tin. The same textbox-to-property
        ' pairing holds for rows 17 through 34.
        vm.l19Tin = ExcelUtil.BlankTinInput(txtL19_TIN.Text.Trim)
        vm.l19Dob = DtpL19_Dob.Text.Trim()
        vm.is19AllMonths = Not chkIs19AllMonths.CheckState = CheckState.Unchecked
        vm.is19Jan = Not chkIs19Jan.CheckState = CheckState.Unchecked
        vm.is19Feb = Not chkIs19Feb.CheckState = CheckState.Unchecked
        vm.is19Mar = Not chkIs19Mar.CheckState = CheckState.Unchecked
        ' Four month names are spelled out in full (April, May, June, July) while the rest use
        ' three-letter forms. These match the vm property names as they stand.
        vm.is19April = Not chkIs19April.CheckState = CheckState.Unchecked
        vm.is19May = Not chkIs19May.CheckState = CheckState.Unchecked
        vm.is19June = Not chkIs19June.CheckState = CheckState.Unchecked
        vm.is19July = Not chkIs19July.CheckState = CheckState.Unchecked
        vm.is19Aug = Not chkIs19Aug.CheckState = CheckState.Unchecked
        vm.is19Sep = Not chkIs19Sep.CheckState = CheckState.Unchecked
        vm.is19Oct = Not chkIs19Oct.CheckState = CheckState.Unchecked
        vm.is19Nov = Not chkIs19Nov.CheckState = CheckState.Unchecked
        vm.is19Dec = Not chkIs19Dec.CheckState = CheckState.Unchecked
        '--R 20 Information
        vm.l20FirstName = lblL20_FirstName.Text.Trim()
        ' Row 20 takes its middle name from lblL20_MI, again a label, in the same way as the
        ' earlier rows.
        vm.l20Midname = lblL20_MI.Text.Trim()
        vm.l20LastName = lblL20_LastName.Text.Trim()
        vm.l20Suffix = lblL20_Suffix.Text.Trim()
        vm.l20Tin = ExcelUtil.BlankTinInput(txtL20_TIN.Text.Trim)
        vm.l20Dob = DtpL20_Dob.Text.Trim()
        vm.is20AllMonths = Not chkIs20AllMonths.CheckState = CheckState.Unchecked
        vm.is20Jan = Not chkIs20Jan.CheckState = CheckState.Unchecked
        vm.is20Feb = Not chkIs20Feb.CheckState = CheckState.Unchecked
        vm.is20Mar = Not chkIs20Mar.CheckState = CheckState.Unchecked
        vm.is20April = Not chkIs20April.CheckState = CheckState.Unchecked
        vm.is20May = Not chkIs20May.CheckState = CheckState.Unchecked
        vm.is20June = Not chkIs20June.CheckState = CheckState.Unchecked
        vm.is20July = Not chkIs20July.CheckState = CheckState.Unchecked
        vm.is20Aug = Not chkIs20Aug.CheckState = CheckState.Unchecked
        vm.is20Sep = Not chkIs20Sep.CheckState = CheckState.Unchecked
        vm.is20Oct = Not chkIs20Oct.CheckState = CheckState.Unchecked
        vm.is20Nov = Not chkIs20Nov.CheckState = CheckState.Unchecked
        vm.is20Dec = Not chkIs20Dec.CheckState = CheckState.Unchecked
        '--R 21 Information
        vm.l21FirstName = lblL21_FirstName.Text.Trim()
        ' Row 21 has the same nineteen assignments. Nothing in this method checks whether a row is
        ' blank, so empty rows are still copied as empty strings and False flags.
        vm.l21Midname = lblL21_MI.Text.Trim()
        vm.l21LastName = lblL21_LastName.Text.Trim()
        vm.l21Suffix = lblL21_Suffix.Text.Trim()
        vm.l21Tin = ExcelUtil.BlankTinInput(txtL21_TIN.Text.Trim)
        vm.l21Dob = DtpL21_Dob.Text.Trim()
        vm.is21AllMonths = Not chkIs21AllMonths.CheckState = CheckState.Unchecked
        vm.is21Jan = Not chkIs21Jan.CheckState = CheckState.Unchecked
        vm.is21Feb = Not chkIs21Feb.CheckState = CheckState.Unchecked
        vm.is21Mar = Not chkIs21Mar.CheckState = CheckState.Unchecked
        vm.is21April = Not chkIs21April.CheckState = CheckState.Unchecked
        vm.is21May = Not chkIs21May.CheckState = CheckState.Unchecked
        vm.is21June = Not chkIs21June.CheckState = CheckState.Unchecked
        vm.is21July = Not chkIs21July.CheckState = CheckState.Unchecked
        vm.is21Aug = Not chkIs21Aug.CheckState = CheckState.Unchecked
        vm.is21Sep = Not chkIs21Sep.CheckState = CheckState.Unchecked
        vm.is21Oct = Not chkIs21Oct.CheckState = CheckState.Unchecked
        vm.is21Nov = Not chkIs21Nov.CheckState = CheckState.Unchecked
        vm.is21Dec = Not chkIs21Dec.CheckState = CheckState.Unchecked
        '--R 22 Information
        vm.l22FirstName = lblL22_FirstName.Text.Trim()
        ' Row 22's name parts are trimmed in the same way. A label that was never given text
        ' stores an empty string.
        vm.l22Midname = lblL22_MI.Text.Trim()
        vm.l22LastName = lblL22_LastName.Text.Trim()
        vm.l22Suffix = lblL22_Suffix.Text.Trim()
        vm.l22Tin = ExcelUtil.BlankTinInput(txtL22_TIN.Text.Trim)
        vm.l22Dob = DtpL22_Dob.Text.Trim()
        vm.is22AllMonths = Not chkIs22AllMonths.CheckState = CheckState.Unchecked
        vm.is22Jan = Not chkIs22Jan.CheckState = CheckState.Unchecked
        vm.is22Feb = Not chkIs22Feb.CheckState = CheckState.Unchecked
        vm.is22Mar = Not chkIs22Mar.CheckState = CheckState.Unchecked
        vm.is22April = Not chkIs22April.CheckState = CheckState.Unchecked
        vm.is22May = Not chkIs22May.CheckState = CheckState.Unchecked
        vm.is22June = Not chkIs22June.CheckState = CheckState.Unchecked
        vm.is22July = Not chkIs22July.CheckState = CheckState.Unchecked
        vm.is22Aug = Not chkIs22Aug.CheckState = CheckState.Unchecked
        vm.is22Sep = Not chkIs22Sep.CheckState = CheckState.Unchecked
        vm.is22Oct = Not chkIs22Oct.CheckState = CheckState.Unchecked
        vm.is22Nov = Not chkIs22Nov.CheckState = CheckState.Unchecked
        vm.is22Dec = Not chkIs22Dec.CheckState = CheckState.Unchecked
        '--R 23 Information
        vm.l23FirstName = lblL23_FirstName.Text.Trim()
        vm.l23Midname = lblL23_MI.Text.Trim()
        vm.l23LastName = lblL23_LastName.Text.Trim()
        vm.l23Suffix = lblL23_Suffix.Text.Trim()
        vm.l23Tin = ExcelUtil.BlankTinInput(txtL23_TIN.Text.Trim)
        vm.l23Dob = DtpL23_Dob.Text.Trim()
        vm.is23AllMonths = Not chkIs23AllMonths.CheckState = CheckState.Unchecked
        vm.is23Jan = Not chkIs23Jan.CheckState = CheckState.Unchecked
        vm.is23Feb = Not chkIs23Feb.CheckState = CheckState.Unchecked
        vm.is23Mar = Not chkIs23Mar.CheckState = CheckState.Unchecked
        vm.is23April = Not chkIs23April.CheckState = CheckState.Unchecked
        vm.is23May = Not chkIs23May.CheckState = CheckState.Unchecked
        vm.is23June = Not chkIs23June.CheckState = CheckState.Unchecked
        vm.is23July = Not chkIs23July.CheckState = CheckState.Unchecked
        vm.is23Aug = Not chkIs23Aug.CheckState = CheckState.Unchecked
        vm.is23Sep = Not chkIs23Sep.CheckState = CheckState.Unchecked
        vm.is23Oct = Not chkIs23Oct.CheckState = CheckState.Unchecked
        vm.is23Nov = Not chkIs23Nov.CheckState = CheckState.Unchecked
        vm.is23Dec = Not chkIs23Dec.CheckState = CheckState.Unchecked
        '--R 24 Information
        vm.l24FirstName = lblL24_FirstName.Text.Trim()
        vm.l24Midname = lblL24_MI.Text.Trim()
        vm.l24LastName = lblL24_LastName.Text.Trim()
        vm.l24Suffix = lblL24_Suffix.Text.Trim()
        vm.l24Tin = ExcelUtil.BlankTinInput(txtL24_TIN.Text.Trim)
        ' Row 24's date of birth is again taken as picker text. Whatever the picker displays when
        ' no date was chosen is what gets stored.
        vm.l24Dob = DtpL24_Dob.Text.Trim()
        vm.is24AllMonths = Not chkIs24AllMonths.CheckState = CheckState.Unchecked
        vm.is24Jan = Not chkIs24Jan.CheckState = CheckState.Unchecked
        vm.is24Feb = Not chkIs24Feb.CheckState = CheckState.Unchecked
        vm.is24Mar = Not chkIs24Mar.CheckState = CheckState.Unchecked
        vm.is24April = Not chkIs24April.CheckState = CheckState.Unchecked
        vm.is24May = Not chkIs24May.CheckState = CheckState.Unchecked
        vm.is24June = Not chkIs24June.CheckState = CheckState.Unchecked
        vm.is24July = Not chkIs24July.CheckState = CheckState.Unchecked
        vm.is24Aug = Not chkIs24Aug.CheckState = CheckState.Unchecked
        vm.is24Sep = Not chkIs24Sep.CheckState = CheckState.Unchecked
        vm.is24Oct = Not chkIs24Oct.CheckState = CheckState.Unchecked
        vm.is24Nov = Not chkIs24Nov.CheckState = CheckState.Unchecked
        vm.is24Dec = Not chkIs24Dec.CheckState = CheckState.Unchecked
        '--R 25 Information
        vm.l25FirstName = lblL25_FirstName.Text.Trim()
        vm.l25Midname = lblL25_MI.Text.Trim()
        vm.l25LastName = lblL25_LastName.Text.Trim()
        vm.l25Suffix = lblL25_Suffix.Text.Trim()
        vm.l25Tin = ExcelUtil.BlankTinInput(txtL25_TIN.Text.Trim)
        vm.l25Dob = DtpL25_Dob.Text.Trim()
        vm.is25AllMonths = Not chkIs25AllMonths.CheckState = CheckState.Unchecked
        vm.is25Jan = Not chkIs25Jan.CheckState = CheckState.Unchecked
        vm.is25Feb = Not chkIs25Feb.CheckState = CheckState.Unchecked
        vm.is25Mar = Not chkIs25Mar.CheckState = CheckState.Unchecked
        vm.is25April = Not chkIs25April.CheckState = CheckState.Unchecked
        vm.is25May = Not chkIs25May.CheckState = CheckState.Unchecked
        vm.is25June = Not chkIs25June.CheckState = CheckState.Unchecked
        vm.is25July = Not chkIs25July.CheckState = CheckState.Unchecked
        vm.is25Aug = Not chkIs25Aug.CheckState = CheckState.Unchecked
        vm.is25Sep = Not chkIs25Sep.CheckState = CheckState.Unchecked
        vm.is25Oct = Not chkIs25Oct.CheckState = CheckState.Unchecked
        vm.is25Nov = Not chkIs25Nov.CheckState = CheckState.Unchecked
        vm.is25Dec = Not chkIs25Dec.CheckState = CheckState.Unchecked
        '--R 26 Information
        vm.l26FirstName = lblL26_FirstName.Text.Trim()
        vm.l26Midname = lblL26_MI.Text.Trim()
        vm.l26LastName = lblL26_LastName.Text.Trim()
        vm.l26Suffix = lblL26_Suffix.Text.Trim()
        vm.l26Tin = ExcelUtil.BlankTinInput(txtL26_TIN.Text.Trim)
        vm.l26Dob = DtpL26_Dob.Text.Trim()
        vm.is26AllMonths = Not chkIs26AllMonths.CheckState = CheckState.Unchecked
        vm.is26Jan = Not chkIs26Jan.CheckState = CheckState.Unchecked
        vm.is26Feb = Not chkIs26Feb.CheckState = CheckState.Unchecked
        vm.is26Mar = Not chkIs26Mar.CheckState = CheckState.Unchecked
        vm.is26April = Not chkIs26April.CheckState = CheckState.Unchecked
        vm.is26May = Not chkIs26May.CheckState = CheckState.Unchecked
        vm.is26June = Not chkIs26June.CheckState = CheckState.Unchecked
        vm.is26July = Not chkIs26July.CheckState = CheckState.Unchecked
        vm.is26Aug = Not chkIs26Aug.CheckState = CheckState.Unchecked
        vm.is26Sep = Not chkIs26Sep.CheckState = CheckState.Unchecked
        vm.is26Oct = Not chkIs26Oct.CheckState = CheckState.Unchecked
        vm.is26Nov = Not chkIs26Nov.CheckState = CheckState.Unchecked
        vm.is26Dec = Not chkIs26Dec.CheckState = CheckState.Unchecked
        '--R 27 Information
        vm.l27FirstName = lblL27_FirstName.Text.Trim()
        vm.l27Midname = lblL27_MI.Text.Trim()
        vm.l27LastName = lblL27_LastName.Text.Trim()
        vm.l27Suffix = lblL27_Suffix.Text.Trim()
        vm.l27Tin = ExcelUtil.BlankTinInput(txtL27_TIN.Text.Trim)
        ' Row 27 keeps the same order of fields as the other rows: names, TIN, date of birth,
        ' all-months, then January through December.
        vm.l27Dob = DtpL27_Dob.Text.Trim()
        vm.is27AllMonths = Not chkIs27AllMonths.CheckState = CheckState.Unchecked
        vm.is27Jan = Not chkIs27Jan.CheckState = CheckState.Unchecked
        vm.is27Feb = Not chkIs27Feb.CheckState = CheckState.Unchecked
        vm.is27Mar = Not chkIs27Mar.CheckState = CheckState.Unchecked
        vm.is27April = Not chkIs27April.CheckState = CheckState.Unchecked
        vm.is27May = Not chkIs27May.CheckState = CheckState.Unchecked
        vm.is27June = Not chkIs27June.CheckState = CheckState.Unchecked
        vm.is27July = Not chkIs27July.CheckState = CheckState.Unchecked
        vm.is27Aug = Not chkIs27Aug.CheckState = CheckState.Unchecked
        vm.is27Sep = Not chkIs27Sep.CheckState = CheckState.Unchecked
        vm.is27Oct = Not chkIs27Oct.CheckState = CheckState.Unchecked
        vm.is27Nov = Not chkIs27Nov.CheckState = CheckState.Unchecked
        vm.is27Dec = Not chkIs27Dec.CheckState = CheckState.Unchecked
        '--R 28 Information
        vm.l28FirstName = lblL28_FirstName.Text.Trim()
        vm.l28Midname = lblL28_MI.Text.Trim()
        vm.l28LastName = lblL28_LastName.Text.Trim()
        vm.l28Suffix = lblL28_Suffix.Text.Trim()
        vm.l28Tin = ExcelUtil.BlankTinInput(txtL28_TIN.Text.Trim)
        vm.l28Dob = DtpL28_Dob.Text.Trim()
        vm.is28AllMonths = Not chkIs28AllMonths.CheckState = CheckState.Unchecked
        vm.is28Jan = Not chkIs28Jan.CheckState = CheckState.Unchecked
        vm.is28Feb = Not chkIs28Feb.CheckState = CheckState.Unchecked
        vm.is28Mar = Not chkIs28Mar.CheckState = CheckState.Unchecked
        vm.is28April = Not chkIs28April.CheckState = CheckState.Unchecked
        vm.is28May = Not chkIs28May.CheckState = CheckState.Unchecked
        vm.is28June = Not chkIs28June.CheckState = CheckState.Unchecked
        vm.is28July = Not chkIs28July.CheckState = CheckState.Unchecked
        vm.is28Aug = Not chkIs28Aug.CheckState = CheckState.Unchecked
        vm.is28Sep = Not chkIs28Sep.CheckState = CheckState.Unchecked
        vm.is28Oct = Not chkIs28Oct.CheckState = CheckState.Unchecked
        vm.is28Nov = Not chkIs28Nov.CheckState = CheckState.Unchecked
        vm.is28Dec = Not chkIs28Dec.CheckState = CheckState.Unchecked
        '--R 29 Information
        vm.l29FirstName = lblL29_FirstName.Text.Trim()
        vm.l29Midname = lblL29_MI.Text.Trim()
        vm.l29LastName = lblL29_LastName.Text.Trim()
        vm.l29Suffix = lblL29_Suffix.Text.Trim()
        vm.l29Tin = ExcelUtil.BlankTinInput(txtL29_TIN.Text.Trim)
        vm.l29Dob = DtpL29_Dob.Text.Trim()
        vm.is29AllMonths = Not chkIs29AllMonths.CheckState = CheckState.Unchecked
        vm.is29Jan = Not chkIs29Jan.CheckState = CheckState.Unchecked
        vm.is29Feb = Not chkIs29Feb.CheckState = CheckState.Unchecked
        vm.is29Mar = Not chkIs29Mar.CheckState = CheckState.Unchecked
        vm.is29April = Not chkIs29April.CheckState = CheckState.Unchecked
        vm.is29May = Not chkIs29May.CheckState = CheckState.Unchecked
        vm.is29June = Not chkIs29June.CheckState = CheckState.Unchecked
        vm.is29July = Not chkIs29July.CheckState = CheckState.Unchecked
        vm.is29Aug = Not chkIs29Aug.CheckState = CheckState.Unchecked
        vm.is29Sep = Not chkIs29Sep.CheckState = CheckState.Unchecked
        vm.is29Oct = Not chkIs29Oct.CheckState = CheckState.Unchecked
        vm.is29Nov = Not chkIs29Nov.CheckState = CheckState.Unchecked
        vm.is29Dec = Not chkIs29Dec.CheckState = CheckState.Unchecked
        '--R 30 Information
        vm.l30FirstName = lblL30_FirstName.Text.Trim()
        vm.l30Midname = lblL30_MI.Text.Trim()
        vm.l30LastName = lblL30_LastName.Text.Trim()
        vm.l30Suffix = lblL30_Suffix.Text.Trim()
        vm.l30Tin = ExcelUtil.BlankTinInput(txtL30_TIN.Text.Trim)
        vm.l30Dob = DtpL30_Dob.Text.Trim()
        ' Row 30's all-months flag is again independent of its month flags, so any rule tying the
        ' two together lives outside this method.
        vm.is30AllMonths = Not chkIs30AllMonths.CheckState = CheckState.Unchecked
        vm.is30Jan = Not chkIs30Jan.CheckState = CheckState.Unchecked
        vm.is30Feb = Not chkIs30Feb.CheckState = CheckState.Unchecked
        vm.is30Mar = Not chkIs30Mar.CheckState = CheckState.Unchecked
        vm.is30April = Not chkIs30April.CheckState = CheckState.Unchecked
        vm.is30May = Not chkIs30May.CheckState = CheckState.Unchecked
        vm.is30June = Not chkIs30June.CheckState = CheckState.Unchecked
        vm.is30July = Not chkIs30July.CheckState = CheckState.Unchecked
        vm.is30Aug = Not chkIs30Aug.CheckState = CheckState.Unchecked
        vm.is30Sep = Not chkIs30Sep.CheckState = CheckState.Unchecked
        vm.is30Oct = Not chkIs30Oct.CheckState = CheckState.Unchecked
        vm.is30Nov = Not chkIs30Nov.CheckState = CheckState.Unchecked
        vm.is30Dec = Not chkIs30Dec.CheckState = CheckState.Unchecked
        '--R 31 Information
        vm.l31FirstName = lblL31_FirstName.Text.Trim()
        vm.l31Midname = lblL31_MI.Text.Trim()
        vm.l31LastName = lblL31_LastName.Text.Trim()
        vm.l31Suffix = lblL31_Suffix.Text.Trim()
        vm.l31Tin = ExcelUtil.BlankTinInput(txtL31_TIN.Text.Trim)
        vm.l31Dob = DtpL31_Dob.Text.Trim()
        vm.is31AllMonths = Not chkIs31AllMonths.CheckState = CheckState.Unchecked
        vm.is31Jan = Not chkIs31Jan.CheckState = CheckState.Unchecked
        vm.is31Feb = Not chkIs31Feb.CheckState = CheckState.Unchecked
        vm.is31Mar = Not chkIs31Mar.CheckState = CheckState.Unchecked
        vm.is31April = Not chkIs31April.CheckState = CheckState.Unchecked
        vm.is31May = Not chkIs31May.CheckState = CheckState.Unchecked
        vm.is31June = Not chkIs31June.CheckState = CheckState.Unchecked
        vm.is31July = Not chkIs31July.CheckState = CheckState.Unchecked
        vm.is31Aug = Not chkIs31Aug.CheckState = CheckState.Unchecked
        vm.is31Sep = Not chkIs31Sep.CheckState = CheckState.Unchecked
        vm.is31Oct = Not chkIs31Oct.CheckState = CheckState.Unchecked
        vm.is31Nov = Not chkIs31Nov.CheckState = CheckState.Unchecked
        vm.is31Dec = Not chkIs31Dec.CheckState = CheckState.Unchecked
        '--R 32 Information
        vm.l32FirstName = lblL32_FirstName.Text.Trim()
        vm.l32Midname = lblL32_MI.Text.Trim()
        vm.l32LastName = lblL32_LastName.Text.Trim()
        vm.l32Suffix = lblL32_Suffix.Text.Trim()
        ' Row 32's TIN follows the same trim-then-BlankTinInput path as the other rows.
        vm.l32Tin = ExcelUtil.BlankTinInput(txtL32_TIN.Text.Trim)
        vm.l32Dob = DtpL32_Dob.Text.Trim()
        vm.is32AllMonths = Not chkIs32AllMonths.CheckState = CheckState.Unchecked
        vm.is32Jan = Not chkIs32Jan.CheckState = CheckState.Unchecked
        vm.is32Feb = Not chkIs32Feb.CheckState = CheckState.Unchecked
        vm.is32Mar = Not chkIs32Mar.CheckState = CheckState.Unchecked
        vm.is32April = Not chkIs32April.CheckState = CheckState.Unchecked
        vm.is32May = Not chkIs32May.CheckState = CheckState.Unchecked
        vm.is32June = Not chkIs32June.CheckState = CheckState.Unchecked
        vm.is32July = Not chkIs32July.CheckState = CheckState.Unchecked
        vm.is32Aug = Not chkIs32Aug.CheckState = CheckState.Unchecked
        vm.is32Sep = Not chkIs32Sep.CheckState = CheckState.Unchecked
        vm.is32Oct = Not chkIs32Oct.CheckState = CheckState.Unchecked
        vm.is32Nov = Not chkIs32Nov.CheckState = CheckState.Unchecked
        vm.is32Dec = Not chkIs32Dec.CheckState = CheckState.Unchecked
        '--R 33 Information
        vm.l33FirstName = lblL33_FirstName.Text.Trim()
        vm.l33Midname = lblL33_MI.Text.Trim()
        vm.l33LastName = lblL33_LastName.Text.Trim()
        vm.l33Suffix = lblL33_Suffix.Text.Trim()
        vm.l33Tin = ExcelUtil.BlankTinInput(txtL33_TIN.Text.Trim)
        vm.l33Dob = DtpL33_Dob.Text.Trim()
        vm.is33AllMonths = Not chkIs33AllMonths.CheckState = CheckState.Unchecked
        vm.is33Jan = Not chkIs33Jan.CheckState = CheckState.Unchecked
        vm.is33Feb = Not chkIs33Feb.CheckState = CheckState.Unchecked
        vm.is33Mar = Not chkIs33Mar.CheckState = CheckState.Unchecked
        vm.is33April = Not chkIs33April.CheckState = CheckState.Unchecked
        vm.is33May = Not chkIs33May.CheckState = CheckState.Unchecked
        vm.is33June = Not chkIs33June.CheckState = CheckState.Unchecked
        vm.is33July = Not chkIs33July.CheckState = CheckState.Unchecked
        vm.is33Aug = Not chkIs33Aug.CheckState = CheckState.Unchecked
        vm.is33Sep = Not chkIs33Sep.CheckState = CheckState.Unchecked
        vm.is33Oct = Not chkIs33Oct.CheckState = CheckState.Unchecked
        vm.is33Nov = Not chkIs33Nov.CheckState = CheckState.Unchecked
        ' Row 33's last month flag closes the same thirteen-flag set that every row carries:
        ' all-months plus twelve months.
        vm.is33Dec = Not chkIs33Dec.CheckState = CheckState.Unchecked
        '--R 34 Information
        vm.l34FirstName = lblL34_FirstName.Text.Trim()
        vm.l34Midname = lblL34_MI.Text.Trim()
        vm.l34LastName = lblL34_LastName.Text.Trim()
        vm.l34Suffix = lblL34_Suffix.Text.Trim()
        vm.l34Tin = ExcelUtil.BlankTinInput(txtL34_TIN.Text.Trim)
        ' Row 34 is the last block. After it, the eighteen rows 17 through 34 have written 18 × 19
        ' = 342 row properties.
        vm.l34Dob = DtpL34_Dob.Text.Trim()
        vm.is34AllMonths = Not chkIs34AllMonths.CheckState = CheckState.Unchecked
        vm.is34Jan = Not chkIs34Jan.CheckState = CheckState.Unchecked
        vm.is34Feb = Not chkIs34Feb.CheckState = CheckState.Unchecked
        vm.is34Mar = Not chkIs34Mar.CheckState = CheckState.Unchecked
        vm.is34April = Not chkIs34April.CheckState = CheckState.Unchecked
        vm.is34May = Not chkIs34May.CheckState = CheckState.Unchecked
        vm.is34June = Not chkIs34June.CheckState = CheckState.Unchecked
        vm.is34July = Not chkIs34July.CheckState = CheckState.Unchecked
        vm.is34Aug = Not chkIs34Aug.CheckState = CheckState.Unchecked
        vm.is34Sep = Not chkIs34Sep.CheckState = CheckState.Unchecked
        vm.is34Oct = Not chkIs34Oct.CheckState = CheckState.Unchecked
        vm.is34Nov = Not chkIs34Nov.CheckState = CheckState.Unchecked
        ' This is the final row flag. It is true for a checked or indeterminate December box, as
        ' in every row above.
        vm.is34Dec = Not chkIs34Dec.CheckState = CheckState.Unchecked

        ' CopyDataToList is called only after every header and row field has been written.
        ' Anything it builds from vm therefore reflects this call. If it were moved earlier, it
        ' would see values left over from before this call.
        CopyDataToList()
    End Sub

End Class
