' Fills the tutorial form's rich-text step boxes with instruction text and bolds the on-screen
' terms in each one by finding the phrase with InStr and setting the selection font over it. The
' label click handlers open help pages through WebApiCall.OpenSite, using URLs from Vm. The ACA
' variant of a page is chosen when BaseVm.SoftwareTitle contains "ACA". Both tab controls hide the
' shared cmdNext button when their selected index is 4. The click handlers on the step boxes move
' the caret back to the start of the text.
Imports LanraNix.TaxSoftware.ViewModel

Partial Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Formats the boxes on the print-forms tutorial page. Each box follows the same pattern: set
	''' Text, select each key phrase and bold it, then collapse the selection to offset 0.
	''' </summary>
	Private Sub DisplayStep4()
		' Holds each target box in turn, so one With block pattern can be reused for every box
		' below.
		Dim msg1 As RichTextBox

		msg1 = msgPrint_1
		With msg1
			.Text = "Select Print Forms from the menu bar and Print Tax Forms from the drop-down list to open " &
			   "the print screen."
			' InStr is 1-based and SelectionStart is 0-based, so 1 is subtracted. For example,
			' "Select " is 7 characters, so InStr returns 8 and the selection starts at 7. If a
			' phrase is missing after the text is edited, InStr returns 0 and SelectionStart
			' becomes -1, which the control rejects with an ArgumentOutOfRangeException.
			.SelectionStart = InStr(.Text, "Print Forms") - 1
			.SelectionLength = Len("Print Forms")
			' Builds the bold font from the control's own Font, so the family and size stay the
			' same and only the style changes.
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			' The search phrase has a trailing space, so the space after "Print Tax Forms" is
			' bolded too.
			.SelectionStart = InStr(.Text, "Print Tax Forms ") - 1
			.SelectionLength = Len("Print Tax Forms ")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			' Collapses the selection to the start, so no text is left highlighted after
			' formatting.
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		msg1 = msgPrint_2
		With msg1
			.Text = "Select the payer/company for which you want to print forms from the Payer/Company drop-down."
			' The text also contains a lowercase "payer/company" earlier. Under binary comparison,
			' the default for Option Compare, InStr skips it and matches the capitalised drop-down
			' name instead.
			.SelectionStart = InStr(.Text, "Payer/Company") - 1
			.SelectionLength = Len("Payer/Company")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

		msg1 = msgPrint_3
		With msg1
			.Text = "Select the tax form you want to print from the Tax Form drop-down on the right."
			' Under binary comparison, the earlier lowercase "tax form" is skipped, so only the
			' drop-down name "Tax Form" is bolded.
			.SelectionStart = InStr(.Text, "Tax Form") - 1
			.SelectionLength = Len("Tax Form")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

		msg1 = msgPrint_7
		With msg1
			.Text = "Make adjustments for margins of pre-printed forms, if necessary, and click Set Alignment " &
				"to save the alignment setting for that form."
			.SelectionStart = InStr(.Text, "Set Alignment") - 1
			.SelectionLength = Len("Set Alignment")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

		msg1 = msgPrint_8
		With msg1
			.Text = "Select the recipients/payees from the Recipients/Payees without Forms Printed window, or " &
				"you can click Select All to choose the entire recipient/payee list."
			' The earlier lowercase "recipients/payees" does not match under binary comparison, so
			' the bold lands on the window name.
			.SelectionStart = InStr(.Text, "Recipients/Payees without Forms Printed") - 1
			.SelectionLength = Len("Recipients/Payees without Forms Printed")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

		msg1 = msgPrint_9
		With msg1
			.Text = "Click Print to print the form (with new alignments) or View to preview on screen."
			' InStr finds only the first occurrence of a phrase. "Print" first occurs at "Click
			' Print": "Click " is 6 characters, so InStr returns 7 and the selection starts at 6.
			' The lowercase "print" later in the text is not bolded.
			.SelectionStart = InStr(.Text, "View") - 1
			.SelectionLength = Len("View")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			.SelectionStart = InStr(.Text, "Print") - 1
			.SelectionLength = Len("Print")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

		msg1 = msgPrint_10
		With msg1
			.Text = "Note: W-3 and 1096 forms can only be printed after all recipients of the related tax form " &
				"have been printed, for the selected payer."
			' The form names in this note are set in red as well as bold. The word "Note:" keeps
			' the regular style here, unlike the ACA note.
			.SelectionStart = InStr(.Text, "W-3") - 1
			.SelectionLength = Len("W-3")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)
			.SelectionColor = System.Drawing.Color.Red

			.SelectionStart = InStr(.Text, "1096") - 1
			.SelectionLength = Len("1096")
			.SelectionFont = New Drawing.Font(msg1.Font, FontStyle.Bold)
			.SelectionColor = Color.Red

			.SelectionStart = 0
			.SelectionLength = 0
		End With

	End Sub
	''' <summary>
	''' Opens the create-employee or create-recipient page, depending on the software title.
	''' </summary>
	Private Sub lblEmployee_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblEmployee.Click
		Call HowToCreateForm()
	End Sub
	''' <summary>
	''' All four support-step labels lead to the same support site.
	''' </summary>
	Private Sub lblSupportStep1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblSupportStep1.Click
		Call SupportWebSite()
	End Sub
	Private Sub lblSupportStep2_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblSupportStep2.Click
		Call SupportWebSite()
	End Sub
	Private Sub lblSupportStep3_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblSupportStep3.Click
		Call SupportWebSite()
	End Sub
	Private Sub lblSupportStep4_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblSupportStep4.Click
		Call SupportWebSite()
	End Sub
	Private Sub lblVideo_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblVideo.Click
		Call HowToUse()
	End Sub
	''' <summary>
	''' Moves the caret back to the start when a step box is clicked. The same one-line handler is
	''' repeated for each msg and msgPrint box.
	''' </summary>
	Private Sub msg1_1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg1_1.Click
		msg1_1.SelectionStart = 0
	End Sub
	Private Sub msg1_2_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg1_2.Click
		msg1_2.SelectionStart = 0
	End Sub
	Private Sub msg1_3_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg1_3.Click
		msg1_3.SelectionStart = 0
	End Sub
	Private Sub msg1_4_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg1_4.Click
		msg1_4.SelectionStart = 0
	End Sub
	Private Sub msg2_1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg2_1.Click
		msg2_1.SelectionStart = 0
	End Sub
	Private Sub msg2_2_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg2_2.Click
		msg2_2.SelectionStart = 0
	End Sub
	Private Sub msg2_3_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg2_3.Click
		msg2_3.SelectionStart = 0
	End Sub
	Private Sub msg3_1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg3_1.Click
		msg3_1.SelectionStart = 0
	End Sub
	Private Sub msg3_2_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg3_2.Click
		msg3_2.SelectionStart = 0
	End Sub
	Private Sub msg3_3_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg3_3.Click
		msg3_3.SelectionStart = 0
	End Sub
	Private Sub msg3_4_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg3_4.Click
		msg3_4.SelectionStart = 0
	End Sub
	Private Sub msg3_5_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msg3_5.Click
		msg3_5.SelectionStart = 0
	End Sub
	Private Sub msgPrint_1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_1.Click
		msgPrint_1.SelectionStart = 0
	End Sub
	Private Sub msgPrint_10_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_10.Click
		msgPrint_10.SelectionStart = 0
	End Sub
	Private Sub msgPrint_2_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_2.Click
		msgPrint_2.SelectionStart = 0
	End Sub
	Private Sub msgPrint_3_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_3.Click
		msgPrint_3.SelectionStart = 0
	End Sub
	Private Sub msgPrint_4_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_4.Click
		msgPrint_4.SelectionStart = 0
	End Sub
	Private Sub msgPrint_5_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_5.Click
		msgPrint_5.SelectionStart = 0
	End Sub
	Private Sub msgPrint_6_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_6.Click
		msgPrint_6.SelectionStart = 0
	End Sub
	Private Sub msgPrint_7_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_7.Click
		msgPrint_7.SelectionStart = 0
	End Sub
	Private Sub msgPrint_8_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_8.Click
		msgPrint_8.SelectionStart = 0
	End Sub
	Private Sub msgPrint_9_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles msgPrint_9.Click
		msgPrint_9.SelectionStart = 0
	End Sub
	Private Sub tabTutorial_SelectedIndexChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles tabTutorial.SelectedIndexChanged
		' Index 4 is the fifth tab page. The Next button is hidden only there and shown for every
		' other index. TabACAguide's handler sets the same button, so whichever tab control
		' changed last decides whether it is visible.
		If tabTutorial.SelectedIndex = 4 Then
			cmdNext.Visible = False
		Else
			cmdNext.Visible = True
		End If
	End Sub
	''' <summary>
	''' Sets active tab in Tutorial form to given index.
	''' </summary>
	''' <param name="index">tab to select</param>
	Public Sub TabSelection(index As Integer)
		' An index outside the TabPages collection makes the indexer throw instead of leaving the
		' current tab selected.
		Me.tabTutorial.SelectedTab = tabTutorial.TabPages(index)
	End Sub
	Private Sub frmTutorial_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim isInvokerequired = Me.InvokeRequired
	End Sub
	Private Sub SupportWebSite()
		' The support URL comes from Vm.SupportSite and is not changed for ACA titles.
		Call WebApiCall.OpenSite(Vm.SupportSite)
	End Sub
	Private Sub HowToUse()
		Dim uri As String
		' String.Contains is an ordinal, case-sensitive check, so a title containing "aca" in
		' lowercase takes the non-ACA branch. A Nothing title would raise a NullReferenceException
		' here.
		If BaseVm.SoftwareTitle.Contains("ACA") Then
			uri = Vm.HowToUseAca
		Else
			uri = Vm.HowToUseSoftware
		End If
		Call WebApiCall.OpenSite(uri)
	End Sub
	Private Sub HowToCreateForm()
		Dim uri As String
		' Uses the same ACA test as HowToUse. ACA titles get the create-employee page and all
		' other titles get the create-recipient page.
		If BaseVm.SoftwareTitle.Contains("ACA") Then
			uri = Vm.CreateEmployee
		Else
			uri = Vm.CreateRecipient
		End If
		Call WebApiCall.OpenSite(uri)
	End Sub
	Private Sub lblVideo_MouseHover(sender As Object, e As System.EventArgs) Handles lblVideo.MouseHover
		' Changes the cursor for the whole form, not just the label. MouseHover fires only after
		' the pointer rests on the label, and MouseLeave restores the default cursor.
		Me.Cursor = Cursors.Hand
	End Sub
	Private Sub lblVideo_MouseLeave(sender As Object, e As System.EventArgs) Handles lblVideo.MouseLeave
		Me.Cursor = Cursors.Default
	End Sub
	''' <summary>
	''' The ACA labels reuse the same three navigation helpers as the non-ACA labels.
	''' </summary>
	Private Sub lbSupportACAstep4_Click(sender As System.Object, e As System.EventArgs) Handles lbSupportACAstep4.Click
		Call SupportWebSite()
	End Sub
	Private Sub lbVideoACA_Click(sender As System.Object, e As System.EventArgs) Handles lbVideoACA.Click
		Call HowToUse()
	End Sub
	Private Sub lbSupportACA_Click(sender As Object, e As EventArgs) Handles lbSupportACA.Click
		Call SupportWebSite()
	End Sub
	Private Sub lbSupportACAstep1_Click(sender As System.Object, e As System.EventArgs) Handles lbSupportACAstep1.Click
		Call SupportWebSite()
	End Sub
	Private Sub lbSupportACAstep2_Click(sender As System.Object, e As System.EventArgs) Handles lbSupportACAstep2.Click
		Call SupportWebSite()
	End Sub
	Private Sub lbSupportACAstep3_Click(sender As System.Object, e As System.EventArgs) Handles lbSupportACAstep3.Click
		Call SupportWebSite()
	End Sub
	Private Sub lbEmployeeACA_Click(sender As System.Object, e As System.EventArgs) Handles lbEmployeeACA.Click
		Call HowToCreateForm()
	End Sub
	''' <summary>
	''' Fills and formats the four boxes for ACA step 1, the company setup. The message strings are
	''' built first and then applied with the same select-and-bold pattern used in DisplayStep4.
	''' </summary>
	Private Sub DisplayAca1()
		Dim msg1, msg2, msg3, msg4 As String

		'Step 1 
		msg1 = "Select Companies & Employees from the menu bar, then select Manage Companies & Employees from the drop-down list."

		msg2 = "Click Add New Company."
		msg3 = "Enter your company information then click Save to save your company information or " &
				"Save & Add Another to enter a new Company."
		' The message is built in two parts, and the first part ends with a space so the joined
		' sentence reads "create employees".
		msg4 = "Once you have created all your companies, select which company for which you need to create "
		msg4 = msg4 & "employees from the Company list."

		With msgACA1_1
			.Text = msg1
			.SelectionStart = InStr(.Text, "Companies & Employees") - 1
			.SelectionLength = Len("Companies & Employees")
			.SelectionFont = New Drawing.Font(msgACA1_1.Font, FontStyle.Bold)
			.SelectionStart = InStr(.Text, "Manage Companies & Employees") - 1
			.SelectionLength = Len("Manage Companies & Employees")
			.SelectionFont = New Drawing.Font(msgACA1_1.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA1_2
			.Text = msg2
			.SelectionStart = InStr(.Text, "Add New Company") - 1
			.SelectionLength = Len("Add New Company")
			.SelectionFont = New Drawing.Font(msgACA1_2.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA1_3
			.Text = msg3
			' The first "Save" match is "click Save". The lowercase "save" does not match under
			' binary comparison, and "Save & Add Another" is found by a separate search below.
			.SelectionStart = InStr(.Text, "Save") - 1
			.SelectionLength = Len("Save")
			.SelectionFont = New Drawing.Font(msgACA1_3.Font, FontStyle.Bold)
			.SelectionStart = InStr(.Text, "Save & Add Another") - 1
			.SelectionLength = Len("Save & Add Another")
			.SelectionFont = New Drawing.Font(msgACA1_3.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA1_4
			.Text = msg4
			' The trailing space makes the bold cover "Company " before "list". The lowercase
			' "company" earlier in the text is skipped under binary comparison.
			.SelectionStart = InStr(.Text, "Company ") - 1
			.SelectionLength = Len("Company ")
			.SelectionFont = New Drawing.Font(msgACA1_4.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

	End Sub
	''' <summary>
	''' Formats the three boxes for ACA step 2, the employee entry. Each box bolds one button label,
	''' and the second box bolds two.
	''' </summary>
	Private Sub DisplayAca2()
		Dim msg1, msg2, msg3 As String

		'Step 2 
		msg1 = "To enter employees manually, select an employer then click Add Employees Manually."
		msg2 = "Enter your employee information and click Save to save your employee information or "
		msg2 = msg2 & "Save & Add Another to create another employee for this company."
		msg3 = "Once you're finished adding all employees, click Start Filing."


		With msgACA2_1
			.Text = msg1
			.SelectionStart = InStr(.Text, "Add Employees Manually") - 1
			.SelectionLength = Len("Add Employees Manually")
			.SelectionFont = New Drawing.Font(msgACA2_1.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With


		With msgACA2_2
			.Text = msg2
			.SelectionStart = InStr(.Text, "Save") - 1
			.SelectionLength = Len("Save")
			.SelectionFont = New Drawing.Font(msgACA2_2.Font, FontStyle.Bold)
			.SelectionStart = InStr(.Text, "Save & Add Another") - 1
			.SelectionLength = Len("Save & Add Another")
			.SelectionFont = New Drawing.Font(msgACA2_2.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With


		With msgACA2_3
			.Text = msg3
			.SelectionStart = InStr(.Text, "Start Filing") - 1
			.SelectionLength = Len("Start Filing")
			.SelectionFont = New Drawing.Font(msgACA2_3.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

	End Sub
	''' <summary>
	''' Formats the five boxes for ACA step 3, form creation. Each bolded phrase is the first
	''' case-sensitive match in its text.
	''' </summary>
	Private Sub DisplayAca3()
		Dim msg1, msg2, msg3, msg4, msg5 As String

		'Step 3 
		msg1 = "Select Forms from the menu bar, then select the form you are filing."
		msg2 = "Select a Company from the drop-down menu to auto-populate the company's information onto the form."
		msg3 = "Below the heading Employees (forms not ready to file), click on the name of the employee for which "
		msg3 = msg3 & "you are creating a form. The employee's information will auto-populate in the form."
		msg4 = "Enter data into form and click Save."
		msg5 = "Click New to create a new form or X to close the window."

		With msgACA3_1
			.Text = msg1
			' "Forms" first appears as the menu name. The later lowercase "form" does not match.
			.SelectionStart = InStr(.Text, "Forms") - 1
			.SelectionLength = Len("Forms")
			.SelectionFont = New Drawing.Font(msgACA3_1.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA3_2
			.Text = msg2
			.SelectionStart = InStr(.Text, "Company") - 1
			.SelectionLength = Len("Company")
			.SelectionFont = New Drawing.Font(msgACA3_2.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA3_3
			.Text = msg3
			' The whole heading, including the parenthesised part, is matched and bolded as one
			' phrase.
			.SelectionStart = InStr(.Text, "Employees (forms not ready to file)") - 1
			.SelectionLength = Len("Employees (forms not ready to file)")
			.SelectionFont = New Drawing.Font(msgACA3_3.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA3_4
			.Text = msg4
			.SelectionStart = InStr(.Text, "Save") - 1
			.SelectionLength = Len("Save")
			.SelectionFont = New Drawing.Font(msgACA3_4.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA3_5
			.Text = msg5
			' "New" is bolded before "X". The two phrases do not overlap, so the order of the two
			' bold steps does not change the result.
			.SelectionStart = InStr(.Text, "New") - 1
			.SelectionLength = Len("New")
			.SelectionFont = New Drawing.Font(msgACA3_5.Font, FontStyle.Bold)

			' The only capital X in the text is the close-button reference, so a one-letter search
			' is enough here.
			.SelectionStart = InStr(.Text, "X") - 1
			.SelectionLength = Len("X")
			.SelectionFont = New Drawing.Font(msgACA3_5.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

	End Sub
	''' <summary>
	''' Formats the ACA printing page. The messages are not mapped one-to-one by number: msg4 goes
	''' to msgACA4_5, msg5 to msgACA4_6 and msg6 to msgACA4_7, and this method sets no text on
	''' msgACA4_4.
	''' </summary>
	Private Sub DisplayAca4()
		Dim msg1, msg2, msg3, msg4, msg5, msg6, msgNote As String

		'ACA Tab4 - Step 1 
		msg1 = "Select Print Forms from the menu bar."
		msg2 = "Select the company for which you want to print forms from the Company drop-down."
		msg3 = "Select the form you want to print from the Forms drop-down."
		msg4 = "Make adjustments for margins of pre-printed forms, if necessary, and click Save to save the " &
			   "alignment setting for that form."
		msg5 = "Select the employees from the Employees available to print window, or you can click Select " &
			   "All to choose the entire employee list."
		msg6 = "Click Print to print the form (with new alignments) or View to preview on screen."
		msgNote = "Note: 1094 forms can only be printed after all employees of the related tax form have been " &
				  "printed, for the selected company."


		With msgACA4_1
			.Text = msg1
			.SelectionStart = InStr(.Text, "Print Forms") - 1
			.SelectionLength = Len("Print Forms")
			.SelectionFont = New Drawing.Font(msgACA4_1.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA4_2
			.Text = msg2
			' The lowercase "company" earlier in the text does not match under binary comparison,
			' so the drop-down name "Company" is bolded.
			.SelectionStart = InStr(.Text, "Company") - 1
			.SelectionLength = Len("Company")
			.SelectionFont = New Drawing.Font(msgACA4_2.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA4_3
			.Text = msg3
			' In "the form you want", the lowercase "form " cannot match "Forms", so the bold
			' lands on the drop-down name.
			.SelectionStart = InStr(.Text, "Forms") - 1
			.SelectionLength = Len("Forms")
			.SelectionFont = New Drawing.Font(msgACA4_3.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With


		With msgACA4_5
			.Text = msg4
			.SelectionStart = InStr(.Text, "Save") - 1
			.SelectionLength = Len("Save")
			.SelectionFont = New Drawing.Font(msgACA4_5.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA4_6
			.Text = msg5
			' The lowercase "employees" earlier in the text is skipped, and the window name is
			' bolded in full.
			.SelectionStart = InStr(.Text, "Employees available to print") - 1
			.SelectionLength = Len("Employees available to print")
			.SelectionFont = New Drawing.Font(msgACA4_6.Font, FontStyle.Bold)
			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA4_7
			.Text = msg6
			' As in msgPrint_9, the first capital "Print" is the button in "Click Print", so the
			' lowercase "print" later is left plain.
			.SelectionStart = InStr(.Text, "View") - 1
			.SelectionLength = Len("View")
			.SelectionFont = New Drawing.Font(msgACA4_7.Font, FontStyle.Bold)

			.SelectionStart = InStr(.Text, "Print") - 1
			.SelectionLength = Len("Print")
			.SelectionFont = New Drawing.Font(msgACA4_7.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

		With msgACA4_Note
			.Text = msgNote
			' This note bolds "Note:" and the form number but does not set a colour, unlike the
			' red W-3 and 1096 in msgPrint_10.
			.SelectionStart = InStr(.Text, "Note:") - 1
			.SelectionLength = Len("Note:")
			.SelectionFont = New Drawing.Font(msgACA4_Note.Font, FontStyle.Bold)

			.SelectionStart = InStr(.Text, "1094") - 1
			.SelectionLength = Len("1094")
			.SelectionFont = New Drawing.Font(msgACA4_Note.Font, FontStyle.Bold)

			.SelectionStart = 0
			.SelectionLength = 0
		End With

	End Sub
	Private Sub TabACAguide_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabACAguide.SelectedIndexChanged
		' A Static local is initialised only on the first call, from the index at that moment, and
		' then keeps its value between calls.
		Static lastTab As Integer = TabACAguide.SelectedIndex
		' As with tabTutorial, index 4 hides the shared Next button and every other index shows
		' it.
		If TabACAguide.SelectedIndex = 4 Then
			cmdNext.Visible = False
		Else
			cmdNext.Visible = True
		End If
		lastTab = TabACAguide.SelectedIndex
	End Sub
End Class
