' Holds the reset, load, input-filtering and formatting logic for a 1099-B entry user control.
' LoadCbbData fills the Form 8949 code list, and it must run before ResetTaxData,
' ResetTaxDataForCorrection or FillTaxData set that list's SelectedIndex. FillTaxData then copies
' the first row of ViewModel.BaseIrsFormVm.DtTax into the controls. SetEventHandlers wires the
' change events of most inputs to handlers that set the shared BChange flag, so any edit made
' after wiring marks the form as changed, including edits made by the reset and fill methods
' themselves. Amount boxes get one of two matched KeyPress/Leave handler pairs: one accepts a
' minus sign and writes negatives in parentheses, and the other does neither.
Partial Public Class IrsForm1099Buc
    Inherits UserControl

    ''' <summary>
    ''' Clears every entry for a fresh record, including the corrected flag, the account number and
    ''' Vm.TransId, which ResetTaxDataForCorrection keeps. The void box is disabled here, and in
    ''' this file only FillTaxData re-enables it, so voiding is offered only after a stored row has
    ''' been loaded.
    ''' </summary>
    Private Sub ResetTaxData()
        Me.chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        ' Index 0 requires LoadCbbData to have filled the list first, because this assignment
        ' throws on an empty list. Changing the index can run ComboBox_SelectedValueChanged, which
        ' may write a code description; the description box is cleared further down, so it ends
        ' empty.
        Cbb8949.SelectedIndex = 0
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        ' Once SetEventHandlers has run, each clear that actually changes text or a check state
        ' raises its handler, so BChange ends True after resetting a filled form.
        Me.txtPropertyDescription.Text = String.Empty
        Me.txtAccountNumber.Text = String.Empty
        Me.txtCUSIP.Text = String.Empty
        Me.txtDateAcquired.Text = String.Empty
        Me.txtDateSold.Text = String.Empty
        Me.txtAmtProceeds.Text = String.Empty
        Me.txtAmtCost.Text = String.Empty
        Me.txtAmtMarketDiscount.Text = String.Empty
        Me.txtAmtWashSales.Text = String.Empty
        Me.txtAmtFederalTax.Text = String.Empty
        Me.txtAmtCurrentClosedContract.Text = String.Empty
        Me.txtAmtPriorOpenContract.Text = String.Empty
        Me.txtAmtCurrentOpenContract.Text = String.Empty
        Me.txtAmtAggregateProfit.Text = String.Empty
        Me.txtAmtBartering.Text = String.Empty
        Me.txtState1.Text = String.Empty
        Me.txtState2.Text = String.Empty
        Me.txtStateIdNo1.Text = String.Empty
        Me.txtStateIdNo2.Text = String.Empty
        Me.txtStateTaxWithheld1.Text = String.Empty
        Me.txtStateTaxWithheld2.Text = String.Empty
        Me.txtFORM8949CodeDescription.Text = String.Empty
        Me.chkIsSecondTaxIdNoted.CheckState = CheckState.Unchecked
        Me.chkIsIrsReported.CheckState = CheckState.Unchecked
        Me.chkIsLongTerm.CheckState = CheckState.Unchecked
        Me.chkIsOrdinary.CheckState = CheckState.Unchecked
        Me.chkIsShortTerm.CheckState = CheckState.Unchecked
        Me.chkIsNoncovered.CheckState = CheckState.Unchecked
        Me.chkIsLossNotAllowed.CheckState = CheckState.Unchecked
        Me.chkIsGrossProceeds.CheckState = CheckState.Unchecked
        Me.chkIsNetProceeds.CheckState = CheckState.Unchecked
        Me.chkIsCollectibles.CheckState = CheckState.Unchecked
        Me.chkIsQOF.CheckState = CheckState.Unchecked
        Me.chkIsFATCA.CheckState = CheckState.Unchecked
        ' TransId is copied from the row's ClientId column in FillTaxData, and blanking it drops
        ' that identifier.
        Me.Vm.TransId = String.Empty

    End Sub
    ''' <summary>
    ''' Does the same clearing as ResetTaxData, except that chkIsCorrected, txtAccountNumber and
    ''' Vm.TransId keep their values. A correction therefore keeps the loaded record's account and
    ''' identifier while its amounts, dates and flags are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Cbb8949.SelectedIndex = 0
        Me.txtPropertyDescription.Text = String.Empty
        Me.txtCUSIP.Text = String.Empty
        Me.txtDateAcquired.Text = String.Empty
        Me.txtDateSold.Text = String.Empty
        Me.txtAmtProceeds.Text = String.Empty
        Me.txtAmtCost.Text = String.Empty
        Me.txtAmtMarketDiscount.Text = String.Empty
        Me.txtAmtWashSales.Text = String.Empty
        Me.txtAmtFederalTax.Text = String.Empty
        Me.txtAmtCurrentClosedContract.Text = String.Empty
        Me.txtAmtPriorOpenContract.Text = String.Empty
        Me.txtAmtCurrentOpenContract.Text = String.Empty
        Me.txtAmtAggregateProfit.Text = String.Empty
        Me.txtAmtBartering.Text = String.Empty
        Me.txtState1.Text = String.Empty
        Me.txtState2.Text = String.Empty
        Me.txtStateIdNo1.Text = String.Empty
        Me.txtStateIdNo2.Text = String.Empty
        Me.txtStateTaxWithheld1.Text = String.Empty
        Me.txtStateTaxWithheld2.Text = String.Empty
        Me.txtFORM8949CodeDescription.Text = String.Empty
        Me.chkIsSecondTaxIdNoted.CheckState = CheckState.Unchecked
        Me.chkIsIrsReported.CheckState = CheckState.Unchecked
        Me.chkIsLongTerm.CheckState = CheckState.Unchecked
        Me.chkIsOrdinary.CheckState = CheckState.Unchecked
        Me.chkIsShortTerm.CheckState = CheckState.Unchecked
        Me.chkIsNoncovered.CheckState = CheckState.Unchecked
        Me.chkIsLossNotAllowed.CheckState = CheckState.Unchecked
        Me.chkIsGrossProceeds.CheckState = CheckState.Unchecked
        Me.chkIsNetProceeds.CheckState = CheckState.Unchecked
        Me.chkIsCollectibles.CheckState = CheckState.Unchecked
        Me.chkIsQOF.CheckState = CheckState.Unchecked
        Me.chkIsFATCA.CheckState = CheckState.Unchecked
    End Sub
    'to open help
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The help document path is the application folder, Vm.StrFolder and Vm.F1099BInstruction
        ' joined with backslashes; afterwards the cursor is set back to the default arrow.
        ViewModel.WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099BInstruction)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' BChange is the shared dirty flag, and nothing in this file sets it back to False.
        BChange = True
    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        ' A Nothing value, such as when no item is selected, only marks the form changed and
        ' leaves the description box untouched.
        If Cbb8949.SelectedValue Is Nothing Then
            BChange = True
            Exit Sub
        End If
        ' Each known code letter shows the description box with its matching Vm text. The checks
        ' are separate Ifs, but at most one letter can match. A value not tested here leaves the
        ' box's visibility and text as they were.
        If Cbb8949.SelectedValue.ToString() = "A" Then
            txtFORM8949CodeDescription.Visible = True
            txtFORM8949CodeDescription.Text = Vm.CodeA
        End If
        If Cbb8949.SelectedValue.ToString() = "B" Then
            txtFORM8949CodeDescription.Visible = True
            txtFORM8949CodeDescription.Text = Vm.CodeB
        End If
        If Cbb8949.SelectedValue.ToString() = "D" Then
            txtFORM8949CodeDescription.Visible = True
            txtFORM8949CodeDescription.Text = Vm.CodeD
        End If
        If Cbb8949.SelectedValue.ToString() = "E" Then
            txtFORM8949CodeDescription.Visible = True
            txtFORM8949CodeDescription.Text = Vm.CodeE
        End If
        ' A selected value equal to zero hides the description box but does not clear its text.
        If Cbb8949.SelectedValue = 0 Then
            txtFORM8949CodeDescription.Visible = False
        End If
        If Cbb8949.SelectedValue.ToString() = "X" Then
            txtFORM8949CodeDescription.Visible = True
            txtFORM8949CodeDescription.Text = Vm.CodeX
        End If
        ' Reached for every value that is not Nothing, so any selection change marks the form
        ' changed.
        BChange = True
    End Sub


    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Keeps two pairs mutually exclusive: long term with short term, and gross proceeds with net
    ''' proceeds. It acts only when the sender becomes checked, so unchecking one box can leave both
    ''' boxes of a pair clear. Setting the partner to False raises its CheckedChanged again. That
    ''' nested call does nothing here because the partner is now unchecked, but the partner's dirty
    ''' handler still sets BChange.
    ''' </summary>
    Private Sub CheckBox2And6_Checked(ByVal sender As Object, ByVal e As EventArgs)

        Dim chkControl As CheckBox = CType(sender, CheckBox)

        If chkControl.Checked Then
            ' The sender is recognized by its Name string, so renaming one of these controls
            ' silently stops the exclusion for it. Example: if IsLongTerm and IsShortTerm are both
            ' True in the loaded row and handlers are already attached, FillTaxData checks long
            ' term first and then short term, which unchecks long term.
            If chkControl.Name = "chkIsLongTerm" And chkIsShortTerm.Checked Then
                chkIsShortTerm.Checked = False
            End If
            If chkControl.Name = "chkIsShortTerm" And chkIsLongTerm.Checked Then
                chkIsLongTerm.Checked = False
            End If
            If chkControl.Name = "chkIsGrossProceeds" And chkIsNetProceeds.Checked Then
                chkIsNetProceeds.Checked = False
            End If
            If chkControl.Name = "chkIsNetProceeds" And chkIsGrossProceeds.Checked Then
                chkIsGrossProceeds.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps only digits, Backspace and the decimal point, for boxes that never hold negatives;
    ''' minus, comma and parentheses are swallowed. Char.IsNumber also admits other Unicode numeric
    ''' characters. Only typed keys are filtered, so the Leave handler still has to format whatever
    ''' ends up in the box.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same filter plus the minus sign. It is used by the five boxes whose Leave handler is
    ''' AmtBox2_Leave.
    ''' </summary>
    Private Sub AmtBox_KeyPressNegative(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) AndAlso e.KeyChar <> "-" AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    'On Amount text box leave to convert numeric value to decimal value.
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim TempAmt As String

        'Bind amount text box.
        Dim tbAmt As TextBox = CType(sender, TextBox)
        TempAmt = tbAmt.Text
        ' MaxLength only limits further typing; it does not cut text already in the box.
        tbAmt.MaxLength = 16
        ' Commas are removed before formatting, so a box showing 1,234.5 is passed to FormatNumber
        ' as 1234.5.
        TempAmt = Replace(TempAmt, ",", String.Empty)
        ' To add the name of amount box which will compare with the textbox name
        If chkIsCorrected.Checked Then
            ' While the form is marked corrected, every box in this group passes True. Otherwise
            ' only the cost box passes True and the others pass False. The Name lookup on sender
            ' is late bound because sender is typed Object.
            tbAmt.Text = ViewModel.ValidationList.FormatNumber(TempAmt, True)
        ElseIf sender.name = "txtAmtCost" Then
            tbAmt.Text = ViewModel.ValidationList.FormatNumber(TempAmt, True)
        Else
            tbAmt.Text = ViewModel.ValidationList.FormatNumber(TempAmt, False)
        End If

    End Sub
    'Event to convert numeric value to decimal.
    Private Sub AmtBox2_Leave(sender As Object, e As EventArgs)
        ' Handles the boxes that may hold negative amounts. Parentheses are balanced first:
        ' (125.00 becomes (125.00), while 125.00) loses its closing bracket. The text is then
        ' stripped of commas and passed to FormatNumber with True.
        Dim TempAmt As String
        Dim tbAmt As TextBox = CType(sender, TextBox)
        ' This limit is larger than the 16 in AmtBox_Leave and, as there, affects only later
        ' typing.
        tbAmt.MaxLength = 18
        If tbAmt.Text.Contains("(") And Not tbAmt.Text.Contains(")") Then
            tbAmt.Text &= ")"
        ElseIf tbAmt.Text.Contains(")") And Not tbAmt.Text.Contains("(") Then
            tbAmt.Text = tbAmt.Text.Replace(")", "")
        End If
        TempAmt = tbAmt.Text
        TempAmt = Replace(TempAmt, ",", String.Empty)
        TempAmt = ViewModel.ValidationList.FormatNumber(TempAmt, True)
        ' A blank result leaves the box holding the bracket-balanced text rather than clearing it.
        If Not String.IsNullOrWhiteSpace(TempAmt) Then

            ' Valid amounts are rewritten with grouping, two decimals and negatives in
            ' parentheses: 1234.5 becomes 1,234.50, -1234.5 becomes (1,234.50) and 0 becomes 0.00.
            ' Invalid amounts are shown exactly as FormatNumber returned them.
            If ViewModel.ValidationList.IsValid1099BAmount(TempAmt) Then
                tbAmt.Text = CDec(TempAmt).ToString("#,###,###,##0.00;(#,###,###,##0.00)")
            Else

                tbAmt.Text = TempAmt
            End If

        End If

    End Sub
    ''' <summary>
    ''' On form load fill the form controls values based on data base value
    ''' </summary>

    'Procedure to bind data table column value to controls on Form Load.
    Private Sub FillTaxData()

        ' Only the first row of DtTax is read. With no rows nothing changes, so the controls and
        ' the void box stay as the last reset left them.
        If ViewModel.BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' Each flag column is converted to Boolean and mapped to a CheckState, where 1 is
            ' Checked and 0 is Unchecked. Each such column must hold a value that converts to
            ' Boolean.
            Me.chkIsCorrected.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), 1, 0)

            ' FindString matches the stored code case-insensitively against the start of each
            ' item's display text (DisplayMember Value). It returns -1 when nothing matches, which
            ' leaves no item selected. The selection can run ComboBox_SelectedValueChanged, but
            ' the stored description is loaded right after, so it replaces any text that handler
            ' wrote.
            Cbb8949.SelectedIndex = Cbb8949.FindString(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("FORM8949Code").ToString())

            Me.txtPropertyDescription.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("PropertyDescription").ToString().Trim()

            Me.txtFORM8949CodeDescription.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("FORM8949CodeDescription").ToString().Trim()
            ' The RecipientId text must be an integer for CInt. TransId comes from the ClientId
            ' column, and it is the value ResetTaxData blanks.
            Vm.RecipientId = CInt(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.TransId = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            Me.chkIsVoid.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsVoid"), 1, 0)
            Me.txtAccountNumber.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            Me.txtCUSIP.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("CUSIP").ToString()
            ' A null date column gives an empty string through ToString, so the box keeps its
            ' current text. Otherwise the value is parsed with CDate and rewritten as
            ' month/day/year, where the slash is the current culture's date separator.
            If Not String.IsNullOrEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("DateAcquired").ToString()) Then
                Me.txtDateAcquired.Text = CDate(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("DateAcquired").ToString()).ToString("MM/dd/yyyy")
            End If
            If Not String.IsNullOrEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("DateSold").ToString()) Then
                Me.txtDateSold.Text = CDate(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("DateSold").ToString()).ToString("MM/dd/yyyy")
            End If

            ' Amounts go through GetNumEmpty, while the state name and ID columns are copied as
            ' plain text.
            Me.txtAmtProceeds.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtProceeds").ToString())
            Me.txtAmtCost.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtCost").ToString())
            Me.txtAmtMarketDiscount.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtMarketDiscount").ToString())
            Me.txtAmtWashSales.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtWashSales").ToString())
            Me.txtAmtFederalTax.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtFederalTax").ToString())
            Me.txtAmtCurrentClosedContract.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtCurrentClosedContract").ToString())
            Me.txtAmtPriorOpenContract.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtPriorOpenContract").ToString())
            Me.txtAmtCurrentOpenContract.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtCurrentOpenContract").ToString())
            Me.txtAmtAggregateProfit.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtAggregateProfit").ToString())
            Me.txtAmtBartering.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtBartering").ToString())
            Me.txtState1.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("State1").ToString()
            Me.txtState2.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("State2").ToString()
            Me.txtStateIdNo1.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("StateIDNo1").ToString()
            Me.txtStateIdNo2.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("StateIDNo2").ToString()
            Me.txtStateTaxWithheld1.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld1").ToString())
            Me.txtStateTaxWithheld2.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld2").ToString())
            Me.chkIsSecondTaxIdNoted.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted"), 1, 0)
            Me.chkIsIrsReported.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsIrsReported"), 1, 0)
            Me.chkIsLongTerm.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsLongTerm"), 1, 0)
            Me.chkIsOrdinary.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsOrdinary"), 1, 0)
            Me.chkIsShortTerm.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsShortTerm"), 1, 0)
            Me.chkIsNoncovered.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsNoncovered"), 1, 0)
            Me.chkIsLossNotAllowed.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsLossNotAllowed"), 1, 0)
            Me.chkIsGrossProceeds.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsGrossProceeds"), 1, 0)
            Me.chkIsNetProceeds.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsNetProceeds"), 1, 0)
            Me.chkIsCollectibles.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsCollectibles"), 1, 0)
            Me.chkIsQOF.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsQOF"), 1, 0)
            Me.chkIsFATCA.CheckState = If(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsFATCA"), 1, 0)

            'Used to change text color if the data load from database while form load
            Me.txtDateSold.ForeColor = Color.Black
            Me.txtDateAcquired.ForeColor = Color.Black
        End If


    End Sub

    'Procedure to bind event handlers to respective form control dynamically at form load event.
    Private Sub SetEventHandlers()
        ' Call this once per control instance. AddHandler does not check for duplicates, so a
        ' second call would run every handler twice per event. chkIsVoid, txtPropertyDescription
        ' and txtFORM8949CodeDescription get no change handler here, so editing them does not set
        ' BChange through this method.
        AddHandler Me.chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler Cbb8949.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged

        AddHandler chkIsSecondTaxIdNoted.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsIrsReported.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsLongTerm.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsOrdinary.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsShortTerm.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsNoncovered.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsLossNotAllowed.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsGrossProceeds.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsNetProceeds.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsCollectibles.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsQOF.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFATCA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' These four boxes already have the dirty handler, and the exclusion handler is attached
        ' after it. On a change, BChange is therefore set before the partner box is unchecked.
        AddHandler chkIsLongTerm.CheckedChanged, AddressOf CheckBox2And6_Checked
        AddHandler chkIsShortTerm.CheckedChanged, AddressOf CheckBox2And6_Checked
        AddHandler chkIsGrossProceeds.CheckedChanged, AddressOf CheckBox2And6_Checked 'Mantis 3877 (Code review) - code changes
        AddHandler chkIsNetProceeds.CheckedChanged, AddressOf CheckBox2And6_Checked 'Mantis 3877 (Code review) - code changes
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCUSIP.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDateAcquired.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDateSold.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCost.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtMarketDiscount.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtWashSales.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCurrentClosedContract.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtPriorOpenContract.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCurrentOpenContract.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtAggregateProfit.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtBartering.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.Leave, AddressOf StateBox_Leave 'CR 3878 State id validation
        AddHandler txtState2.Leave, AddressOf StateBox_Leave 'CR 3878 State id validation

        ' KeyPress and Leave handlers come in matched groups. The seven boxes below use
        ' AmtBox_KeyPress with AmtBox_Leave, and the five after them use AmtBox_KeyPressNegative
        ' with AmtBox2_Leave. Moving a box to the other group means changing both its KeyPress and
        ' its Leave handler.
        AddHandler txtAmtCost.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtMarketDiscount.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtWashSales.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFederalTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtBartering.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtAmtProceeds.KeyPress, AddressOf AmtBox_KeyPressNegative
        AddHandler txtAmtCurrentClosedContract.KeyPress, AddressOf AmtBox_KeyPressNegative
        AddHandler txtAmtPriorOpenContract.KeyPress, AddressOf AmtBox_KeyPressNegative
        AddHandler txtAmtCurrentOpenContract.KeyPress, AddressOf AmtBox_KeyPressNegative
        AddHandler txtAmtAggregateProfit.KeyPress, AddressOf AmtBox_KeyPressNegative

        AddHandler txtAmtProceeds.Leave, AddressOf AmtBox2_Leave
        AddHandler txtAmtCost.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtMarketDiscount.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtWashSales.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCurrentClosedContract.Leave, AddressOf AmtBox2_Leave
        AddHandler txtAmtPriorOpenContract.Leave, AddressOf AmtBox2_Leave
        AddHandler txtAmtCurrentOpenContract.Leave, AddressOf AmtBox2_Leave
        AddHandler txtAmtAggregateProfit.Leave, AddressOf AmtBox2_Leave
        AddHandler txtAmtBartering.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
    End Sub
    ''' <summary>
    ''' Must run before any code that sets Cbb8949.SelectedIndex to 0. Each list entry carries the
    ''' enum's Key as the value and its description as the displayed text, which is why
    ''' FillTaxData's FindString matches against descriptions.
    ''' </summary>
    Private Sub LoadCbbData()
        'Bind enum 99BCodes.
        Cbb8949.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of TaxSoftware.Enums._99BCodesEnum)()
        Cbb8949.DisplayMember = "Value"
        Cbb8949.ValueMember = "Key"
    End Sub

    ''' <summary>
    ''' Date boxes accept only digits and Backspace, so the separator cannot be typed. FillTaxData
    ''' writes formatted dates directly into Text, which bypasses this filter.
    ''' </summary>
    Private Sub IrsForm1099BUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDateSold.KeyPress, txtDateAcquired.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Char.IsLetter also admits lowercase and non-Latin letters, and case is not changed here.
    ''' </summary>
    Private Sub IrsForm1099BUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtState2.KeyPress, txtState1.KeyPress
        ' State boxes accept letters and Backspace only.
        If Not Char.IsLetter(e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

End Class
