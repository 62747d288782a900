' Members IrsForm1094Cuc calls that the first commit lacks: the resets, ClearLine23 and the Line 16 phone mask.
Partial Class IrsForm1094Cuc

    ''' <summary>Clears Parts I-IV and the Corrected box; the next save writes a new row unless FillData loads one.</summary>
    Private Sub ResetTaxData()
        ResetTaxDataForCorrection()
        IsCorrected.Checked = False
        Vm.Id = 0
    End Sub

    ''' <summary>As ResetTaxData, but the Corrected box and the loaded row stay, so the correction replaces it.</summary>
    Private Sub ResetTaxDataForCorrection()
        For Each t In {FContactFirstName, FContactMI, FContactLastName, FContactSuffix, PName, PEIN, PStreet, PCity, PState, PPostal,
                       PContactFirstName, PContactMI, PContactLastName, PContactSuffix, PPhone, TotalALE, ContactTitle}
            t.Text = String.Empty
        Next
        For Each c In {IsAuthoritative, IsALEYes, IsALENo, IsQualifying, IsReserved, Is4980h, Is98percent}
            c.Checked = False
        Next
        For Each m In {"All", "Jan", "Feb", "Mar", "Apr", "May", "June", "July", "Aug", "Sep", "Oct", "Nov", "Dec"}
            Controls.Find(m & "ALEmemberCount", True)(0).Text = String.Empty
            Controls.Find(m & "Section4980hCount", True)(0).Text = String.Empty
            For Each box In {"EssentialOfferYes", "EssentialOfferNo", "AggregatedGroup"}
                CType(Controls.Find(m & box, True)(0), CheckBox).Checked = False
            Next
        Next
        For line = 36 To 65
            Controls.Find("Name" & line, True)(0).Text = String.Empty
            Controls.Find("EIN" & line, True)(0).Text = String.Empty
        Next
    End Sub

    ''' <summary>A month's aggregated-group box clears Line 23's (all 12 months), as AllAggregatedGroup clears the months.</summary>
    Private Sub ClearLine23()
        AllAggregatedGroup.Checked = False
    End Sub

    Private Sub PPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles PPhone.KeyDown
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>Formats the typed digits as (555) 123-4567, the form Save accepts, as IrsForm1096Uc.txtPhone_TextChanged.</summary>
    Private Sub PPhone_TextChanged(sender As Object, e As EventArgs) Handles PPhone.TextChanged
        BChange = True
        If _changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text) Then Return
        If (sender.text.length = 1 And sender.text.StartsWith("(") = False) Then
            sender.text = "(" + sender.text
            sender.SelectionStart = Len(sender.Text)
        End If
        If (sender.text.length = 4 And Len(sender.text) - Len(Replace(sender.text, ")", "")) = 0) Then
            sender.text = sender.text + ") "
            sender.SelectionStart = Len(sender.Text)
        End If
        If (sender.text.length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0) Then
            sender.text = sender.text + "-"
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

End Class
