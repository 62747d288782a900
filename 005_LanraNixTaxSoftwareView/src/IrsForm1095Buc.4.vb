Partial Public Class IrsForm1095Buc
    Inherits UserControl

    ''' <summary>
    ''' This routine sets the event handlers that are necessary for the updatelogic routines to work
    ''' </summary>
    Private Sub SetEventHandlers()

        ' AddHandler does not check for an existing subscription. Calling this routine a second
        ' time attaches every handler again, and each edit is then reported twice. Setting Text,
        ' Checked or a selected value from code raises these same events. So values loaded before
        ' this routine runs do not count as edits, but values loaded after it do. A control left
        ' out of this list raises no change notice through these handlers.
        AddHandler cbbCodeA.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged

        ' All six employer fields share one TextChanged handler. The handler can tell them apart
        ' only through its sender argument.
        AddHandler txtEmployerName.TextChanged, AddressOf TextBox_TextChanged
        ' EIN edits reach the shared handler as ordinary text changes, one call for each change to
        ' the Text value. Pasting a nine-digit number therefore gives one call, while typing it
        ' key by key gives nine.
        AddHandler txtEmployerEin.TextChanged, AddressOf TextBox_TextChanged
        ' Each subscription stands on its own. Removing this line would silence only the street
        ' field, and the other five employer fields would keep reporting.
        AddHandler txtEmployerStreet.TextChanged, AddressOf TextBox_TextChanged
        ' Every name used with AddHandler must be a member of this class. A misspelled control
        ' name stops the build instead of leaving a field silently unwired.
        AddHandler txtEmployerCity.TextChanged, AddressOf TextBox_TextChanged
        ' The handler runs synchronously inside whatever changed the field, whether a keystroke or
        ' a Text assignment from code. Any work it does is added to every single edit.
        AddHandler txtEmployerState.TextChanged, AddressOf TextBox_TextChanged
        ' If the handler throws while code is assigning Text, the exception comes back out of that
        ' assignment in the calling code, because the event is raised during the property set.
        AddHandler txtEmployerPostal.TextChanged, AddressOf TextBox_TextChanged

        ' Rows 17 through 34 make 18 covered-person rows. Each row wires 16 controls: name, TIN,
        ' birth date, the all-months box and the twelve month boxes. That gives 18 × 16 = 288
        ' registrations, plus 1 combo box and 6 employer fields, for 295 in all. Every block below
        ' repeats this pattern with only the row number changed.
        AddHandler txtL17_Name.TextChanged, AddressOf TextBox_TextChanged
        ' The TIN field has no handler of its own here, so this wiring applies no format rule to
        ' it. Each keystroke in it is one more call to the shared text handler.
        AddHandler txtL17_TIN.TextChanged, AddressOf TextBox_TextChanged
        ' The birth-date control reports edits through TextChanged and the same handler as the
        ' name and TIN fields. Any change to its displayed text therefore counts as an edit, and
        ' the handler receives it as sender alongside the text fields.
        AddHandler DtpL17_Dob.TextChanged, AddressOf TextBox_TextChanged
        ' The all-months box and the twelve month boxes share one CheckedChanged handler. If that
        ' handler sets other boxes in the row from code, each of those changes raises
        ' CheckedChanged again into the same handler.
        AddHandler chkIs17AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' The order of these AddHandler calls does not set the order in which boxes report. Each
        ' box raises its own event only when its own state changes.
        AddHandler chkIs17Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' CheckedChanged fires only when Checked actually flips. Assigning True to a box that is
        ' already checked raises no call at all.
        AddHandler chkIs17Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Worked count: if code sets all twelve month boxes of a row from unchecked to checked,
        ' the shared handler runs twelve times. If eight were already checked, it runs four times.
        AddHandler chkIs17Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' The month controls mix short names (Jan, Feb, Mar, Aug, Sep, Oct, Nov, Dec) with full
        ' names (April, May, June, July). A copied row has to keep this exact spelling to bind to
        ' the right controls.
        AddHandler chkIs17April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Each row makes 3 TextChanged and 13 CheckedChanged registrations. Over 18 rows that is
        ' 54 and 234, and the 54 plus the 6 employer fields give 60 TextChanged registrations in
        ' all.
        AddHandler chkIs17May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs17June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs17July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs17Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs17Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs17Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs17Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' December closes the first row. Its thirteen boxes all go to one method, which receives
        ' only sender and an EventArgs, so only sender can tell January's box from December's.
        AddHandler chkIs17Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Row 18 repeats the pattern. A copied block has to change the row number in three
        ' prefixes: txtL for the text fields, DtpL for the birth date and chkIs for the boxes. If
        ' one is missed, another row's control gets wired a second time.
        AddHandler txtL18_Name.TextChanged, AddressOf TextBox_TextChanged
        ' The TIN of row 18 reaches the same method as the employer EIN. A handler that treats all
        ' TIN-type fields alike still has to compare sender against each of the nineteen such
        ' fields, 18 rows plus the employer.
        AddHandler txtL18_TIN.TextChanged, AddressOf TextBox_TextChanged
        ' Birth-date events arrive with the same argument type as typed text, because they come
        ' through the text handler. The handler cannot tell them apart by their arguments, only by
        ' which control is sender.
        AddHandler DtpL18_Dob.TextChanged, AddressOf TextBox_TextChanged
        ' Undoing a registration needs RemoveHandler with the same event and the same AddressOf.
        ' Each RemoveHandler removes one subscription, so a row of 16 controls needs 16 such
        ' calls.
        AddHandler chkIs18AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs18Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Clearing a filled row from code raises fifteen calls here: two for emptying the text
        ' fields and thirteen for unchecking the checked boxes. One more follows if the birth-date
        ' text changes.
        AddHandler txtL19_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL19_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL19_Dob.TextChanged, AddressOf TextBox_TextChanged
        ' Nothing in this wiring marks the all-months box as different from a month box. Any
        ' difference in how it is treated has to come from the handler checking sender.
        AddHandler chkIs19AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs19Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Rows are numbered 17 to 34, so row n is the (n − 16)th row. Row 20 is therefore the
        ' fourth of the eighteen.
        AddHandler txtL20_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL20_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL20_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs20AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs20Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' The blocks do not depend on each other. Deleting row 21's block would leave rows 20 and
        ' 22 reporting as before and would only stop row 21's controls from reaching the handlers.
        AddHandler txtL21_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL21_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL21_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs21AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs21Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Three handlers serve all 295 registrations: one for the combo box, one for text changes
        ' and one for checkbox changes. A control moves to a different handler only if its line
        ' here is edited.
        AddHandler txtL22_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL22_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL22_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs22AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs22Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' The subscription carries no row number. Any per-row logic in the shared handlers must
        ' work out that a control belongs to row 23 from the sender object itself.
        AddHandler txtL23_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL23_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL23_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs23AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs23Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Each delegate made with AddressOf refers to a method of this same instance. Events from
        ' these controls are therefore handled by the UserControl whose fields they are.
        AddHandler txtL24_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL24_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL24_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs24AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs24Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Row 25 is the midpoint: rows 17 to 25 are the first nine of eighteen, and rows 26 to 34
        ' are the last nine.
        AddHandler txtL25_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL25_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL25_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs25AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs25Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' A single user click on a box raises one CheckedChanged for that box. Further calls for
        ' other boxes in the row come only from code that sets those boxes.
        AddHandler txtL26_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL26_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL26_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs26AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs26Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Moving focus with Tab changes neither Text nor Checked. Passing through a row without
        ' editing it therefore reports nothing.
        AddHandler txtL27_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL27_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL27_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs27AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs27Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Pressing Space on a focused box toggles it just as a click does. Keyboard and mouse
        ' edits of these boxes both report through the same handler.
        AddHandler txtL28_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL28_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL28_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs28AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs28Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' TextChanged fires once per change to Text. Selecting a whole name and deleting it is one
        ' call, while backspacing it letter by letter is one call per letter.
        AddHandler txtL29_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL29_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL29_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs29AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs29Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' An undo in a text field changes its Text, so it reports as an edit like any other.
        AddHandler txtL30_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL30_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL30_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs30AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs30Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Disabling a control does not remove its subscription. A disabled box still reports if
        ' code changes its Checked value.
        AddHandler txtL31_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL31_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL31_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs31AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs31Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Hiding a row's controls also leaves these subscriptions in place. Code that fills hidden
        ' fields still causes one call per changed value.
        AddHandler txtL32_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL32_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL32_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs32AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs32Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' If a box allows three states, moving between Checked and Indeterminate leaves Checked
        ' True. That move raises CheckStateChanged but no CheckedChanged, so it does not reach
        ' this handler.
        AddHandler txtL33_Name.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtL33_TIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler DtpL33_Dob.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIs33AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs33Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Row 34 is the last row wired here. Each row needs its own block, so a further row would
        ' need a new block added below this one.
        AddHandler txtL34_Name.TextChanged, AddressOf TextBox_TextChanged
        ' Row 34 is the eighteenth row, since 34 − 17 + 1 = 18, which matches the n − 16 count
        ' used for the earlier rows.
        AddHandler txtL34_TIN.TextChanged, AddressOf TextBox_TextChanged
        ' As with the other rows, this birth-date control gets only the TextChanged subscription
        ' from this routine. Its other events reach none of these handlers through this wiring.
        AddHandler DtpL34_Dob.TextChanged, AddressOf TextBox_TextChanged
        ' Unchecking the all-months box from code when it is already unchecked raises nothing.
        ' That assignment cannot by itself start any handler work.
        AddHandler chkIs34AllMonths.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Jan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Feb.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Mar.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34April.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34May.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34June.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34July.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Aug.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Sep.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Oct.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIs34Nov.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' This registration ends the wiring. The routine changes nothing but event subscriptions,
        ' so running it leaves every value shown in the controls as it was.
        AddHandler chkIs34Dec.CheckedChanged, AddressOf CheckBox_CheckedChanged

    End Sub

    ''' <summary>
    ''' Despite its name, this routine takes KeyPressEventArgs, so it matches a KeyPress event,
    ''' which carries the typed character in KeyChar. It is not among the handlers attached in
    ''' SetEventHandlers, so whichever control uses it must attach it separately.
    ''' </summary>
    Private Sub IrsForm1095CUC_KeyUp(sender As Object, e As KeyPressEventArgs)
        ' Char.IsNumber accepts any Unicode numeric character, not only 0 to 9. Characters such as
        ' '²' or '½' pass this test as well. Backspace is let through so the user can still
        ' delete, and the period is let through so decimal values can be typed.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            ' Setting Handled to True stops the character from reaching the control's text. Only
            ' typed keys pass through this check; text assigned from code never raises KeyPress
            ' and is not filtered here.
            e.Handled = True
        End If

    End Sub

End Class
