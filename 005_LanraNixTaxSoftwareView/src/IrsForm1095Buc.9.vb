Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports DevExpress.Data

Partial Public Class IrsForm1095Buc
    Inherits UserControl

    ''' <summary>
    ''' Copies the first row of BaseIrsFormVm.DtTax into the form. Only row 0 is read, and any
    ''' further rows are ignored. Values are converted in sequence with no rollback. If a
    ''' conversion throws partway, the controls set before it keep their new values and the
    ''' later ones keep whatever they showed before.
    ''' </summary>
    Private Sub FillTaxData()
        ' An empty table leaves the form untouched. Nothing is cleared and the view model is
        ' not updated.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' The void check box is enabled only when a saved row exists. With no rows this
            ' method changes nothing, so every control keeps its prior state.
            chkIsVoid.Enabled = True
            ' The city is the first value written. A null column becomes "" through ToString, so a
            ' missing city clears whatever the box showed. The box is already replaced even when
            ' the IsCorrected conversion just below throws.
            txtEmployerCity.Text = BaseIrsFormVm.DtTax.Rows(0)("EmployerCity").ToString.Trim()
            ' CBool needs a value it can convert to Boolean. A DBNull in IsCorrected, IsVoid
            ' or any of the Is..AllMonths and Is..month columns throws InvalidCastException
            ' and stops the load at that point.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' RecipientId must be whole-number text. A null column becomes "" through
            ' ToString, and CInt("") throws. This happens before the void flag and the rest of
            ' the form are filled.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            ' Vm.TransId receives the ClientId column as text. A null column stores an empty
            ' string rather than failing.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            ' Set after RecipientId and TransId. A bad RecipientId therefore leaves the void
            ' box showing its previous state.
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)

            ' A null column reads as DBNull, whose ToString is "". So null and empty text both
            ' skip this block and leave the date box and its colour as they were.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("RecipientDob").ToString) Then
                ' In the format string, "/" is the current culture's date separator, not a
                ' literal slash. Under a culture that uses "." the text becomes "03.07.1985"
                ' rather than "03/07/1985". CDate also parses the stored text with the current
                ' culture, and any time part is dropped by the format.
                txtRecipientDob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("RecipientDob").ToString()).ToString("MM/dd/yyyy")
                ' The colour changes only after CDate and the format have both succeeded, so a
                ' date that fails to parse leaves the text and the colour as they were.
                ' IsNullOrEmpty does not trim, so a stored value of only spaces passes the test
                ' and then makes CDate throw.
                txtRecipientDob.ForeColor = Color.Black
            End If

            ' The EIN is shown exactly as stored apart from trimming. No hyphen or digit
            ' formatting is added here.
            txtEmployerEin.Text = BaseIrsFormVm.DtTax.Rows(0)("EmployerEin").ToString.Trim()
            ' A null or blank name clears the box rather than keeping older text, because ToString
            ' followed by Trim always yields a string.
            txtEmployerName.Text = BaseIrsFormVm.DtTax.Rows(0)("EmployerName").ToString.Trim()
            ' Split replaces this array with its own result, so the declared size does not
            ' limit how many parts are read.
            Dim fStr(2) As String

            ' Contains looks for the character anywhere in the value. A value such as "|90210"
            ' takes this branch and splits into "" and "90210", so the postal box shows "90210"
            ' and cboCountry is given an empty value.
            If BaseIrsFormVm.DtTax.Rows(0)("EmployerPostal").ToString.Contains("|") Then
                ' The postal column may hold a country code and a postal code joined by "|",
                ' country first. For example, "CA|K1A 0B1" selects "CA" in cboCountry and
                ' shows "K1A 0B1". Because Contains found a "|", Split returns at least two
                ' elements, so index 1 always exists. Any parts after a second "|" are
                ' ignored.
                fStr = Split(BaseIrsFormVm.DtTax.Rows(0)("EmployerPostal").ToString, "|")
                ' Each part is trimmed separately, so blanks around the separator are dropped. For
                ' "CA | K1A 0B1" the postal box gets "K1A 0B1" and the country value is "CA".
                txtEmployerPostal.Text = fStr(1).Trim()
                ' SelectedValue is matched against the combo's value member, not its displayed
                ' text, so the stored code must match how the combo's items are bound. The postal
                ' text is set first, so it is already in place when the country changes.
                cboCountry.SelectedValue = fStr(0).Trim()
            Else
                ' Without a separator the whole value is taken as the postal code, and
                ' cboCountry is not touched. It keeps whatever it showed before this load.
                txtEmployerPostal.Text = BaseIrsFormVm.DtTax.Rows(0)("EmployerPostal").ToString.Trim()
            End If

            ' The state is shown as stored apart from trimming, with no check against any list. A
            ' null column clears the box.
            txtEmployerState.Text = BaseIrsFormVm.DtTax.Rows(0)("EmployerState").ToString.Trim()
            ' The street follows the same rule: it is trimmed, and a null street blanks the box
            ' instead of keeping older text.
            txtEmployerStreet.Text = BaseIrsFormVm.DtTax.Rows(0)("EmployerStreet").ToString.Trim()
            ' The combo first passes through an empty selection, then FindString chooses the new
            ' index. Each change of selection can raise the combo's selection events, so a
            ' matching value can raise them twice during one load.
            cbbCodeA.SelectedItem = Nothing
            ' FindString picks the first item whose text begins with the stored value,
            ' ignoring case. A short stored value can therefore select a longer item that
            ' merely starts with it. When nothing matches, it returns -1, and the combo is
            ' left with no selection.
            cbbCodeA.SelectedIndex = cbbCodeA.FindString(BaseIrsFormVm.DtTax.Rows(0)("OriginCoverage").ToString())

            ' Form row 17 reads the L23_ and Is23 columns. Every row below follows the same
            ' offset: form row N reads columns numbered N + 6, so row 34 reads L40_ and Is40.
            ' Keep that offset when adding or renumbering rows. The three name parts are
            ' joined with single spaces, and only the outer ends are trimmed. So "Ann", "",
            ' "Lee" gives "Ann  Lee" with two inner spaces, while three empty parts give "  ",
            ' which trims to "".
            txtL17_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L23_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L23_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L23_LastName").ToString.Trim()).Trim()
            ' GiveEnable is called only for rows whose combined name is non-empty. A row with
            ' a TIN or date but no name is never passed to it here.
            If Not String.IsNullOrEmpty(txtL17_Name.Text) Then
                ' GiveEnable receives 17, the form row number, not the column number 23. It runs
                ' before this row's labels, TIN, date and month boxes are filled, so at that
                ' moment those controls still hold what they showed before this load. A middle
                ' initial alone joins as " B " and trims to "B", which still triggers this call.
                GiveEnable(17)
            End If

            ' The separate name parts are kept in labels next to the joined text in
            ' txtL17_Name. Unlike the text box, each label keeps an empty part as "".
            lblL17_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L23_FirstName").ToString.Trim()
            ' The middle initial is kept exactly as stored apart from trimming. No length limit or
            ' punctuation rule is applied, so "B." stays "B.".
            lblL17_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L23_MI").ToString.Trim()
            ' All three labels are written whether or not the joined name was empty, so a row with
            ' no name parts clears any labels left from an earlier load.
            lblL17_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L23_LastName").ToString.Trim()
            ' The TIN is loaded as trimmed text, with no format check. It must be filled
            ' before the date step below, which tests it.
            txtL17_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L23_TIN").ToString.Trim()

            ' Three outcomes. A stored date is shown in black. With no date but a non-empty
            ' TIN, the date box is cleared. With neither, the box keeps its previous text. The
            ' TIN test depends on txtL17_TIN having been filled just above, so these two steps
            ' must stay in this order.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L23_Dob").ToString) Then
                ' Under a month-first culture, stored text "1985-03-07" converts to 7 March 1985
                ' and shows as "03/07/1985". If the column holds a DateTime, ToString writes it in
                ' the current culture and CDate reads it back in that same culture. An
                ' unconvertible value throws and stops the load before this row's month boxes are
                ' set.
                DtpL17_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L23_Dob").ToString()).ToString("MM/dd/yyyy")
                ' Only a date that was loaded successfully turns the box black. The clearing
                ' branch below never touches the colour.
                DtpL17_Dob.ForeColor = Color.Black
            ElseIf txtL17_TIN.Text <> String.Empty Then
                ' Clearing sets empty text but leaves ForeColor as it was, so a box turned black
                ' by an earlier load stays black. A TIN of only spaces was trimmed to "" above,
                ' counts as empty here, and leaves the old date text in place.
                DtpL17_Dob.Text = String.Empty
            End If

            ' The AllMonths box and the twelve month boxes are loaded independently from their
            ' own columns. Nothing here keeps them consistent with each other. Setting
            ' CheckState raises the check box's change events, so any handlers on these boxes
            ' run during loading. They fire in this order: AllMonths, then January through
            ' December. The column names mix short and full month names (Mar, April, June,
            ' July, Aug) and must match the table exactly.
            chkIs17AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23AllMonths")), CheckState.Checked, CheckState.Unchecked)
            ' Each box is set only to Checked or Unchecked, never to Indeterminate. A Boolean
            ' column maps directly. For a numeric column, 0 gives Unchecked and any other number
            ' gives Checked.
            chkIs17Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs17Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Feb")), CheckState.Checked, CheckState.Unchecked)
            ' The March column uses the short name Is23Mar. If no column with that exact name
            ' exists, the DataRow indexer throws ArgumentException instead of returning a default.
            chkIs17Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Mar")), CheckState.Checked, CheckState.Unchecked)
            ' April uses the full name, so the column must be Is23April and not Is23Apr.
            chkIs17April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23April")), CheckState.Checked, CheckState.Unchecked)
            chkIs17May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23May")), CheckState.Checked, CheckState.Unchecked)
            ' June is spelled out in full as Is23June, the same as July on the next line.
            chkIs17June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23June")), CheckState.Checked, CheckState.Unchecked)
            chkIs17July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23July")), CheckState.Checked, CheckState.Unchecked)
            ' August reverts to the short form Is23Aug, and September through December keep that
            ' three-letter form.
            chkIs17Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs17Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs17Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs17Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Nov")), CheckState.Checked, CheckState.Unchecked)
            ' December is row 17's last flag. Once it is set, every control of this row has been
            ' written, and the next block starts reading the L24_ columns.
            chkIs17Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is23Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 18 reads the L24_ and Is24 columns. The rules are the same as row 17:
            ' spaced name join, GiveEnable only with a name, and the date cleared only when a
            ' TIN is present.
            txtL18_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L24_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L24_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L24_LastName").ToString.Trim()).Trim()
            ' The test reads txtL18_Name right after the join above has written it, so it reflects
            ' this load's L24_ name parts and not text from an earlier load.
            If Not String.IsNullOrEmpty(txtL18_Name.Text) Then
                ' The argument is 18, matching the txtL18 control names, even though this row's
                ' data came from the L24_ columns.
                GiveEnable(18)
            End If

            ' Each label takes the same trimmed column value that went into the joined name, so
            ' the labels and the text box agree after a load.
            lblL18_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L24_FirstName").ToString.Trim()
            lblL18_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L24_MI").ToString.Trim()
            lblL18_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L24_LastName").ToString.Trim()
            ' The row 18 TIN comes from L24_TIN. It is written before the date test below, which
            ' compares txtL18_TIN with String.Empty.
            txtL18_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L24_TIN").ToString.Trim()

            ' The column text is tested untrimmed, so a value of only spaces goes into CDate and
            ' throws instead of being treated as empty.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L24_Dob").ToString) Then
                ' Under a month-first culture, stored text "12/31/2001 08:15:00" shows as
                ' "12/31/2001", because the format keeps only month, day and year.
                DtpL18_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L24_Dob").ToString()).ToString("MM/dd/yyyy")
                ' The colour is set only in the successful branch, after the text has been
                ' assigned.
                DtpL18_Dob.ForeColor = Color.Black
            ElseIf txtL18_TIN.Text <> String.Empty Then
                ' This runs only when L24_Dob is empty and the trimmed L24_TIN is not. The text is
                ' cleared and ForeColor keeps its previous value.
                DtpL18_Dob.Text = String.Empty
            End If

            ' AllMonths for row 18 is set before its twelve month boxes, so any handler on it runs
            ' while those boxes still show their earlier state.
            chkIs18AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Mar")), CheckState.Checked, CheckState.Unchecked)
            ' April again uses the full name, Is24April. The columns on either side use Is24Mar
            ' and Is24May.
            chkIs18April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24April")), CheckState.Checked, CheckState.Unchecked)
            chkIs18May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24May")), CheckState.Checked, CheckState.Unchecked)
            chkIs18June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24June")), CheckState.Checked, CheckState.Unchecked)
            chkIs18July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24July")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs18Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Nov")), CheckState.Checked, CheckState.Unchecked)
            ' This is row 18's last flag. A DBNull in any Is24 column stops the load here, leaving
            ' rows 19 through 34 as they were.
            chkIs18Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is24Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 19 reads the L25_ and Is25 columns, with the same name, date and month
            ' rules as row 17.
            txtL19_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L25_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L25_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L25_LastName").ToString.Trim()).Trim()
            ' Three empty name parts join to "  ", which trims to "", so a row with no name skips
            ' GiveEnable entirely.
            If Not String.IsNullOrEmpty(txtL19_Name.Text) Then
                ' The argument is 19, matching the txtL19 controls. The columns read for this row
                ' carry the number 25.
                GiveEnable(19)
            End If

            lblL19_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L25_FirstName").ToString.Trim()
            lblL19_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L25_MI").ToString.Trim()
            lblL19_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L25_LastName").ToString.Trim()
            ' A null L25_TIN becomes "" through ToString. That makes the ElseIf below false
            ' whenever L25_Dob is also empty.
            txtL19_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L25_TIN").ToString.Trim()

            ' Only L25_Dob decides the first branch. The TIN is consulted only when the date
            ' column is null or empty.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L25_Dob").ToString) Then
                ' Stored "2004-02-29" is a real leap day and shows as "02/29/2004". Stored
                ' "2003-02-29" cannot be converted, so CDate throws.
                DtpL19_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L25_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL19_Dob.ForeColor = Color.Black
            ElseIf txtL19_TIN.Text <> String.Empty Then
                ' When both L25_Dob and L25_TIN are empty, neither branch runs and the row 19 date
                ' box keeps its earlier text.
                DtpL19_Dob.Text = String.Empty
            End If

            ' A DBNull in Is25AllMonths throws before any of row 19's month boxes are set. The
            ' row's name, labels, TIN and date are already loaded by then.
            chkIs19AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Mar")), CheckState.Checked, CheckState.Unchecked)
            ' The full month name is used here, so the column is Is25April and not Is25Apr.
            chkIs19April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25April")), CheckState.Checked, CheckState.Unchecked)
            chkIs19May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25May")), CheckState.Checked, CheckState.Unchecked)
            chkIs19June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25June")), CheckState.Checked, CheckState.Unchecked)
            chkIs19July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25July")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs19Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is25Dec completes row 19, and the load moves on to the L26_ columns for row 20.
            chkIs19Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is25Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 20 reads the L26_ and Is26 columns, with the same name, date and month
            ' rules as row 17.
            txtL20_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L26_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L26_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L26_LastName").ToString.Trim()).Trim()
            ' The joined name already had its outer spaces trimmed, so IsNullOrEmpty is enough
            ' here and no separate whitespace test is needed.
            If Not String.IsNullOrEmpty(txtL20_Name.Text) Then
                ' The argument is 20, the control number. The columns for this row are numbered
                ' 26.
                GiveEnable(20)
            End If

            lblL20_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L26_FirstName").ToString.Trim()
            lblL20_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L26_MI").ToString.Trim()
            lblL20_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L26_LastName").ToString.Trim()
            ' A TIN stored with padding is trimmed here, so the non-empty test below sees only its
            ' characters.
            txtL20_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L26_TIN").ToString.Trim()

            ' The row 20 date box is replaced only when L26_Dob has content or when L26_TIN is
            ' present.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L26_Dob").ToString) Then
                ' Any time of day in the stored value is dropped by the format. For example,
                ' "1999-07-04 23:59" shows as "07/04/1999".
                DtpL20_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L26_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL20_Dob.ForeColor = Color.Black
            ElseIf txtL20_TIN.Text <> String.Empty Then
                ' The text is cleared to String.Empty while ForeColor keeps whatever value it had
                ' before.
                DtpL20_Dob.Text = String.Empty
            End If

            ' Assigning a CheckState the box already has changes nothing, so only boxes that
            ' actually flip raise their change events during the load.
            chkIs20AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs20April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26April")), CheckState.Checked, CheckState.Unchecked)
            chkIs20May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26May")), CheckState.Checked, CheckState.Unchecked)
            chkIs20June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26June")), CheckState.Checked, CheckState.Unchecked)
            chkIs20July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26July")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs20Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Nov")), CheckState.Checked, CheckState.Unchecked)
            ' A DBNull in Is26Dec leaves only that one box of row 20 unset, and rows 21 to 34
            ' untouched.
            chkIs20Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is26Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 21 reads the L27_ and Is27 columns, with the same name, date and month
            ' rules as row 17.
            txtL21_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L27_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L27_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L27_LastName").ToString.Trim()).Trim()
            ' Only the trimmed join is tested. Row 21's TIN and date have no bearing on whether
            ' GiveEnable runs.
            If Not String.IsNullOrEmpty(txtL21_Name.Text) Then
                ' The argument is 21, matching the txtL21 controls. Their data comes from the L27_
                ' columns.
                GiveEnable(21)
            End If

            lblL21_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L27_FirstName").ToString.Trim()
            lblL21_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L27_MI").ToString.Trim()
            lblL21_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L27_LastName").ToString.Trim()
            ' L27_TIN is placed in the box before the date step, whose second branch depends on
            ' it.
            txtL21_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L27_TIN").ToString.Trim()

            ' A null L27_Dob reads as DBNull, whose ToString is empty, so control falls through to
            ' the TIN test.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L27_Dob").ToString) Then
                DtpL21_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L27_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL21_Dob.ForeColor = Color.Black
            ElseIf txtL21_TIN.Text <> String.Empty Then
                ' An empty date together with a non-empty L27_TIN clears the box. When a date is
                ' present, the TIN is never read at this step.
                DtpL21_Dob.Text = String.Empty
            End If

            ' Row 21's flags come from the Is27 columns. A Boolean column maps directly, and a
            ' numeric one maps by zero or non-zero.
            chkIs21AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs21April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27April")), CheckState.Checked, CheckState.Unchecked)
            chkIs21May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27May")), CheckState.Checked, CheckState.Unchecked)
            chkIs21June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27June")), CheckState.Checked, CheckState.Unchecked)
            chkIs21July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27July")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs21Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Nov")), CheckState.Checked, CheckState.Unchecked)
            ' This is row 21's last flag. After it, the load moves on to row 22 and the L28_
            ' columns.
            chkIs21Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is27Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 22 reads the L28_ and Is28 columns, with the same name, date and month
            ' rules as row 17.
            txtL22_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L28_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L28_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L28_LastName").ToString.Trim()).Trim()
            ' If only the last name is stored, "", "", "Lee" joins to "  Lee" and trims to "Lee",
            ' so GiveEnable still runs.
            If Not String.IsNullOrEmpty(txtL22_Name.Text) Then
                ' The argument is 22, the control number, not the column number 28.
                GiveEnable(22)
            End If

            lblL22_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L28_FirstName").ToString.Trim()
            lblL22_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L28_MI").ToString.Trim()
            lblL22_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L28_LastName").ToString.Trim()
            ' L28_TIN is kept as text, so any leading zeros stay exactly as stored.
            txtL22_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L28_TIN").ToString.Trim()

            ' CDate runs on the column's ToString output, so a DateTime column makes a text round
            ' trip in the current culture before it is formatted.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L28_Dob").ToString) Then
                DtpL22_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L28_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL22_Dob.ForeColor = Color.Black
            ElseIf txtL22_TIN.Text <> String.Empty Then
                ' A non-empty TIN with no date clears the row 22 date box, even if an earlier load
                ' had filled it.
                DtpL22_Dob.Text = String.Empty
            End If

            ' The month assignments run after this box is set. Any handler on chkIs22AllMonths
            ' that changes the month boxes therefore has its changes overwritten by the stored
            ' month flags that follow.
            chkIs22AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs22April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28April")), CheckState.Checked, CheckState.Unchecked)
            chkIs22May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28May")), CheckState.Checked, CheckState.Unchecked)
            chkIs22June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28June")), CheckState.Checked, CheckState.Unchecked)
            chkIs22July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28July")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs22Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Nov")), CheckState.Checked, CheckState.Unchecked)
            ' A DBNull in Is28Dec leaves chkIs22Dec showing its earlier state, while January
            ' through November have already been set.
            chkIs22Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is28Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 23 reads the L29_ and Is29 columns. The control number and the column
            ' number differ here too, so txtL23_Name is not fed from L23_ columns.
            txtL23_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L29_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L29_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L29_LastName").ToString.Trim()).Trim()
            ' The test sees only the name just joined from the L29_ parts.
            If Not String.IsNullOrEmpty(txtL23_Name.Text) Then
                ' The argument is 23, the control number. The same number appears as a column
                ' number in row 17's L23_ columns, but GiveEnable only ever receives the control
                ' number.
                GiveEnable(23)
            End If

            ' The label for row 23's first name comes from L29_FirstName. The L23_FirstName column
            ' feeds lblL17_FirstName.
            lblL23_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L29_FirstName").ToString.Trim()
            lblL23_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L29_MI").ToString.Trim()
            lblL23_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L29_LastName").ToString.Trim()
            ' L29_TIN fills txtL23_TIN, while the L23_TIN column belongs to txtL17_TIN.
            txtL23_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L29_TIN").ToString.Trim()

            ' The date box for row 23 is filled from L29_Dob, under the same untrimmed emptiness
            ' test as the other rows.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L29_Dob").ToString) Then
                DtpL23_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L29_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL23_Dob.ForeColor = Color.Black
            ElseIf txtL23_TIN.Text <> String.Empty Then
                ' This runs only when L29_Dob is empty and txtL23_TIN, just filled from L29_TIN,
                ' is not.
                DtpL23_Dob.Text = String.Empty
            End If

            ' chkIs23AllMonths reads Is29AllMonths, because the Is23 columns were already used by
            ' the chkIs17 boxes.
            chkIs23AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs23April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29April")), CheckState.Checked, CheckState.Unchecked)
            chkIs23May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29May")), CheckState.Checked, CheckState.Unchecked)
            chkIs23June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29June")), CheckState.Checked, CheckState.Unchecked)
            chkIs23July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29July")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs23Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Nov")), CheckState.Checked, CheckState.Unchecked)
            ' After Is29Dec, row 23 is complete and the load moves on to the L30_ columns.
            chkIs23Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is29Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 24 reads the L30_ and Is30 columns. The L24_ and Is24 columns belong to
            ' row 18 above.
            txtL24_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L30_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L30_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L30_LastName").ToString.Trim()).Trim()
            ' A row whose only stored part is a first name, such as "Ann", "", "", joins to "Ann
            ' " and trims to "Ann".
            If Not String.IsNullOrEmpty(txtL24_Name.Text) Then
                ' The argument is 24, matching txtL24_Name, not the L30_ columns it was built
                ' from.
                GiveEnable(24)
            End If

            lblL24_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L30_FirstName").ToString.Trim()
            lblL24_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L30_MI").ToString.Trim()
            lblL24_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L30_LastName").ToString.Trim()
            ' The TIN for row 24 comes from L30_TIN and must be in the box before the date test
            ' that follows.
            txtL24_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L30_TIN").ToString.Trim()

            ' Any text in L30_Dob, even text that is not a date, takes the CDate branch. Text such
            ' as "unknown" makes the load throw here.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L30_Dob").ToString) Then
                DtpL24_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L30_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL24_Dob.ForeColor = Color.Black
            ElseIf txtL24_TIN.Text <> String.Empty Then
                ' Only a present TIN clears the row 24 date. With no TIN, an empty L30_Dob leaves
                ' the old date visible.
                DtpL24_Dob.Text = String.Empty
            End If

            ' Row 24's flags are read from the Is30 columns. A DBNull in Is30AllMonths leaves all
            ' thirteen of this row's boxes as they were.
            chkIs24AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs24April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30April")), CheckState.Checked, CheckState.Unchecked)
            chkIs24May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30May")), CheckState.Checked, CheckState.Unchecked)
            chkIs24June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30June")), CheckState.Checked, CheckState.Unchecked)
            chkIs24July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30July")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs24Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Nov")), CheckState.Checked, CheckState.Unchecked)
            ' This is row 24's last flag. A failure here leaves rows 25 to 34 as they were before
            ' the load.
            chkIs24Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is30Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 25 reads the L31_ and Is31 columns, with the same name, date and month
            ' rules as row 17.
            txtL25_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L31_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L31_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L31_LastName").ToString.Trim()).Trim()
            ' The name test runs on the text box's own value, so it sees exactly what the join
            ' produced for the L31_ parts.
            If Not String.IsNullOrEmpty(txtL25_Name.Text) Then
                ' The argument is 25, the control number. This row reads the L31_ columns.
                GiveEnable(25)
            End If

            lblL25_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L31_FirstName").ToString.Trim()
            lblL25_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L31_MI").ToString.Trim()
            lblL25_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L31_LastName").ToString.Trim()
            ' L31_TIN goes in as trimmed text. Its format and length are not checked here.
            txtL25_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L31_TIN").ToString.Trim()

            ' The emptiness test on L31_Dob reads the raw column. Only a value that is null or has
            ' zero length skips the CDate branch.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L31_Dob").ToString) Then
                DtpL25_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L31_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL25_Dob.ForeColor = Color.Black
            ElseIf txtL25_TIN.Text <> String.Empty Then
                ' With an empty L31_Dob and a present TIN, the date box is emptied but its colour
                ' is not reset.
                DtpL25_Dob.Text = String.Empty
            End If

            ' The AllMonths flag for row 25 comes from Is31AllMonths and is assigned before the
            ' month flags that follow.
            chkIs25AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs25April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31April")), CheckState.Checked, CheckState.Unchecked)
            chkIs25May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31May")), CheckState.Checked, CheckState.Unchecked)
            chkIs25June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31June")), CheckState.Checked, CheckState.Unchecked)
            chkIs25July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31July")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs25Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is31Dec is row 25's last flag. The load then moves on to the L32_ columns for row
            ' 26.
            chkIs25Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is31Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 26 reads the L32_ and Is32 columns, with the same name, date and month
            ' rules as row 17.
            txtL26_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L32_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L32_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L32_LastName").ToString.Trim()).Trim()
            ' GiveEnable is skipped here when all three L32_ name parts are null or blank.
            If Not String.IsNullOrEmpty(txtL26_Name.Text) Then
                ' The argument is 26, matching the txtL26 and chkIs26 controls.
                GiveEnable(26)
            End If

            lblL26_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L32_FirstName").ToString.Trim()
            lblL26_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L32_MI").ToString.Trim()
            lblL26_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L32_LastName").ToString.Trim()
            ' The TIN box for row 26 is filled from L32_TIN before the date step tests it.
            txtL26_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L32_TIN").ToString.Trim()

            ' Stored "2010-11-05" shows as "11/05/2010": month first, then day, then year.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L32_Dob").ToString) Then
                DtpL26_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L32_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL26_Dob.ForeColor = Color.Black
            ElseIf txtL26_TIN.Text <> String.Empty Then
                ' This runs only when L32_Dob is empty and the trimmed L32_TIN is not, and it
                ' leaves the box's colour unchanged.
                DtpL26_Dob.Text = String.Empty
            End If

            ' Row 26's boxes read the Is32 columns. chkIs32AllMonths, later on, reads
            ' Is38AllMonths instead.
            chkIs26AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs26April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32April")), CheckState.Checked, CheckState.Unchecked)
            chkIs26May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32May")), CheckState.Checked, CheckState.Unchecked)
            chkIs26June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32June")), CheckState.Checked, CheckState.Unchecked)
            chkIs26July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32July")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs26Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Nov")), CheckState.Checked, CheckState.Unchecked)
            ' A DBNull in Is32Dec stops the load, leaving rows 27 to 34 untouched.
            chkIs26Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is32Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 27 reads the L33_ and Is33 columns, with the same name, date and month
            ' rules as row 17.
            txtL27_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L33_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L33_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L33_LastName").ToString.Trim()).Trim()
            ' The name test applies to the join of the L33_ parts that was just written to
            ' txtL27_Name.
            If Not String.IsNullOrEmpty(txtL27_Name.Text) Then
                ' The argument is 27, the control number, while the columns carry the number 33.
                GiveEnable(27)
            End If

            lblL27_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L33_FirstName").ToString.Trim()
            lblL27_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L33_MI").ToString.Trim()
            lblL27_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L33_LastName").ToString.Trim()
            ' L33_TIN is written before the date test, which checks it only when L33_Dob is empty.
            txtL27_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L33_TIN").ToString.Trim()

            ' A null L33_Dob and an empty string both read as empty here, so both fall through to
            ' the TIN test.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L33_Dob").ToString) Then
                DtpL27_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L33_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL27_Dob.ForeColor = Color.Black
            ElseIf txtL27_TIN.Text <> String.Empty Then
                ' Clearing happens only when the date is missing and a TIN exists. A date box that
                ' was already empty stays empty either way.
                DtpL27_Dob.Text = String.Empty
            End If

            ' Is33AllMonths is read as its own column. Whatever it holds, it does not change how
            ' the month flags below are read.
            chkIs27AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs27April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33April")), CheckState.Checked, CheckState.Unchecked)
            chkIs27May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33May")), CheckState.Checked, CheckState.Unchecked)
            chkIs27June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33June")), CheckState.Checked, CheckState.Unchecked)
            chkIs27July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33July")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs27Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is33Dec is the last flag of row 27. The load continues with the L34_ columns for row
            ' 28.
            chkIs27Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is33Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 28 reads the L34_ and Is34 columns, with the same name, date and month
            ' rules as row 17.
            txtL28_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L34_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L34_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L34_LastName").ToString.Trim()).Trim()
            ' A name made only of spaces in the columns trims to "" part by part, so it joins to "
            ' ", trims to "", and GiveEnable is skipped.
            If Not String.IsNullOrEmpty(txtL28_Name.Text) Then
                ' The argument is 28, the control number for this row, whose data is in the L34_
                ' columns.
                GiveEnable(28)
            End If

            lblL28_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L34_FirstName").ToString.Trim()
            lblL28_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L34_MI").ToString.Trim()
            lblL28_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L34_LastName").ToString.Trim()
            ' The row 28 TIN comes from L34_TIN. If that column is null, the box is cleared to "".
            txtL28_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L34_TIN").ToString.Trim()

            ' The date for row 28 comes from L34_Dob, and any non-empty text there goes through
            ' CDate.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L34_Dob").ToString) Then
                DtpL28_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L34_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL28_Dob.ForeColor = Color.Black
            ElseIf txtL28_TIN.Text <> String.Empty Then
                ' A TIN with no date clears the row 28 date box. No date and no TIN leaves it
                ' alone.
                DtpL28_Dob.Text = String.Empty
            End If

            ' Row 28's thirteen boxes read the Is34 columns, in the order AllMonths, January, then
            ' through to December.
            chkIs28AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs28April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34April")), CheckState.Checked, CheckState.Unchecked)
            chkIs28May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34May")), CheckState.Checked, CheckState.Unchecked)
            chkIs28June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34June")), CheckState.Checked, CheckState.Unchecked)
            chkIs28July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34July")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs28Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Nov")), CheckState.Checked, CheckState.Unchecked)
            ' A DBNull in Is34Dec leaves rows 29 to 34 as they were, plus this row's December box.
            chkIs28Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is34Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 29 reads the L35_ and Is35 columns, with the same name, date and month
            ' rules as row 17.
            txtL29_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L35_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L35_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L35_LastName").ToString.Trim()).Trim()
            ' The name test for row 29 reads the trimmed join of L35_FirstName, L35_MI and
            ' L35_LastName.
            If Not String.IsNullOrEmpty(txtL29_Name.Text) Then
                ' The argument is 29, which names the control row, not the L35_ columns.
                GiveEnable(29)
            End If

            lblL29_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L35_FirstName").ToString.Trim()
            lblL29_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L35_MI").ToString.Trim()
            lblL29_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L35_LastName").ToString.Trim()
            ' L35_TIN fills the row 29 TIN box. It must stay above the date step, which reads it.
            txtL29_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L35_TIN").ToString.Trim()

            ' A value of only spaces in L35_Dob is not empty to this test, so it reaches CDate and
            ' throws.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L35_Dob").ToString) Then
                DtpL29_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L35_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL29_Dob.ForeColor = Color.Black
            ElseIf txtL29_TIN.Text <> String.Empty Then
                ' The row 29 date box is emptied only with a non-empty TIN and an empty L35_Dob.
                DtpL29_Dob.Text = String.Empty
            End If

            ' Row 29 reads Is35AllMonths first. A conversion failure here leaves its month boxes
            ' and all later rows unchanged.
            chkIs29AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs29April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35April")), CheckState.Checked, CheckState.Unchecked)
            chkIs29May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35May")), CheckState.Checked, CheckState.Unchecked)
            chkIs29June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35June")), CheckState.Checked, CheckState.Unchecked)
            chkIs29July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35July")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs29Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Nov")), CheckState.Checked, CheckState.Unchecked)
            ' After Is35Dec, the load moves on to row 30 and the L36_ columns.
            chkIs29Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is35Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 30 reads the L36_ and Is36 columns, with the same name, date and month
            ' rules as row 17.
            txtL30_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L36_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L36_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L36_LastName").ToString.Trim()).Trim()
            ' The test reads the join of the L36_ parts. A row holding only a middle initial still
            ' counts as named.
            If Not String.IsNullOrEmpty(txtL30_Name.Text) Then
                ' The argument is 30, the control number. The matching columns are numbered 36.
                GiveEnable(30)
            End If

            lblL30_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L36_FirstName").ToString.Trim()
            lblL30_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L36_MI").ToString.Trim()
            lblL30_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L36_LastName").ToString.Trim()
            ' L36_TIN is trimmed and written as text before the date test below.
            txtL30_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L36_TIN").ToString.Trim()

            ' The row 30 date box is filled from L36_Dob whenever that column is non-empty.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L36_Dob").ToString) Then
                DtpL30_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L36_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL30_Dob.ForeColor = Color.Black
            ElseIf txtL30_TIN.Text <> String.Empty Then
                ' The date text is cleared while ForeColor stays as it was, just as in every other
                ' row's clearing branch.
                DtpL30_Dob.Text = String.Empty
            End If

            ' Row 30's flags read the Is36 columns. Only boxes whose state actually changes raise
            ' change events.
            chkIs30AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs30April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36April")), CheckState.Checked, CheckState.Unchecked)
            chkIs30May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36May")), CheckState.Checked, CheckState.Unchecked)
            chkIs30June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36June")), CheckState.Checked, CheckState.Unchecked)
            chkIs30July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36July")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs30Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is36Dec finishes row 30. A failure on it leaves rows 31 to 34 as they were.
            chkIs30Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is36Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 31 reads the L37_ and Is37 columns, with the same name, date and month
            ' rules as row 17.
            txtL31_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L37_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L37_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L37_LastName").ToString.Trim()).Trim()
            ' The name for row 31 is built from the L37_ parts, and this test decides whether
            ' GiveEnable runs for it.
            If Not String.IsNullOrEmpty(txtL31_Name.Text) Then
                ' The argument is 31, the control number. This row's data comes from the L37_
                ' columns.
                GiveEnable(31)
            End If

            lblL31_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L37_FirstName").ToString.Trim()
            lblL31_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L37_MI").ToString.Trim()
            lblL31_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L37_LastName").ToString.Trim()
            ' L37_TIN must be filled before the date step, whose second branch compares it with
            ' String.Empty.
            txtL31_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L37_TIN").ToString.Trim()

            ' Stored "1972-01-15" shows as "01/15/1972" in the row 31 date box, in black.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L37_Dob").ToString) Then
                DtpL31_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L37_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL31_Dob.ForeColor = Color.Black
            ElseIf txtL31_TIN.Text <> String.Empty Then
                ' This runs only when L37_Dob is empty and L37_TIN is not. With neither present,
                ' the box keeps its text.
                DtpL31_Dob.Text = String.Empty
            End If

            ' Row 31's AllMonths box reads Is37AllMonths before the twelve month columns of the
            ' same number.
            chkIs31AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs31April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37April")), CheckState.Checked, CheckState.Unchecked)
            chkIs31May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37May")), CheckState.Checked, CheckState.Unchecked)
            chkIs31June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37June")), CheckState.Checked, CheckState.Unchecked)
            chkIs31July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37July")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs31Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is37Dec completes row 31, and the load moves on to the L38_ columns.
            chkIs31Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is37Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 32 reads the L38_ and Is38 columns, with the same name, date and month
            ' rules as row 17.
            txtL32_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L38_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L38_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L38_LastName").ToString.Trim()).Trim()
            ' The test applies to the join just written from L38_FirstName, L38_MI and
            ' L38_LastName.
            If Not String.IsNullOrEmpty(txtL32_Name.Text) Then
                ' The argument is 32, the control number, while this row's columns are numbered
                ' 38.
                GiveEnable(32)
            End If

            lblL32_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L38_FirstName").ToString.Trim()
            lblL32_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L38_MI").ToString.Trim()
            lblL32_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L38_LastName").ToString.Trim()
            ' The row 32 TIN is read from L38_TIN. A null column gives "" and so disables the date
            ' clearing below.
            txtL32_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L38_TIN").ToString.Trim()

            ' The date for row 32 comes from L38_Dob. A value CDate cannot read throws before row
            ' 32's flags are set.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L38_Dob").ToString) Then
                DtpL32_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L38_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL32_Dob.ForeColor = Color.Black
            ElseIf txtL32_TIN.Text <> String.Empty Then
                ' The row 32 date box is emptied only when a TIN is present and L38_Dob is empty.
                DtpL32_Dob.Text = String.Empty
            End If

            ' Row 32's boxes read the Is38 columns, the last column set but two.
            chkIs32AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs32April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38April")), CheckState.Checked, CheckState.Unchecked)
            chkIs32May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38May")), CheckState.Checked, CheckState.Unchecked)
            chkIs32June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38June")), CheckState.Checked, CheckState.Unchecked)
            chkIs32July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38July")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs32Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Nov")), CheckState.Checked, CheckState.Unchecked)
            ' A DBNull in Is38Dec leaves rows 33 and 34 as they were before this load.
            chkIs32Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is38Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 33 reads the L39_ and Is39 columns, with the same name, date and month
            ' rules as row 17.
            txtL33_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L39_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L39_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L39_LastName").ToString.Trim()).Trim()
            ' The name test for row 33 reads the join of the L39_ parts, trimmed at both ends.
            If Not String.IsNullOrEmpty(txtL33_Name.Text) Then
                ' The argument is 33, matching the txtL33 controls, not the L39_ columns.
                GiveEnable(33)
            End If

            lblL33_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L39_FirstName").ToString.Trim()
            lblL33_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L39_MI").ToString.Trim()
            lblL33_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L39_LastName").ToString.Trim()
            ' L39_TIN fills txtL33_TIN before the date test, which reads it from the box.
            txtL33_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L39_TIN").ToString.Trim()

            ' Row 33's date comes from L39_Dob. Only null or zero-length text skips the
            ' conversion.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L39_Dob").ToString) Then
                DtpL33_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L39_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL33_Dob.ForeColor = Color.Black
            ElseIf txtL33_TIN.Text <> String.Empty Then
                ' Clearing leaves the colour of the row 33 date box unchanged.
                DtpL33_Dob.Text = String.Empty
            End If

            ' Row 33 reads Is39AllMonths, then Is39Jan through Is39Dec, in that order.
            chkIs33AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39AllMonths")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs33April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39April")), CheckState.Checked, CheckState.Unchecked)
            chkIs33May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39May")), CheckState.Checked, CheckState.Unchecked)
            chkIs33June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39June")), CheckState.Checked, CheckState.Unchecked)
            chkIs33July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39July")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs33Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is39Dec is row 33's last flag. If it throws, only row 34 is left entirely unloaded.
            chkIs33Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is39Dec")), CheckState.Checked, CheckState.Unchecked)

            ' Form row 34 is the last of the eighteen and reads the L40_ and Is40 columns. A
            ' new row would need both new controls and columns numbered six above it.
            txtL34_Name.Text = String.Concat(BaseIrsFormVm.DtTax.Rows(0)("L40_FirstName").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L40_MI").ToString.Trim(), " ", BaseIrsFormVm.DtTax.Rows(0)("L40_LastName").ToString.Trim()).Trim()
            ' The name test for row 34 reads the trimmed join of the L40_ parts.
            If Not String.IsNullOrEmpty(txtL34_Name.Text) Then
                ' The argument is 34, the highest control number passed to GiveEnable in this
                ' method.
                GiveEnable(34)
            End If

            lblL34_FirstName.Text = BaseIrsFormVm.DtTax.Rows(0)("L40_FirstName").ToString.Trim()
            lblL34_MI.Text = BaseIrsFormVm.DtTax.Rows(0)("L40_MI").ToString.Trim()
            lblL34_LastName.Text = BaseIrsFormVm.DtTax.Rows(0)("L40_LastName").ToString.Trim()
            ' L40_TIN is the last TIN loaded, and it is written before the final date step reads
            ' it.
            txtL34_TIN.Text = BaseIrsFormVm.DtTax.Rows(0)("L40_TIN").ToString.Trim()

            ' Row 34's date comes from L40_Dob, under the same untrimmed emptiness test as every
            ' other row.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("L40_Dob").ToString) Then
                DtpL34_Dob.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("L40_Dob").ToString()).ToString("MM/dd/yyyy")
                DtpL34_Dob.ForeColor = Color.Black
            ElseIf txtL34_TIN.Text <> String.Empty Then
                ' With an empty L40_Dob and a non-empty TIN, the row 34 date box is cleared and
                ' its colour kept.
                DtpL34_Dob.Text = String.Empty
            End If

            ' A DBNull in any of these row 34 flag columns throws. All rows above have already
            ' been filled by then.
            chkIs34AllMonths.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40AllMonths")), CheckState.Checked, CheckState.Unchecked)
            ' January for row 34 comes from Is40Jan, set after the AllMonths box just above.
            chkIs34Jan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Jan")), CheckState.Checked, CheckState.Unchecked)
            chkIs34Feb.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Feb")), CheckState.Checked, CheckState.Unchecked)
            chkIs34Mar.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Mar")), CheckState.Checked, CheckState.Unchecked)
            chkIs34April.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40April")), CheckState.Checked, CheckState.Unchecked)
            chkIs34May.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40May")), CheckState.Checked, CheckState.Unchecked)
            chkIs34June.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40June")), CheckState.Checked, CheckState.Unchecked)
            chkIs34July.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40July")), CheckState.Checked, CheckState.Unchecked)
            chkIs34Aug.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Aug")), CheckState.Checked, CheckState.Unchecked)
            chkIs34Sep.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Sep")), CheckState.Checked, CheckState.Unchecked)
            chkIs34Oct.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Oct")), CheckState.Checked, CheckState.Unchecked)
            chkIs34Nov.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Nov")), CheckState.Checked, CheckState.Unchecked)
            ' Is40Dec is the last value this method writes. Once it is set, every control named in
            ' the method has been loaded from row 0.
            chkIs34Dec.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("Is40Dec")), CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

End Class
