' Refreshes the two recipient lists on the print form for the IRS form chosen in cboTaxForm.
' CollectingRecipients reads the corrected, filing-method and top-position settings from the
' form's controls into locals. It then passes them, with the filer Id and the sort and search
' text, to the view model that matches the selected form. That view model fills lstPayees and
' lstPrinted directly, but only when the form's availability flag on _currMdiHostVm is set; an
' unavailable form, or the _vm.SelectTaxForm text, clears the lists instead. Afterwards the lists
' are deselected, the message label is reset, and the item counts decide between RecordFoundUi and
' NoRecordFoundUi.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Class TaxPrint
    Inherits Form

    ''' <summary>
    ''' Rebuilds both lists from scratch on each call; the control values are copied into locals
    ''' first, so every branch receives the same snapshot of the options.
    ''' </summary>
    Public Sub CollectingRecipients()
        ' Only the 1094-C branch assigns Errors; for every other form, and when 1094-C is
        ' unavailable, it stays String.Empty, which affects the empty-list check at the end.
        Dim Errors As String = String.Empty
        Dim bIsCorrectedChecked As Boolean
        Dim filingMethod As Integer
        Dim blnOptLeftFrameTopIsChecked As Boolean
        ' When no filer is loaded nothing happens: the lists keep their current contents and
        ' neither record-found routine runs.
        If _currFilerVm IsNot Nothing Then

            ' DataSource is released before Items.Clear because WinForms does not allow Items to
            ' be modified while a ListBox is data-bound; reversing these steps would throw if a
            ' data source had been set earlier.
            lstPayees.DataSource = Nothing
            lstPrinted.DataSource = Nothing

            lstPayees.Items.Clear()
            lstPrinted.Items.Clear()

            ' bIsCorrectedChecked mirrors chkCorrected.Checked; it is passed to every populate
            ' call except the W-2, W-3, W-2C and W-3C ones.
            If chkCorrected.Checked Then
                bIsCorrectedChecked = True
            ElseIf Not chkCorrected.Checked Then
                bIsCorrectedChecked = False
            End If
            ' When fra96Info is hidden, the filing method is fixed at 2 instead of being read
            ' through GetFillingMethod, so the view models always receive a value.
            If fra96Info.Visible = True Then
                filingMethod = GetFillingMethod()
            Else
                filingMethod = 2
            End If
            ' The top-position flag is passed as the last argument to every populate call below.
            If optTop.Checked = True Then
                blnOptLeftFrameTopIsChecked = True
            Else
                blnOptLeftFrameTopIsChecked = False
            End If
            ' Text equal to _vm.SelectTaxForm skips every form branch and falls to the Else that
            ' clears the lists. Each form below is tested with its own If rather than ElseIf, so
            ' every comparison against the enum descriptions runs on each call.
            If cboTaxForm.Text <> _vm.SelectTaxForm Then

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1098) Then
                    ' Pattern for the standard forms: the host's availability flag for the form
                    ' chooses between filling both lists through that form's view model and
                    ' clearing them with ClearOutListBox. The arguments are the filer Id, the two
                    ' lists, the selected form text, sort text, search text, corrected flag,
                    ' filing method and top flag.
                    If _currMdiHostVm.Avail1098 Then
                        _vm1098.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1098E) Then
                    If _currMdiHostVm.Avail1098E Then
                        _vm1098E.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1098T) Then
                    If _currMdiHostVm.Avail1098T Then
                        _vm1098T.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099A) Then
                    If _currMdiHostVm.Avail1099A Then
                        _vm1099A.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099B) Then
                    If _currMdiHostVm.Avail1099B Then
                        _vm1099B.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If

                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099C) Then
                    If _currMdiHostVm.Avail1099C Then
                        _vm1099C.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099DIV) Then
                    If _currMdiHostVm.Avail1099Div Then
                        _vm1099Div.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099G) Then
                    If _currMdiHostVm.Avail1099G Then
                        _vm1099G.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If

                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099INT) Then
                    If _currMdiHostVm.Avail1099Int Then
                        _vm1099Int.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099MISC) Then
                    If _currMdiHostVm.Avail1099Misc Then
                        _vm1099Misc.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099NEC) Then
                    If _currMdiHostVm.Avail1099Nec Then
                        _vm1099Nec.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099PATR) Then
                    If _currMdiHostVm.Avail1099Patr Then
                        _vm1099Patr.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099R) Then
                    If _currMdiHostVm.Avail1099R Then
                        _vm1099R.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()


                    End If

                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1099S) Then
                    If _currMdiHostVm.Avail1099S Then
                        _vm1099S.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()


                    End If
                End If


                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2G) Then
                    If _currMdiHostVm.AvailW2g Then
                        _vmW2G.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()

                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form5498) Then
                    If _currMdiHostVm.Avail5498 Then
                        _vm5498.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If
                End If
                ' W-2 uses the same call as the standard forms but without the corrected flag.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2) Then
                    If _currMdiHostVm.AvailW2 Then
                        _vmw2.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If
                End If

                ' W-3 is gated by the W-2 flag AvailW2 and passes the cboState text in place of
                ' the corrected flag.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW3) Then
                    If _currMdiHostVm.AvailW2 Then
                        _vmw3.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, cboState.Text, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If
                End If
                ' W-2C passes the cboYearW2C text in place of the corrected flag.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2C) Then
                    If _currMdiHostVm.AvailW2c Then
                        _vmw2C.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, cboYearW2C.Text, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If
                End If
                ' W-3C shares the AvailW2c gate with W-2C, and passes the cboYear text (not
                ' cboYearW2C) followed by the cboState3C text.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW3C) Then
                    If _currMdiHostVm.AvailW2c Then
                        _vmw3C.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, cboYear.Text, cboState3C.Text, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If
                End If

                ' 1095-B and 1094-B share the Avail9594B flag; 1095-C and 1094-C share Avail9594C.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1095B) Then
                    If _currMdiHostVm.Avail9594B Then
                        ' Only an Unchecked continuation box selects normal printing; both Checked
                        ' and Indeterminate route to PopulateRecipientsForContinuation, which
                        ' takes the same arguments.
                        If chkContinuation.CheckState = CheckState.Unchecked Then
                            _vm1095B.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                        Else
                            _vm1095B.PopulateRecipientsForContinuation(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                        End If
                    Else
                        ClearOutListBox()
                    End If
                End If

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1095C) Then
                    If _currMdiHostVm.Avail9594C Then
                        If chkContinuation.CheckState = CheckState.Unchecked Then
                            ' 1095-C also passes optPortrait.Checked, placed ahead of the
                            ' corrected flag, in both the normal and the continuation call.
                            _vm1095C.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, optPortrait.Checked, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                        Else
                            _vm1095C.PopulateRecipientsForContinuation(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, optPortrait.Checked, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                        End If
                    Else
                        ClearOutListBox()
                    End If
                End If

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094B) Then
                    If _currMdiHostVm.Avail9594B Then
                        _vm1094B.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094C) Then
                    If _currMdiHostVm.Avail9594C Then
                        ' 1094-C is the only call whose return value is kept; that string is
                        ' compared with the literal "Nothing" in the empty-list check below.
                        Errors = _vm1094C.PopulateRecipientsForPrinting(_CurrFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, bIsCorrectedChecked, filingMethod, blnOptLeftFrameTopIsChecked)
                    Else
                        ClearOutListBox()
                    End If

                End If


            Else
                ' Reached only when the combo text equals _vm.SelectTaxForm.
                ClearOutListBox()
            End If
            ' Selection is cleared on both lists after populating, so no row starts out selected,
            ' and Refresh repaints the lists with their new contents.
            lstPayees.SelectedIndex = -1
            lstPrinted.SelectedIndex = -1
            lstPayees.Refresh()
            lstPrinted.Refresh()
            ' The message label is reset before either record-found routine runs, so text from an
            ' earlier call does not remain.
            lblMessage.Text = String.Empty
            ' A no-record UI applies only when both lists are empty; a single row in either list
            ' leads to RecordFoundUi.
            If lstPayees.Items.Count = 0 AndAlso lstPrinted.Items.Count = 0 Then
                ' Every form other than 1094-C shows the no-record UI as soon as both lists are
                ' empty.
                If cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.Form1094C) Then
                    NoRecordFoundUi()
                Else
                    If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form1094C) Then
                        ' For 1094-C, the no-record UI appears when corrected is off, or when it
                        ' is on and Errors equals the text "Nothing". Any other Errors value,
                        ' including String.Empty when 1094-C was unavailable, leaves both routines
                        ' uncalled and lblMessage empty. Example: corrected on, lists empty,
                        ' Errors = "Nothing" gives NoRecordFoundUi; Errors = "" gives no call.
                        If bIsCorrectedChecked = False Then
                            NoRecordFoundUi()
                        Else
                            ' "Nothing" here is a string literal, not the VB Nothing keyword; in a
                            ' VB string comparison a Nothing return is treated as an empty string,
                            ' so it does not match.
                            If bIsCorrectedChecked = True AndAlso Errors = "Nothing" Then
                                NoRecordFoundUi()
                            End If
                        End If
                    End If
                End If
            Else
                ' Any item in either list, including rows filled by the continuation call, selects
                ' RecordFoundUi, whatever the form or the Errors value.
                RecordFoundUi()
            End If
        End If
    End Sub

End Class
