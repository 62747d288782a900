' Keyboard and click handlers for a user control that edits an IRS Form 1094-C transmittal. Most
' handlers filter typed characters by setting e.Handled, so only digits, or digits and hyphens in
' the EIN boxes, reach numeric fields; the EIN boxes also insert a hyphen after the second
' character. Other handlers show modal guidance messages, keep the all-year and per-month
' aggregated-group boxes from being checked together, and set the postal-code length limit from
' the selected country. State shared with the rest of the class includes _changeCode, which gates
' the EIN handlers, the BChange edit flag, and Vm, which the correction toggle reads to reload
' filer data through FillData.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1094Cuc
    Inherits UserControl

    ''' <summary>
    ''' One handler serves EIN63 and EIN36 through EIN62; sender is late-bound, so Text and
    ''' SelectionStart are resolved at run time on whichever box raised the event.
    ''' </summary>
    Private Sub EIN63_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EIN63.KeyPress,
        EIN36.KeyPress, EIN37.KeyPress, EIN38.KeyPress, EIN39.KeyPress, EIN40.KeyPress, EIN41.KeyPress, EIN42.KeyPress, EIN43.KeyPress, EIN44.KeyPress, EIN45.KeyPress, EIN46.KeyPress, EIN47.KeyPress, EIN48.KeyPress, EIN49.KeyPress, EIN50.KeyPress, EIN51.KeyPress, EIN52.KeyPress, EIN53.KeyPress, EIN54.KeyPress, EIN55.KeyPress, EIN56.KeyPress, EIN57.KeyPress, EIN58.KeyPress, EIN59.KeyPress, EIN60.KeyPress, EIN61.KeyPress, EIN62.KeyPress
        ' When _changeCode equals Keys.Back, neither the character filter nor the hyphen insertion
        ' runs.
        If _changeCode <> Keys.Back Then
            ' Char.IsNumber also accepts non-ASCII numeric characters, not only 0 to 9.
            If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If
            ' The dash count is the length lost by removing every "-"; for "12" it is 2 - 2 = 0,
            ' so a hyphen is added when a third non-dash, non-backspace key arrives.
            If CBool(sender.text.Length = 2 And
                ((Len(sender.text) - Len(Replace(sender.text, "-", ""))) = 0)) _
                And Not e.KeyChar = ChrW(Keys.Back) _
                And Not e.KeyChar = "-"c Then
                sender.text += "-"
                ' KeyPress fires before the character is inserted, so moving the caret to the end
                ' places it after the new hyphen: typing "3" into "12" gives "12-3".
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter and hyphen rule as the shared EIN handler, for EIN64 alone.
    ''' </summary>
    Private Sub EIN64_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EIN64.KeyPress
        If _changeCode <> Keys.Back Then
            If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If
            If CBool(sender.text.Length = 2 And
                ((Len(sender.text) - Len(Replace(sender.text, "-", ""))) = 0)) _
                And Not e.KeyChar = ChrW(Keys.Back) _
                And Not e.KeyChar = "-"c Then
                sender.text += "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter and hyphen rule as the shared EIN handler, for EIN65 alone.
    ''' </summary>
    Private Sub EIN65_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EIN65.KeyPress
        If _changeCode <> Keys.Back Then
            If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If

            If CBool(sender.text.Length = 2 And
                ((Len(sender.text) - Len(Replace(sender.text, "-", ""))) = 0)) _
                And Not e.KeyChar = ChrW(Keys.Back) _
                And Not e.KeyChar = "-"c Then
                sender.text += "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The two warnings show one after the other, and only when the click leaves the box checked;
    ''' unchecking shows nothing.
    ''' </summary>
    Private Sub IsAuthoritative_Click(sender As Object, e As EventArgs) Handles IsAuthoritative.Click
        If IsAuthoritative.Checked = True Then
            MsgBox("You have marked this 1094-C transmittal form as the 'Authoritative Transmittal.' On Part II, Line 20 you must include the total number of 1095-C forms you will be submitting on behalf of the ALE, even if submitted at a later date with a separate transmittal." & vbCrLf & " " & vbCrLf & "You must also make sure that when submitting subsequent 1094-C transmittal forms that you do not mark any others as the 'Authoritative transmittal'.", MsgBoxStyle.ApplicationModal, "Authoritative Transmittal Warning")
            MsgBox("You must complete Parts II, III, and IV to the extent applicable." & vbCrLf & "Otherwise, if you leave Box 19 blank, leave Parts II, III, and IV blank.", MsgBoxStyle.ApplicationModal, "Authoritative Transmittal Warning")
        End If
    End Sub

    ''' <summary>
    ''' Upper-casing runs only when focus leaves the box, so lower-case text stays visible while
    ''' typing.
    ''' </summary>
    Private Sub PState_Leave(sender As Object, e As EventArgs) Handles PState.Leave
        PState.Text = UCase(PState.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        MsgBox("A single, consolidated transmittal return (Form 1094-C) must be filed for every ALE.  If multiple returns are filed, one must be comprehensive and must be identified as the authoritative transmittal statement for the ALE." & vbCrLf & " " & vbCrLf & "If only one 1094-C is being filed, it should be marked as the authoritative transmittal on line 19, Part I.", MsgBoxStyle.ApplicationModal, "What is an Authoritative Transmittal?")

    End Sub


    ''' <summary>
    ''' Only digits and backspace are accepted, so parentheses, spaces and hyphens cannot be typed
    ''' into the phone number.
    ''' </summary>
    Private Sub PPhone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PPhone.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This digit-only rule also covers TotalALE, PEIN and PPostal; unlike the EIN boxes, PEIN gets
    ''' no automatic hyphen.
    ''' </summary>
    Private Sub AllALEmemberCount_KeyPress_1(sender As Object, e As KeyPressEventArgs) _
        Handles AllALEmemberCount.KeyPress, JanALEmemberCount.KeyPress, FebALEmemberCount.KeyPress, MarALEmemberCount.KeyPress, AprALEmemberCount.KeyPress, MayALEmemberCount.KeyPress, JuneALEmemberCount.KeyPress, JulyALEmemberCount.KeyPress, AugALEmemberCount.KeyPress, SepALEmemberCount.KeyPress, OctALEmemberCount.KeyPress, NovALEmemberCount.KeyPress, DecALEmemberCount.KeyPress, TotalALE.KeyPress, PEIN.KeyPress, PPostal.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' April and May are not in this list; their identical rule lives in separate handlers further
    ''' down.
    ''' </summary>
    Private Sub AllSection4980hCount_KeyPress_1(sender As Object, e As KeyPressEventArgs) _
        Handles AllSection4980hCount.KeyPress, JanSection4980hCount.KeyPress, FebSection4980hCount.KeyPress, MarSection4980hCount.KeyPress, JuneSection4980hCount.KeyPress, JulySection4980hCount.KeyPress, AugSection4980hCount.KeyPress, SepSection4980hCount.KeyPress, OctSection4980hCount.KeyPress, NovSection4980hCount.KeyPress, DecSection4980hCount.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Wired to Click, not CheckedChanged, so ClearLine23 runs on every user click of a month box,
    ''' whether it checks or unchecks it.
    ''' </summary>
    Private Sub JanAggregatedGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles JanAggregatedGroup.Click, FebAggregatedGroup.Click, MarAggregatedGroup.Click,
                AprAggregatedGroup.Click, MayAggregatedGroup.Click, JuneAggregatedGroup.Click,
                JulyAggregatedGroup.Click, AugAggregatedGroup.Click, SepAggregatedGroup.Click,
                OctAggregatedGroup.Click, NovAggregatedGroup.Click, DecAggregatedGroup.Click

        ClearLine23()

        If CBool(sender.Checked) Then
            sender.Checked = True
        Else
            sender.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Every month box is cleared whether this click checked or unchecked the all-year box. Setting
    ''' Checked in code raises no Click event, so these assignments do not trigger the month handler
    ''' or its ClearLine23 call.
    ''' </summary>
    Private Sub AllAggregatedGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AllAggregatedGroup.Click
        JanAggregatedGroup.Checked = False
        FebAggregatedGroup.Checked = False
        MarAggregatedGroup.Checked = False
        AprAggregatedGroup.Checked = False
        MayAggregatedGroup.Checked = False
        JuneAggregatedGroup.Checked = False
        JulyAggregatedGroup.Checked = False
        AugAggregatedGroup.Checked = False
        SepAggregatedGroup.Checked = False
        OctAggregatedGroup.Checked = False
        NovAggregatedGroup.Checked = False
        DecAggregatedGroup.Checked = False

        If AllAggregatedGroup.Checked Then
            AllAggregatedGroup.Checked = True
        Else
            AllAggregatedGroup.Checked = False
        End If
    End Sub

    Private Sub cboCountry_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCountry.SelectedValueChanged
        ' ToUpper makes the match case-insensitive; any other country text, including empty, gets
        ' the 15-character limit. MaxLength limits only typed input and does not trim text already
        ' in the box.
        If cboCountry.Text.ToUpper() = "UNITED STATES" Then
            PPostal.MaxLength = 10
        Else
            PPostal.MaxLength = 15
        End If
    End Sub

    Private Sub AprSection4980hCount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AprSection4980hCount.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub MaySection4980hCount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MaySection4980hCount.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Neither this handler nor the check-box one has a Handles clause, so BChange is raised only
    ''' for controls attached to them with AddHandler.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)

        BChange = True

    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)

        BChange = True

    End Sub
    ''' <summary>
    ''' Checking the box resets the tax data for a correction. Unchecking it reloads the saved filer
    ''' data, then forces the box back to Unchecked.
    ''' </summary>
    Private Sub IsCorrected_Click(sender As Object, e As EventArgs) Handles IsCorrected.Click

        If IsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            ' With an empty or missing filer Id, no reload happens, but the box still ends
            ' unchecked.
            If Not String.IsNullOrEmpty(Vm.CurrRecipientVm.ParentFilerVm.Id) Then
                FillData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            End If
            IsCorrected.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

    End Sub

    ''' <summary>
    ''' Every typed character, including the backspace character, is discarded, so the count can
    ''' only be changed from code.
    ''' </summary>
    Private Sub TotalFormCount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TotalFormCount.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Delete raises no KeyPress, so it has to be blocked here in KeyDown.
    ''' </summary>
    Private Sub TotalFormCount_KeyDown(sender As Object, e As KeyEventArgs) Handles TotalFormCount.KeyDown
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The instruction file path is the executable's folder, then Vm.StrFolder, then the
        ' Vm.F1095CInstuction file name, joined with backslashes.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1095CInstuction)
        Me.Cursor = Cursors.Default
    End Sub

End Class
