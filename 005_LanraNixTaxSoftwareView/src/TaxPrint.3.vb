' Event handlers of the tax print form keep its option controls in step and reload tax data when a
' selection changes. State and year selections call retrieval methods on _vmw3 and _vmw3C and then
' refill the W-3 data or the W-3C state labels; year changes re-run the sort handler so the list
' reloads. The copy checkboxes enforce allowed combinations for W-2 multi-up layouts and switch
' SSN truncation through TruncateSsn. Because setting one box's CheckState raises that box's own
' handler, one click can cascade through several handlers. Several combo boxes reject all typing,
' and the align button stores offsets and then recomputes the layout.
Option Strict Off
Option Explicit On

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region " Fields "

#End Region

#Region " Constants "

#End Region

#Region " Controls "

#End Region

#Region " Public Method "

    Private Sub cboState_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
    Handles cboState.SelectedIndexChanged

        CollectingRecipients()

        ' Scans the W-3 state table for the row whose Id matches the selected value. If nothing is
        ' selected or no row matches, txtStateId keeps its previous text.
        For Each dtrow As DataRow In ViewModel.PrintTaxW3.DtTaxStates.Rows
            If Not cboState.SelectedValue Is Nothing AndAlso dtrow("Id").ToString() = cboState.SelectedValue.ToString() Then
                txtStateId.Text = dtrow("StateId").ToString()
            End If
        Next

        ' A two-letter state code such as "CA" loads the states and that state's data. Blank or
        ' longer text falls back to company-wide tax data. Either path then refills the W-3
        ' fields.
        If cboState.Text <> "X" AndAlso cboState.Text.Length = 2 Then
            _vmw3.RetrieveTaxStates(txtCompID.Text, GetFillingMethod())
            _vmw3.RetrieveTaxDataByState(txtCompID.Text, cboState.Text, txtStateId.Text, GetFillingMethod())
        Else
            _vmw3.RetrieveTaxData(txtCompID.Text, GetFillingMethod())
        End If
        FillTaxDataW3()
    End Sub

    ''' <summary>
    ''' Gets the list of states associated with this company for the w2C form in the selected year.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboState3c_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
    Handles cboState3C.SelectedIndexChanged

        ' Nothing happens unless _changeflag is set, so the labels and the recipient list stay as
        ' they are while the flag is off.
        If _changeflag Then
            For Each dtrow As DataRow In ViewModel.PrintTaxW3C.DtTaxStates.Rows
                ' With Option Strict Off, this compares the two Object values at run time rather
                ' than as strings, unlike the ToString comparison in the W-3 handler.
                If dtrow("Id") = cboState3C.SelectedValue Then
                    lblStateCorrect.Text = dtrow("StateCodeCorrect").ToString()
                    lblStateIdCorrect.Text = dtrow("StateIdCorrect").ToString()
                    lblStateReported.Text = dtrow("StateCode").ToString()
                    lblStateIdReported.Text = dtrow("StateId").ToString()
                End If
            Next

            CollectingRecipients()
        End If
    End Sub

    ''' <summary>
    ''' KeyAscii is always 0, so every keystroke becomes a null character and is marked handled. The
    ''' combo box can then change only by picking from its list.
    ''' </summary>
    Private Sub cboState_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles cboState.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks typing as in cboState_KeyPress.
    ''' </summary>
    Private Sub cboState3C_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles cboState3C.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks typing as in cboState_KeyPress.
    ''' </summary>
    Private Sub cboTaxForm_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles cboTaxForm.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboYear_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
    Handles cboYear.SelectedIndexChanged

        ' A blank year skips the reload, so the state list and its visibility stay as before.
        If Trim(cboYear.Text) <> "" Then
            _vmw3C.RetrieveTaxStates(txtCompID.Text, GetFillingMethod(), cboYear.Text)
            LoadStatesW3C()
            ' The W-3C state combo is shown only when the selected year has at least one state.
            If cboState3C.Items.Count > 0 Then
                cboState3C.Visible = True
            Else
                cboState3C.Visible = False
            End If
            cboSort_SelectedIndexChanged(cboSort, New EventArgs())
        End If

    End Sub

    ''' <summary>
    ''' Blocks typing as in cboState_KeyPress.
    ''' </summary>
    Private Sub cboYear_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles cboYear.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboYearW2C_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
    Handles cboYearW2C.SelectedIndexChanged

        ' Reuses the sort handler so the list reloads for the newly chosen W-2C year.
        cboSort_SelectedIndexChanged(cboSort, New EventArgs())

    End Sub

    ''' <summary>
    ''' Blocks typing as in cboState_KeyPress.
    ''' </summary>
    Private Sub cboYearW2C_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles cboYearW2C.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub chk2_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chk2.CheckStateChanged
        ' For a W-2 in a 3-up or 4-up layout, checking copy 2 forces copy A off and copies B and C
        ' on. Each of these assignments raises the target box's own handler.
        If chk2.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chkC.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If

        ' Copy 2 and chkB2 are exclusive, so checking copy 2 clears chkB2 for every form type.
        If chk2.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        DisplayExtendPrinting()
    End Sub

    Private Sub chkA_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkA.CheckStateChanged
        ' In W-2 multi-up layouts, copy A is exclusive with B, C and 2. Checking A clears those
        ' three.
        If chkA.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chk2.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            End If
        End If

        ' Unchecking A in the same layouts checks B, C and 2, so either A or the other three are
        ' always selected.
        If chkA.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chkC.CheckState = System.Windows.Forms.CheckState.Checked
                    chk2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If
        DisplayExtendPrinting()
    End Sub

    Private Sub chkB_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkB.CheckStateChanged
        ' Only the listed form types change SSN truncation from this box. For any other form, the
        ' box only adjusts W-2 copies and the extra printing display.
        If opt1095B.Checked OrElse opt1095C.Checked OrElse opt98.Checked OrElse opt98E.Checked OrElse opt98T.Checked OrElse opt99A.Checked OrElse
            opt99B.Checked OrElse opt99C.Checked OrElse opt99CAP.Checked OrElse opt99DIV.Checked OrElse opt99G.Checked OrElse
            opt99INT.Checked OrElse opt99LTC.Checked OrElse opt99MISC.Checked OrElse opt99NEC.Checked OrElse opt99OID.Checked OrElse opt99PATR.Checked OrElse
            opt99Q.Checked OrElse opt99S.Checked OrElse opt5498.Checked OrElse opt5498ESA.Checked OrElse opt5498MSA.Checked OrElse
            opt3921.Checked OrElse
            opt3922.Checked OrElse opt99R.Checked OrElse optW2G.Checked OrElse
            opt99MSA.Checked OrElse optW2.Checked Then 'Added opt99MSA
            ' Checking copy B truncates the SSN for all listed forms.
            If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then
                TruncateSsn(True)
            Else
                ' For listed forms other than 1099-R, 1099-LTC and W-2, unchecking copy B removes
                ' truncation at once.
                If Not opt99R.Checked AndAlso Not opt99LTC.Checked AndAlso Not optW2.Checked Then
                    TruncateSsn(False)
                Else
                    If opt99R.Checked AndAlso opt99LTC.Checked AndAlso optW2.Checked Then

                    Else
                        ' For the remaining forms, truncation stays on while copy C is still
                        ' checked, because chkC_CheckStateChanged truncates on C as well.
                        If chkC.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                            TruncateSsn(False)
                        End If
                    End If
                End If
            End If
        End If

        ' Setting chkB to Checked inside its own handler does not re-raise the event, since
        ' CheckState only raises it when the value changes.
        If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chkC.CheckState = System.Windows.Forms.CheckState.Checked
                    chk2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If
        DisplayExtendPrinting()
    End Sub

    Private Sub chkB2_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkB2.CheckStateChanged
        ' chkB2 is exclusive with A, BB, B, D, 2 and Total, and it truncates the SSN. Unchecking
        ' it removes truncation whatever B or C show.
        If chkB2.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkBB.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkD.CheckState = System.Windows.Forms.CheckState.Unchecked
            chk2.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            TruncateSsn(True)
        Else
            TruncateSsn(False)
        End If
    End Sub

    Private Sub chkBB_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkBB.CheckStateChanged
        ' Checking chkBB clears A, B, B2 and Total and also hides the totals box.
        If chkBB.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.Visible = False
        End If
    End Sub

    Private Sub chkC_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkC.CheckStateChanged
        If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then
            If optW2.Checked Then
                If opt3Up.Checked OrElse opt4Horiz.Checked OrElse opt4Vert.Checked Then
                    chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chkB.CheckState = System.Windows.Forms.CheckState.Checked
                    chk2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            End If
        End If

        ' Copy C truncates for 1099-R, 1099-LTC, W-2G and W-2. Unchecking C removes truncation
        ' only when B is also clear, so either box keeps truncation on.
        If opt99R.Checked OrElse opt99LTC.Checked OrElse optW2G.Checked OrElse optW2.Checked Then
            If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then
                TruncateSsn(True)
            Else
                'XPR2016000710
                'If box B is not checked either, the ssn is not truncated
                If chkB.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                    TruncateSsn(False)
                End If
            End If
        End If
        DisplayExtendPrinting()
    End Sub

    Private Sub chkContinuation_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkContinuation.CheckStateChanged
        TruncateSsn(False)
        ' The final truncation state follows copy B.
        If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then
            TruncateSsn(True)
        Else
            TruncateSsn(False)
        End If

        ' Re-runs the payer handler so the recipient data reloads with the new continuation
        ' setting.
        cboPayer_SelectedIndexChanged(cboPayer, New System.EventArgs())

    End Sub

    Private Sub chkCorrected_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkCorrected.CheckStateChanged
        ' chkCalvitro is cleared before the payer data is reloaded for the corrected or original
        ' mode.
        chkCalvitro.CheckState = System.Windows.Forms.CheckState.Unchecked
        cboPayer_SelectedIndexChanged(cboPayer, New EventArgs())

        ' Only the 1096 frame caption changes here, and only when Corrected is checked.
        If opt1096.Checked AndAlso chkCorrected.Checked Then
            fra96Info.Text = Corrected1096Frame
        End If
    End Sub

    Private Sub chkSecondForm_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkSecondForm.CheckStateChanged

    End Sub

    Private Sub chkTotal_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTotal.CheckStateChanged

        ' Printing totals clears the second form and print instructions and disables extra
        ' printing. The extra printing choice resets to its first entry only when the combo has a
        ' data source, since setting SelectedIndex on an empty list would throw.
        If chkTotal.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkSecondForm.CheckState = System.Windows.Forms.CheckState.Unchecked
            If cboExtraPrinting.DataSource IsNot Nothing Then cboExtraPrinting.SelectedIndex = 0
            fraExtraPrinting.Enabled = False
            chkPrintInstructions.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            fraExtraPrinting.Enabled = True
        End If

    End Sub

    Private Sub cmdAlign_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdAlign.Click

        Dim taxFormId As String
        ' A 1096 is chosen by its option button rather than the tax form combo, so its alignment
        ' is stored under the fixed id "1096".
        If opt1096.Checked Then
            taxFormId = "1096"
        Else
            taxFormId = cboTaxForm.Text
        End If

        '-- Update alignment twips to database.
        Call _vm.UpdateAlignment(taxFormId, cboLineUpDown.Text, cboLeftRight.Text, cboForm2Alignment.Text)

        '-- Reset layout
        Call CalculateTwip()

    End Sub

#End Region

End Class
