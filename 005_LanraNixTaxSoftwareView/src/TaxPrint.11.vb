' Event handlers for a tax printing dialog, one per 1098 or 1099 option button, each resetting the
' dialog's controls to fit that form, plus handlers for the landscape and laser print modes. Each
' form handler follows one sequence: clear the per-form flags, set its own flag, adjust the copy
' and SSN controls, pick a 2-up or 3-up layout, check copy A on preprinted stock, set StrFormLink
' and the chkCalvitro box, then rerun the payer handler. They share the _b flags, StrFormLink and
' cboTaxForm.Text. optLaser_CheckedChanged reads cboTaxForm.Text, so it only sees the 1099-MISC
' and 1099-NEC choices, which set that text.
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.CompilerServices
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums

Partial Friend Class TaxPrint
  Inherits System.Windows.Forms.Form

#Region "1098"
    ''' <summary>
    ''' Sets up the dialog for 1098. It forces 2-up by disabling opt3Up, so the later branch on
    ''' opt1096 only picks the copy set. It keeps Payer Copy C untouched and hides chkSecondForm.
    ''' </summary>
    Private Sub opt98_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt98.CheckedChanged
        ' opt1096 is cleared before anything else, so the Checked branch below runs only if one of
        ' the calls in between checks it again. Otherwise the basic copy set is applied.
        opt1096.CheckState = CheckState.Unchecked
        ' eventSender is read late-bound, so the sender must expose Checked. CheckedChanged also
        ' fires on the button being cleared, and in that case only the opt1096 reset above runs.
        If eventSender.Checked Then
            ' The flags are reset before this form's flag is set, so whatever ResetTaxBoolean does
            ' to the flags cannot overwrite the 1098 flag.
            ResetTaxBoolean()
            _b1098 = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            ' The 1098 handlers call Off1099 here, while the 1099 handlers call Off98. Each family
            ' switches off the other family's controls, and OffW2 is called in both.
            Call Off1099() : Call OffW2()
            Call Frm1099Format()
            ' Enabling opt2Up before checking it lets the check take effect. Disabling opt3Up
            ' stops the user from picking 3-up for this form.
            opt3Up.Enabled = False : opt2Up.Enabled = True : opt2Up.Checked = True
            If opt1096.CheckState = CheckState.Unchecked Then
                ' UnchkCopies runs before BasicCopies, so copy boxes left checked by the previous
                ' form do not carry over. 1098 adds no extra copies.
                Call UnchkCopies() : Call BasicCopies()
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            ' StrFormLink is assigned before the payer handler is replayed, so that handler sees
            ' this form's link value.
            StrFormLink = "1098"
            chkCalvitro.CheckState = CheckState.Checked  'can be E-filed
            ' Calling the payer handler directly reruns its logic for the newly chosen form. The
            ' selected payer has not changed, so no SelectedValueChanged event would fire on its
            ' own.
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            Call FormatAca(False)
            fraPage1094C.Visible = False
            ' Every form handler in this file resets the copy frame to the same height of 145.
            ' Switching between them leaves its size unchanged.
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1098-E"
    ''' <summary>
    ''' Sets up the dialog for 1098-E. Unlike 1098, it picks 3-up inside the opt1096-unchecked
    ''' branch, leaves chkCalvitro unchecked and disables Payer Copy C.
    ''' </summary>
    Private Sub opt98E_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt98E.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1098E = True
            ResetTaxBoolean()
            _b1098E = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off1099() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies()
                ' 3-up is chosen only when opt1096 is unchecked. If the other branch runs, the
                ' 2-up/3-up options keep whatever state the previous form left.
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1098E"
            chkCalvitro.CheckState = CheckState.Unchecked 'not E-filed
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            ' Payer Copy C is turned off here. 1098, 1099-A, 1099-C, 1099-PATR and 1099-S make no
            ' such call, so they inherit its prior state.
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1098-T"
    ''' <summary>
    ''' Sets up the dialog for 1098-T. It matches 1098-E except that chkCalvitro is checked, which
    ''' the existing comments tie to e-filing.
    ''' </summary>
    Private Sub opt98T_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt98T.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1098T = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off1099() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1098T"
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-A"
    ''' <summary>
    ''' Sets up the dialog for 1099-A with the basic copies, 3-up when opt1096 is unchecked, and
    ''' chkCalvitro cleared.
    ''' </summary>
    Private Sub opt99A_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99A.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099A = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            ' From here on the 1099 handlers call Off98 rather than Off1099, switching off the
            ' 1098-family controls.
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099A"
            chkCalvitro.CheckState = CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-B"
    ''' <summary>
    ''' Sets up the dialog for 1099-B. 2-up is forced, extra copies are added to the basic set,
    ''' Payer Copy C is disabled and chkSecondForm is hidden.
    ''' </summary>
    Private Sub opt99B_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99B.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099B = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            opt3Up.Enabled = False : opt2Up.Enabled = True : opt2Up.Checked = True
            If opt1096.CheckState = CheckState.Unchecked Then
                ' ExtraCopies runs after BasicCopies, so the extra set is layered on top of the
                ' basic one. The 1099-B, DIV, G, INT, MISC, NEC and R handlers make this call.
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099B"
            chkCalvitro.CheckState = CheckState.Checked 'can be E-filed
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False 'not effect for the form
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-C"
    ''' <summary>
    ''' Sets up the dialog for 1099-C. It matches 1099-A except that chkCalvitro is checked.
    ''' </summary>
    Private Sub opt99C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99C.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099C = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099C"
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-DIV"
    ''' <summary>
    ''' Sets up the dialog for 1099-DIV, with the same control choices as 1099-B.
    ''' </summary>
    Private Sub opt99DIV_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99DIV.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Div = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            opt3Up.Enabled = False : opt2Up.Enabled = True : opt2Up.Checked = True
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099DIV"
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-G"
    ''' <summary>
    ''' Sets up the dialog for 1099-G. It is the only handler that adds extra copies while choosing
    ''' 3-up, and it clears chkCalvitro.
    ''' </summary>
    Private Sub opt99G_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99G.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099G = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099G"
            chkCalvitro.CheckState = CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)                'for 1099g
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-INT"
    ''' <summary>
    ''' Sets up the dialog for 1099-INT, with the same control choices as 1099-B and 1099-DIV.
    ''' </summary>
    Private Sub opt99INT_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99INT.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Int = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            opt3Up.Enabled = False : opt2Up.Enabled = True : opt2Up.Checked = True
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099INT"
            chkCalvitro.CheckState = CheckState.Checked 'can E-File
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-MISC"
    ''' <summary>
    ''' Sets up the dialog for 1099-MISC. It writes the form's description into cboTaxForm and sets
    ''' StrFormLink early. It also chooses BonusMisc from the current print mode instead of always
    ''' passing False.
    ''' </summary>
    Private Sub opt99MISC_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99MISC.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ' optLaser_CheckedChanged compares cboTaxForm.Text with these same enum descriptions,
            ' so this assignment is what lets a later switch to laser mode recognise 1099-MISC.
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099Misc)
            ResetTaxBoolean()
            _b1099Misc = True
            ' StrFormLink is set before the copy and format calls here, unlike most other
            ' handlers. Any of those calls that read it already see 1099MISC.
            StrFormLink = "1099MISC"
            Call EnabledCopies(True)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            opt3Up.Enabled = False : opt2Up.Enabled = True : opt2Up.Checked = True
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            ' This mirrors the laser handler. BonusMisc gets True only when laser mode is already
            ' selected, so picking 1099-MISC in another mode passes False.
            If optLaser.Checked Then
                Call BonusMisc(True)
            Else
                Call BonusMisc(False)
            End If
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-NEC"
    ''' <summary>
    ''' Sets up the dialog for 1099-NEC. It follows the 1099-MISC pattern, including the cboTaxForm
    ''' text and the laser-dependent BonusMisc, but chooses 3-up instead of 2-up.
    ''' </summary>
    Private Sub opt99Nec_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99NEC.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099Nec)
            ResetTaxBoolean()
            _b1099Nec = True
            StrFormLink = "1099NEC"
            Call EnabledCopies(True)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            If optLaser.Checked Then
                Call BonusMisc(True)
            Else
                Call BonusMisc(False)
            End If
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            Call FormatAca(False)
            fraPage1094C.Visible = False
            Call EnablePayerCopyC(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

#Region "1099-PATR"
    ''' <summary>
    ''' Sets up the dialog for 1099-PATR with basic copies only, 3-up when opt1096 is unchecked, and
    ''' chkCalvitro cleared.
    ''' </summary>
    Private Sub opt99PATR_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99PATR.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Patr = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099PATR"
            chkCalvitro.CheckState = CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub

#End Region

#Region "1099-R"
    ''' <summary>
    ''' Sets up the dialog for 1099-R. 2-up is forced and extra copies are added. It is the only
    ''' handler that leaves chkD and optD enabled and turns Payer Copy C on.
    ''' </summary>
    Private Sub opt99R_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99R.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099R = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            opt2Up.Enabled = True : opt2Up.Checked = True
            opt3Up.Enabled = False
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies() : Call ExtraCopies()
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            ' No chkD/optD disable precedes this line, unlike in the other handlers. Copy D
            ' control is left to EnablePayerCopyD below.
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099R"
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            Call FormatAca(False)
            fraPage1094C.Visible = False

            ' For 1099-R, Payer Copy C is enabled while Copy D is disabled, so it is the only form
            ' here that offers Copy C.
            Call EnablePayerCopyC(True)
            Call EnablePayerCopyD(False)
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reacts to landscape mode being selected. The nested 1095-B/1095-C and copy-box checks lead
    ''' to no action, so the continuation reset is its only effect.
    ''' </summary>
    Private Sub optLandscape_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optLandscape.CheckedChanged
        If eventSender.Checked Then
            If (opt1095B.Checked) OrElse (opt1095C.Checked) Then
                If chkB.CheckState <> CheckState.Checked Then
                    If chkC.CheckState <> CheckState.Checked Then
                        If chkA.CheckState = CheckState.Checked Then
                        End If
                    End If
                End If
            End If
            ' Runs whenever landscape becomes checked, whatever form or copies are selected.
            ' Continuation printing always ends up off in landscape.
            chkContinuation.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Switches the dialog to laser printing. It recalculates the positioning units, disables
    ''' alignment, clears all copies including copy A, and sets the ACA, bonus and instruction
    ''' controls from the form named in cboTaxForm.
    ''' </summary>
    Private Sub optLaser_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optLaser.CheckedChanged
        If eventSender.Checked Then
            ' CalculateTwip runs first, before any copy or format control is touched by the calls
            ' below.
            Call CalculateTwip()
            fraAlign.Enabled = False
            Call UnchkCopies()
            ' Copy A is unchecked and disabled in laser mode. The form handlers check it, so
            ' switching to laser undoes that choice.
            chkA.CheckState = CheckState.Unchecked : chkA.Enabled = False
            optA.Checked = False : optA.Enabled = False
            fraCopy.Enabled = True
            ' The ACA layout is turned on only for 1095-B and 1095-C. Any other form text,
            ' including an empty box, passes False.
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C) Then
                Call FormatAca(True)
            Else
                Call FormatAca(False)
            End If
            If opt1096.CheckState = CheckState.Unchecked Then
                ' BonusMisc is enabled only when opt1096 is unchecked and the form is 1099-MISC or
                ' 1099-NEC. In that case chkD is also hidden, which the non-laser path further
                ' down reverses.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099Misc) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099Nec) Then
                    Call BonusMisc(True) : chkD.Visible = False
                Else
                    Call BonusMisc(False)
                End If
            Else
                Call BonusMisc(False)
            End If

            Call DisplayPrintTotalBox()
            ' chkPrintInstructions starts out following copy B, then the lines below override it.
            ' For a W-2 with B unchecked but C checked, it is first hidden, then shown. For 1094-C
            ' or 1095-A with B checked, it is first shown, then hidden.
            If chkB.CheckState = CheckState.Checked Then
                chkPrintInstructions.Visible = True
            Else
                chkPrintInstructions.Visible = False
            End If
            ' And/Or here evaluate both sides without short-circuit. Each operand is a plain
            ' property read, so the result matches AndAlso/OrElse.
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) And (chkB.CheckState = CheckState.Checked Or chkC.CheckState = CheckState.Checked) Then chkPrintInstructions.Visible = True
            ' These checks come after the W-2 rule, so for 1094-C and 1095-A the instructions box
            ' stays hidden however the copy boxes are set.
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then chkPrintInstructions.Visible = False
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095A) Then chkPrintInstructions.Visible = False

            ' For a W-2, DisplayPrintTotalBox runs again after W2MultiFormFormat, so the total box
            ' reflects the multi-form layout rather than the state from the earlier call.
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) Then
                Call W2MultiFormFormat()
                Call DisplayPrintTotalBox()
            End If

            ' Laser mode always clears and hides the second-form option and the extra-printing
            ' frame before DefaultExtraPrinting restores those settings.
            chkSecondForm.CheckState = CheckState.Unchecked : chkSecondForm.Visible = False
            fraExtraPrinting.Visible = False
            Call DefaultExtraPrinting()
            ' This exit keeps the two lines below from running in laser mode. They run only when
            ' laser is being cleared.
            Exit Sub
        End If
        ' When laser is deselected, bonus printing is turned off and chkD is shown again. This
        ' reverses the MISC/NEC branch above, which hid it.
        Call BonusMisc(False)
        chkD.Visible = True

    End Sub
#End Region

#Region "1099-S"
    ''' <summary>
    ''' Sets up the dialog for 1099-S with basic copies, 3-up when opt1096 is unchecked, and
    ''' chkCalvitro checked. Payer Copy C is left unchanged.
    ''' </summary>
    Private Sub opt99S_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99S.CheckedChanged
        opt1096.CheckState = CheckState.Unchecked
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099S = True
            Call EnabledCopies(True)
            Call BonusMisc(False)
            Call TruncateSsn(True)
            Call Off98() : Call OffW2()
            Call Frm1099Format()
            If opt1096.CheckState = CheckState.Unchecked Then
                Call UnchkCopies() : Call BasicCopies()
                opt3Up.Enabled = True : opt3Up.Checked = True
            ElseIf opt1096.CheckState = CheckState.Checked Then
                Call UnchkCopies()
            End If
            chkD.Enabled = False : optD.Enabled = False
            chkA.CheckState = CheckState.Checked : optA.Checked = True : optPreprinted.Checked = True
            StrFormLink = "1099S"
            chkCalvitro.CheckState = CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            Call FormatAca(False)
            fraPage1094C.Visible = False
            fraCopy.Height = 145
            Exit Sub
        End If
    End Sub
#End Region

End Class
