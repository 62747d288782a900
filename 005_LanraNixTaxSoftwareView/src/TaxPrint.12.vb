Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Class TaxPrint
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs when the portrait option changes. When it becomes checked, the continuation box is
	''' shown and always left unchecked, whatever form is chosen in cboTaxForm.
	''' </summary>
	Private Sub optPortrait_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optPortrait.CheckedChanged
		' CheckedChanged fires both for the button gaining its check and for the one losing it, so
		' this test limits the work to the newly checked button.
		If eventSender.Checked Then
			chkContinuation.Visible = True
			If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094C) Then
				If chkB.CheckState <> System.Windows.Forms.CheckState.Checked AndAlso chkC.CheckState <> System.Windows.Forms.CheckState.Checked AndAlso chkA.CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
				End If
			End If
			chkContinuation.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
	End Sub
	''' <summary>
	''' Runs when the preprinted option changes. When it becomes checked, it sets up alignment, copy
	''' and ACA controls for printing on preprinted stock. DisplayExtendPrinting then runs in both
	''' directions, checked or unchecked.
	''' </summary>
	Private Sub optPreprinted_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optPreprinted.CheckedChanged
		If eventSender.Checked Then
			' The test-print check runs only once a payer is picked and cboTaxForm holds a real
			' form rather than the prompt text _vm.SelectTaxForm.
			If cboPayer.SelectedIndex > -1 AndAlso cboTaxForm.Text <> _vm.SelectTaxForm Then
				CheckDisplayTestPrint()
			End If

			fraAlign.Enabled = True

			CalculateTwip()

			' After the copies are cleared, chkA is left unchecked but enabled, so the user must
			' pick copy A again.
			UnchkCopies()

			chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkA.Enabled = True
			optA.Enabled = True
			fraCopy.Enabled = True

			'Check for ACA form
			If opt1094B.Checked OrElse opt1094C.Checked Then
				FormatAca(True)
			End If

		' Because this runs after the option-button test above, the text of cboTaxForm decides the
		' final FormatAca state.
		If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094C) Then
			FormatAca(True)
		Else
			FormatAca(False)
		End If

			BonusMisc(False)

			' The total box is shown only when a company list has been entered.
			If txtCompList.Text <> "" Then
				DisplayPrintTotalBox()
			End If

			chkPrintInstructions.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkPrintInstructions.Visible = False

			' The multiform W-2 gets its own layout, and the total box is shown for it even when
			' txtCompList is empty.
			If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2Multiform) Then
				W2MultiFormFormat()
				DisplayPrintTotalBox()
			End If
		End If

		DisplayExtendPrinting()

	End Sub
	''' <summary>
	''' Sets the form up for W-2 printing: it clears other form modes, restores the copy choices,
	''' and defaults to 2-up, copy A and preprinted stock.
	''' </summary>
	Private Sub optW2_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW2.CheckedChanged
		If eventSender.Checked Then
			cboTaxForm.Text = "W-2"
			ResetTaxBoolean()
			cboState.Visible = False
			EnabledCopies(True)

			opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked
			fra96Info.Visible = False
			fraYear.Visible = False
			fraYearW2C.Visible = False
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			Off98()
			FrmW2Format()
			UnchkCopies()
			BasicCopies()
			ExtraCopies()
			opt3Up.Enabled = True
			opt2Up.Checked = True
			optW2.Checked = True
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True
			StrFormLink = "W2"
			chkCalvitro.CheckState = System.Windows.Forms.CheckState.Checked
			' Calls the payer handler directly with a new EventArgs, as if the payer selection had
			' changed, so its work reruns for the newly chosen form.
			cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			chkSecondForm.Visible = False

			cmdSelectAll.Text = _vm.SelectAllRecipients

			FormatAca(False)
			fraCopy.Height = 145
		End If
	End Sub
	''' <summary>
	''' Sets the form up for W-2C. Only 2-up layout and preprinted stock are allowed: the other
	''' layouts and the laser option are disabled.
	''' </summary>
	Private Sub optW2C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW2C.CheckedChanged
		If eventSender.Checked Then
			ResetTaxBoolean()
			cboState.Visible = False
			fraYearW2C.Visible = True
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(False)

			Off1099()
			Off98()

			opt2Up.Checked = True
			opt2Up.Enabled = False
			opt3Up.Enabled = False
			opt4Horiz.Enabled = False
			opt4Vert.Enabled = False
			UnchkCopies()

			fra96Info.Visible = False
			fraYear.Visible = False
			opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked

			optW2C.Checked = True
			optPreprinted.Enabled = True
			optLaser.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optLaser.Checked = False

			StrFormLink = "W2C"
			chkCalvitro.CheckState = System.Windows.Forms.CheckState.Unchecked
			cboPayer_SelectedValueChanged(cboPayer, New EventArgs())

			DisplayPrintTotalBox()

			EnableAlignment(True)

			FormatAca(False)
			' The tax years for the current company are retrieved first, and YearListW2C then
			' fills the year list. The list depends on this order.
			_vmw2C.RetrieveTaxYear(txtCompID.Text, 0)
			YearListW2C()

			chkSecondForm.Visible = False
			PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
			fraCopy.Height = 145
		End If
	End Sub
	''' <summary>
	''' Sets the form up for W-2G using the 1099 layout. The copy choices depend on whether the 1096
	''' box is checked.
	''' </summary>
	Private Sub optW2G_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW2G.CheckedChanged
		If eventSender.Checked Then
			ResetTaxBoolean()
			' Set after ResetTaxBoolean, so the reset cannot clear it.
			_bW2G = True
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(False)
			Off1099()
			OffW2()
			Frm1099Format()

			' With 1096 unchecked, copies are rebuilt and only 2-up stays available. With it
			' checked, copies are just cleared. An indeterminate state leaves the copies as they
			' were.
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				ExtraCopies()
				opt3Up.Enabled = False
				opt2Up.Enabled = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If

			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True
			StrFormLink = "W2G"
			chkCalvitro.CheckState = System.Windows.Forms.CheckState.Unchecked
			cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			chkSecondForm.Visible = False

			FormatAca(False)
			fraCopy.Height = 145
		End If
	End Sub
	''' <summary>
	''' Sets the form up for W-3, a single-copy summary form: the layout and copy controls are all
	''' disabled, apart from those re-enabled below.
	''' </summary>
	Private Sub optW3_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW3.CheckedChanged
		If eventSender.Checked Then
			cboTaxForm.Text = "W-3"

			BonusMisc(False)
			Off1099()
			Off98()
			Frm1099Format()

			opt3Up.Enabled = False
			opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked
			UnchkCopies()
			BasicCopies()
			' EnabledCopies(False) also disables chkA, optA and optPreprinted, so the lines below
			' enable those again on purpose.
			EnabledCopies(False)
			TruncateSsn(False)

			fraPrinting.Enabled = True
			optPreprinted.Enabled = True
			optPreprinted.Checked = True
			chkA.Enabled = True
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Enabled = True
			optA.Checked = True
			optW3.Checked = True

			DiplayRecipientList(True)

			' The sort combo is hidden and only its label stays visible, so the recipient order
			' can't be changed for this form.
			lbSort.Visible = True
			cboSort.Visible = False
			StrFormLink = "W3"
			chkCalvitro.CheckState = System.Windows.Forms.CheckState.Checked
			cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			lstPayees.Enabled = True
			lstPrinted.Enabled = True
			DisplayPrintTotalBox()
			EnableAlignment(True)
			fraYear.Visible = False
			fraYearW2C.Visible = False
			FormatAca(False)
			chkSecondForm.Visible = False
			PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
		End If
	End Sub
	''' <summary>
	''' Same setup as W-3, except the Calvitro box is unchecked and the year frame is shown for
	''' W-3C.
	''' </summary>
	Private Sub optW3C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW3C.CheckedChanged
		If eventSender.Checked Then
			cboTaxForm.Text = "W-3C"
			BonusMisc(False)
			Off1099()
			Off98()
			Frm1099Format()

			opt3Up.Enabled = False
			opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked
			UnchkCopies()
			BasicCopies()
			EnabledCopies(False)
			TruncateSsn(False)
			fraPrinting.Enabled = True
			optPreprinted.Enabled = True
			optPreprinted.Checked = True
			chkA.Enabled = True
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Enabled = True
			optA.Checked = True
			optW3C.Checked = True

			DiplayRecipientList(True)

			lbSort.Visible = True
			cboSort.Visible = False
			StrFormLink = "W3C"
			chkCalvitro.CheckState = System.Windows.Forms.CheckState.Unchecked
			cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			lstPrinted.Enabled = True

			DisplayPrintTotalBox()
			EnableAlignment(True)
			fraYearW2C.Visible = False
			fra96Info.Visible = False
			fraYear.Visible = True
			FormatAca(False)
			chkSecondForm.Visible = False
			PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
		End If
	End Sub
	''' <summary>
	''' Clears both list flags and re-collects recipients. The year frames are adjusted only when no
	''' message is showing.
	''' </summary>
	Private Sub ResetListboxes()
		_bList1 = False
		_bList2 = False
		CollectingRecipients()
		If lblMessage.Visible = False Then
			' The W-2C year frame is shown when either the W-2C option or the W-2C multiform in
			' the combo is selected. The ElseIf below covers every other case.
			If optW2C.Checked OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2CMultiform) Then
				fraYearW2C.Visible = True
			ElseIf optW2C.Checked = False AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.W2CMultiform) Then
				fraYearW2C.Visible = False
			End If

			If optW3C.Checked OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W3C) Then
				fraYear.Visible = True
			Else
				fraYear.Visible = False
			End If
		End If
	End Sub
	''' <summary>
	''' Clears the payer list and copies the view model's values to the view. The company text box
	''' is then set to the prompt text of a new PrintTaxForms.
	''' </summary>
	Private Sub CompanyList()
		Dim vm = New PrintTaxForms()
		cboPayer.Items.Clear()
		CopyVmToView()
		txtCompList.Text = vm.SelectPayer
	End Sub
	''' <summary>
	''' Appends to cboTaxForm the forms that match the product named in SoftwareTitle. Items are
	''' appended, not cleared first.
	''' </summary>
	Private Sub GetTaxFormList()
		Dim msg As String
		Try
			' The order of tests matters: a title containing both "ACA" and "LaserLink" gets the
			' ACA list, and any other title gets the TaxRight list.
			If BaseVm.SoftwareTitle.Contains("ACA") Then
				msg = "ACA"
			ElseIf BaseVm.SoftwareTitle.Contains("LaserLink") Then
				msg = "LaserLink"
			Else
				msg = "TaxRight"
			End If

			If msg = "LaserLink" Then
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W2Multiform))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W2SMultiform))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W2CMultiform))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W3C))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099Misc))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099Nec))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099Int))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099B))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099S))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099R))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099DIV))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099C))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099K))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099G))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1098))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form5498))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1098E))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1098T))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form5498Qa))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W2G))

				' The 1094/1095 pairs are added only when the host view model reports that they
				' are available. The B and C pairs are checked separately.
				If _currMdiHostVm.Avail9594B = True Then
					cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1094B))
					cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1095B))
				End If
				If _currMdiHostVm.Avail9594C = True Then
					cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1094C))
					cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1095C))
				End If

			ElseIf msg = "TaxRight" Then
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W2Multiform))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.W2SMultiform))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099Misc))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099Int))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099S))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099R))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099DIV))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099K))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1099G))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1098))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1098E))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1098T))
			ElseIf msg = "ACA" Then
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1094B))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1095B))

				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1094C))
				cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.Form1095C))
			End If
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' Turns the layout options, copy boxes, copy options and stock type on or off together. The
	''' copy options are unchecked in every case, even when enabling.
	''' </summary>
	Private Sub EnabledCopies(ByRef bEnable As Boolean)
		opt2Up.Enabled = bEnable
		opt3Up.Enabled = bEnable
		opt4Horiz.Enabled = bEnable
		opt4Vert.Enabled = bEnable

		chkA.Enabled = bEnable
		chkB.Enabled = bEnable
		chkC.Enabled = bEnable
		chkD.Enabled = bEnable
		chk1.Enabled = bEnable
		chk2.Enabled = bEnable

		optA.Enabled = bEnable
		optB.Enabled = bEnable
		optC.Enabled = bEnable
		optD.Enabled = bEnable
		opt1.Enabled = bEnable
		opt2.Enabled = bEnable

		optA.Checked = False
		optB.Checked = False
		optC.Checked = False
		optD.Checked = False
		opt1.Checked = False
		opt2.Checked = False

		optPreprinted.Enabled = bEnable
		optLaser.Enabled = bEnable
	End Sub
	''' <summary>
	''' Enables or disables copy C. Its check is cleared either way.
	''' </summary>
	Private Sub EnablePayerCopyC(ByRef bEnable As Boolean)
		chkC.Enabled = bEnable
		chkC.Checked = False
	End Sub
	''' <summary>
	''' Enables or disables copy D. Its check is cleared either way.
	''' </summary>
	Private Sub EnablePayerCopyD(ByRef bEnable As Boolean)
		chkD.Enabled = bEnable
		chkD.Checked = False
	End Sub
	Private Sub Display2NdFormAlign()
	End Sub
	''' <summary>
	''' Loads the saved alignment for the chosen form, or for 1096 when that box is checked. Nothing
	''' happens while the prompt text is selected or no alignment is stored.
	''' </summary>
	Private Sub DisplayFormAlignment()
		If cboTaxForm.Text = _vm.SelectTaxForm Then Return
		Dim formType = If(opt1096.Checked, "1096", cboTaxForm.Text)
		If _vm.DisplayAlignment(formType) = String.Empty Then Return
		' Fields are separated by semicolons, field 0 is skipped, and at least four fields are
		' expected. For example, "x;5;-3;0" sets up/down to "5", left/right to "-3" and the
		' second-form alignment to "0".
		Dim alignment = _vm.DisplayAlignment(formType).Split(";"c)
		cboLineUpDown.Text = alignment(1)
		cboLeftRight.Text = alignment(2)
		cboForm2Alignment.Text = alignment(3)
	End Sub
End Class
