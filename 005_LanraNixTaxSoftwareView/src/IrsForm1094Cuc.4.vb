' Copies what the user entered on this form into the view model Vm, storing it in two shapes: one
' scalar property per field, and month-indexed lists. CopyViewToVm is the entry point. It fills
' the filer and provider fields, the Part III all-months and per-month fields, the thirty Name/EIN
' rows numbered 36 to 65 and several fixed flags. As its last step it calls CopyDataToList, which
' rebuilds the lists from the same controls, so both shapes reflect one snapshot of the form.
' Yes/No radio pairs become True, False or Nothing, and a single checkbox becomes True or False.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.WinForm.SupportClasses
Imports LanraNix.Utilities.View.WinForms
Imports DevExpress.XtraPrinting

Partial Public Class IrsForm1094Cuc
    Inherits UserControl

#Region "Helper Method"
    ''' <summary>
    ''' Replaces every list on Vm with a new instance, so nothing from an earlier call survives.
    ''' Each list is filled by Insert at indexes 0, 1, 2 and so on in order. On a list whose Count
    ''' equals the index, this behaves like Add. Inserting at an index above Count throws
    ''' ArgumentOutOfRangeException, so the order of these calls must stay ascending. Index 0 is
    ''' January and index 11 is December in all five monthly lists.
    ''' </summary>
    Private Sub CopyDataToList()
        Vm.CheckEssentialList = New List(Of Boolean)
        Vm.CheckEssentialList.Insert(0, JanEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(1, FebEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(2, MarEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(3, AprEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(4, MayEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(5, JuneEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(6, JulyEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(7, AugEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(8, SepEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(9, OctEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(10, NovEssentialOfferYes.Checked)
        Vm.CheckEssentialList.Insert(11, DecEssentialOfferYes.Checked)

        ' Stored as a second list of the No buttons rather than folded into one nullable value.
        ' When both entries for a month are False, neither button was chosen, which CopyViewToVm
        ' expresses as Nothing.
        Vm.CheckEssentialListNo = New List(Of Boolean)
        Vm.CheckEssentialListNo.Insert(0, JanEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(1, FebEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(2, MarEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(3, AprEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(4, MayEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(5, JuneEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(6, JulyEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(7, AugEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(8, SepEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(9, OctEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(10, NovEssentialOfferNo.Checked)
        Vm.CheckEssentialListNo.Insert(11, DecEssentialOfferNo.Checked)

        ' Per-month state of the aggregated-group checkboxes, using the same January-to-December
        ' indexing as the two lists above.
        Vm.CheckGroupList = New List(Of Boolean)
        Vm.CheckGroupList.Insert(0, JanAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(1, FebAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(2, MarAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(3, AprAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(4, MayAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(5, JuneAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(6, JulyAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(7, AugAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(8, SepAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(9, OctAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(10, NovAggregatedGroup.Checked)
        Vm.CheckGroupList.Insert(11, DecAggregatedGroup.Checked)

        ' The month texts go into this list and the Section 4980H list below untrimmed.
        ' CopyViewToVm trims the same controls for its P3 properties, so the two forms can differ
        ' by surrounding whitespace.
        Vm.TotalALEList = New List(Of String)
        Vm.TotalALEList.Insert(0, JanALEmemberCount.Text)
        Vm.TotalALEList.Insert(1, FebALEmemberCount.Text)
        Vm.TotalALEList.Insert(2, MarALEmemberCount.Text)
        Vm.TotalALEList.Insert(3, AprALEmemberCount.Text)
        Vm.TotalALEList.Insert(4, MayALEmemberCount.Text)
        Vm.TotalALEList.Insert(5, JuneALEmemberCount.Text)
        Vm.TotalALEList.Insert(6, JulyALEmemberCount.Text)
        Vm.TotalALEList.Insert(7, AugALEmemberCount.Text)
        Vm.TotalALEList.Insert(8, SepALEmemberCount.Text)
        Vm.TotalALEList.Insert(9, OctALEmemberCount.Text)
        Vm.TotalALEList.Insert(10, NovALEmemberCount.Text)
        Vm.TotalALEList.Insert(11, DecALEmemberCount.Text)

        Vm.Section4980HList = New List(Of String)
        Vm.Section4980HList.Insert(0, JanSection4980hCount.Text)
        Vm.Section4980HList.Insert(1, FebSection4980hCount.Text)
        Vm.Section4980HList.Insert(2, MarSection4980hCount.Text)
        Vm.Section4980HList.Insert(3, AprSection4980hCount.Text)
        Vm.Section4980HList.Insert(4, MaySection4980hCount.Text)
        Vm.Section4980HList.Insert(5, JuneSection4980hCount.Text)
        Vm.Section4980HList.Insert(6, JulySection4980hCount.Text)
        Vm.Section4980HList.Insert(7, AugSection4980hCount.Text)
        Vm.Section4980HList.Insert(8, SepSection4980hCount.Text)
        Vm.Section4980HList.Insert(9, OctSection4980hCount.Text)
        Vm.Section4980HList.Insert(10, NovSection4980hCount.Text)
        Vm.Section4980HList.Insert(11, DecSection4980hCount.Text)
        Vm.ALENameList = New List(Of String)
        Dim ALENAME As New TextBox
        ' Maps loop index i to the control named "Name" plus (i + 36): i = 0 finds Name36 and i =
        ' 29 finds Name65, so list index 0 corresponds to row 36. Controls.Find with True searches
        ' nested containers too. If no control has that name, FirstOrDefault yields Nothing and
        ' reading Text throws. CType throws if the match is not a TextBox.
        For i As Integer = 0 To 29
            ALENAME = CType(Controls.Find("Name" & (i + 36), True).FirstOrDefault, System.Windows.Forms.TextBox)
            ' Names are trimmed here, matching the Name36 to Name65 scalars set in CopyViewToVm.
            Vm.ALENameList.Insert(i, ALENAME.Text.Trim)
        Next

        Vm.ALEEINList = New List(Of String)
        Dim ALEEIN As New TextBox
        ' Same i + 36 naming as the name loop, so ALENameList(i) and ALEEINList(i) describe the
        ' same row.
        For i As Integer = 0 To 29
            ALEEIN = CType(Controls.Find("EIN" & (i + 36), True).FirstOrDefault, System.Windows.Forms.TextBox)
            ' Unlike the Ein36 to Ein65 scalars, which are trimmed, the EIN text is stored here as
            ' typed.
            Vm.ALEEINList.Insert(i, ALEEIN.Text)
        Next

    End Sub


    ''' <summary>
    ''' Reads only this control's inputs and writes only to Vm, so it can be called whenever Vm must
    ''' catch up with the screen. Text fields are trimmed apart from TotalFormCount. Several
    ''' properties are set to constants rather than read from controls.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.FilerContactFirstName = FContactFirstName.Text.Trim
        Vm.FilerContactMid = FContactMI.Text.Trim
        Vm.FilerContactLastName = FContactLastName.Text.Trim
        Vm.FilerContactSuffix = FContactSuffix.Text.Trim
        ' Vm.Postal holds only the trimmed postal code. ProviderPostal below holds the
        ' country-qualified form of the same value.
        Vm.Postal = PPostal.Text.Trim
        Vm.ProviderName = PName.Text.Trim
        Vm.ProviderEin = PEIN.Text.Trim
        Vm.ProviderStreet = PStreet.Text.Trim
        Vm.ProviderCity = PCity.Text.Trim
        Vm.ProviderState = PState.Text.Trim
        Vm.Country = cboCountry.SelectedValue
        ' Combines the selected country value and the trimmed postal code with a pipe. For
        ' example, a country value of "US" and " 12345 " give "US|12345", while a blank or
        ' whitespace-only postal code gives "". IIf evaluates both branches before choosing, so
        ' the concatenation runs even when the empty string is returned.
        Vm.ProviderPostal = IIf(String.IsNullOrEmpty(PPostal.Text.Trim), "", cboCountry.SelectedValue + "|" + PPostal.Text.Trim)
        Vm.ProviderContactFirstName = PContactFirstName.Text.Trim
        Vm.ProviderContactMidname = PContactMI.Text.Trim
        Vm.ProviderContactLastName = PContactLastName.Text.Trim
        Vm.ProviderContactSuffix = PContactSuffix.Text.Trim
        Vm.ProviderPhone = PPhone.Text.Trim
        ' Copied without Trim, unlike the surrounding text fields.
        Vm.TotalFormCount = TotalFormCount.Text
        If IsAuthoritative.Checked Then
            Vm.IsAuthoritative = True
        Else
            Vm.IsAuthoritative = False
        End If
        Vm.TotalFormForALE = TotalALE.Text.Trim
        ' Three outcomes: Yes gives True, No gives False, and neither gives Nothing. Nothing
        ' leaves the property null if it is a nullable Boolean, or False if it is a plain Boolean.
        If IsALEYes.Checked Then
            Vm.IsMemberALEgroup = True
        ElseIf IsALENo.Checked Then
            Vm.IsMemberALEgroup = False
        Else
            Vm.IsMemberALEgroup = Nothing
        End If
        If IsQualifying.Checked Then
            Vm.IsQualifyingOffer = True
        Else
            Vm.IsQualifyingOffer = False
        End If
        ' Both flags are always written as False here, whatever the form shows.
        Vm.IsReserved = False
        Vm.IsSection4980H = False
        If Is98percent.Checked Then
            Vm.Is98Percent = True
        Else
            Vm.Is98Percent = False
        End If
        Vm.ContactTitle = ContactTitle.Text.Trim


        ' All-months row of Part III, using the same tri-state Yes/No/neither mapping as the
        ' member-of-group question.
        If AllEssentialOfferYes.Checked Then
            Vm.P3AllMonthsEssentitalOffer = True
        ElseIf AllEssentialOfferNo.Checked Then
            Vm.P3AllMonthsEssentitalOffer = False
        Else
            Vm.P3AllMonthsEssentitalOffer = Nothing
        End If
        Vm.P3AllMonthsSection4980HCount = AllSection4980hCount.Text.Trim
        Vm.P3AllMonthsALEmemberCount = AllALEmemberCount.Text.Trim
        ' A single checkbox, so this value is only ever True or False, never Nothing.
        If AllAggregatedGroup.Checked Then
            Vm.P3AllMonthsAggregatedGroup = True
        Else
            Vm.P3AllMonthsAggregatedGroup = False
        End If

        ' Each month repeats this block: a tri-state offer value, two trimmed count texts, and a
        ' checkbox for the aggregated group. The same month's Yes/No buttons and aggregated-group
        ' checkbox are read again by CopyDataToList into the lists.
        If JanEssentialOfferYes.Checked Then
            Vm.P3JanEssentitalOffer = True
        ElseIf JanEssentialOfferNo.Checked Then
            Vm.P3JanEssentitalOffer = False
        Else
            Vm.P3JanEssentitalOffer = Nothing
        End If
        Vm.P3JanSection4980HCount = JanSection4980hCount.Text.Trim
        Vm.P3JanALEmemberCount = JanALEmemberCount.Text.Trim
        If JanAggregatedGroup.Checked Then
            Vm.P3JanAggregatedGroup = True
        Else
            Vm.P3JanAggregatedGroup = False
        End If

        If FebEssentialOfferYes.Checked Then
            Vm.P3FebEssentitalOffer = True
        ElseIf FebEssentialOfferNo.Checked Then
            Vm.P3FebEssentitalOffer = False
        Else
            Vm.P3FebEssentitalOffer = Nothing
        End If
        Vm.P3FebSection4980HCount = FebSection4980hCount.Text.Trim
        Vm.P3FebALEmemberCount = FebALEmemberCount.Text.Trim
        If FebAggregatedGroup.Checked Then
            Vm.P3FebAggregatedGroup = True
        Else
            Vm.P3FebAggregatedGroup = False
        End If


        If MarEssentialOfferYes.Checked Then
            Vm.P3MarEssentitalOffer = True
        ElseIf MarEssentialOfferNo.Checked Then
            Vm.P3MarEssentitalOffer = False
        Else
            Vm.P3MarEssentitalOffer = Nothing
        End If
        Vm.P3MarSection4980HCount = MarSection4980hCount.Text.Trim
        Vm.P3MarALEmemberCount = MarALEmemberCount.Text.Trim
        If MarAggregatedGroup.Checked Then
            Vm.P3MarAggregatedGroup = True
        Else
            Vm.P3MarAggregatedGroup = False
        End If

        ' April controls feed properties spelled P3April rather than P3Apr.
        If AprEssentialOfferYes.Checked Then
            Vm.P3AprilEssentitalOffer = True
        ElseIf AprEssentialOfferNo.Checked Then
            Vm.P3AprilEssentitalOffer = False
        Else
            Vm.P3AprilEssentitalOffer = Nothing
        End If
        Vm.P3AprilSection4980HCount = AprSection4980hCount.Text.Trim
        Vm.P3AprilALEmemberCount = AprALEmemberCount.Text.Trim
        If AprAggregatedGroup.Checked Then
            Vm.P3AprilAggregatedGroup = True
        Else
            Vm.P3AprilAggregatedGroup = False
        End If

        If MayEssentialOfferYes.Checked Then
            Vm.P3MayEssentitalOffer = True
        ElseIf MayEssentialOfferNo.Checked Then
            Vm.P3MayEssentitalOffer = False
        Else
            Vm.P3MayEssentitalOffer = Nothing
        End If
        Vm.P3MaySection4980HCount = MaySection4980hCount.Text.Trim
        Vm.P3MayALEmemberCount = MayALEmemberCount.Text.Trim
        If MayAggregatedGroup.Checked Then
            Vm.P3MayAggregatedGroup = True
        Else
            Vm.P3MayAggregatedGroup = False
        End If

        If JuneEssentialOfferYes.Checked Then
            Vm.P3JuneEssentitalOffer = True
        ElseIf JuneEssentialOfferNo.Checked Then
            Vm.P3JuneEssentitalOffer = False
        Else
            Vm.P3JuneEssentitalOffer = Nothing
        End If
        Vm.P3JuneSection4980HCount = JuneSection4980hCount.Text.Trim
        Vm.P3JuneALEmemberCount = JuneALEmemberCount.Text.Trim
        If JuneAggregatedGroup.Checked Then
            Vm.P3JuneAggregatedGroup = True
        Else
            Vm.P3JuneAggregatedGroup = False
        End If

        If JulyEssentialOfferYes.Checked Then
            Vm.P3JulyEssentitalOffer = True
        ElseIf JulyEssentialOfferNo.Checked Then
            Vm.P3JulyEssentitalOffer = False
        Else
            Vm.P3JulyEssentitalOffer = Nothing
        End If
        Vm.P3JulySection4980HCount = JulySection4980hCount.Text.Trim
        Vm.P3JulyALEmemberCount = JulyALEmemberCount.Text.Trim
        If JulyAggregatedGroup.Checked Then
            Vm.P3JulyAggregatedGroup = True
        Else
            Vm.P3JulyAggregatedGroup = False
        End If

        If AugEssentialOfferYes.Checked Then
            Vm.P3AugEssentitalOffer = True
        ElseIf AugEssentialOfferNo.Checked Then
            Vm.P3AugEssentitalOffer = False
        Else
            Vm.P3AugEssentitalOffer = Nothing
        End If
        Vm.P3AugSection4980HCount = AugSection4980hCount.Text.Trim
        Vm.P3AugALEmemberCount = AugALEmemberCount.Text.Trim
        If AugAggregatedGroup.Checked Then
            Vm.P3AugAggregatedGroup = True
        Else
            Vm.P3AugAggregatedGroup = False
        End If

        If SepEssentialOfferYes.Checked Then
            Vm.P3SepEssentitalOffer = True
        ElseIf SepEssentialOfferNo.Checked Then
            Vm.P3SepEssentitalOffer = False
        Else
            Vm.P3SepEssentitalOffer = Nothing
        End If
        Vm.P3SepSection4980HCount = SepSection4980hCount.Text.Trim
        Vm.P3SepALEmemberCount = SepALEmemberCount.Text.Trim
        If SepAggregatedGroup.Checked Then
            Vm.P3SepAggregatedGroup = True
        Else
            Vm.P3SepAggregatedGroup = False
        End If

        ' October controls write to the properties named P3Otc, so searches for the October fields
        ' must use that spelling.
        If OctEssentialOfferYes.Checked Then
            Vm.P3OtcEssentitalOffer = True
        ElseIf OctEssentialOfferNo.Checked Then
            Vm.P3OtcEssentitalOffer = False
        Else
            Vm.P3OtcEssentitalOffer = Nothing
        End If
        Vm.P3OtcSection4980HCount = OctSection4980hCount.Text.Trim
        Vm.P3OtcALEmemberCount = OctALEmemberCount.Text.Trim
        If OctAggregatedGroup.Checked Then
            Vm.P3OtcAggregatedGroup = True
        Else
            Vm.P3OtcAggregatedGroup = False
        End If

        If NovEssentialOfferYes.Checked Then
            Vm.P3NovEssentitalOffer = True
        ElseIf NovEssentialOfferNo.Checked Then
            Vm.P3NovEssentitalOffer = False
        Else
            Vm.P3NovEssentitalOffer = Nothing
        End If
        Vm.P3NovSection4980HCount = NovSection4980hCount.Text.Trim
        Vm.P3NovALEmemberCount = NovALEmemberCount.Text.Trim
        If NovAggregatedGroup.Checked Then
            Vm.P3NovAggregatedGroup = True
        Else
            Vm.P3NovAggregatedGroup = False
        End If

        ' December is the last month block. Its counts are trimmed here, while the same texts land
        ' untrimmed at index 11 of the count lists.
        If DecEssentialOfferYes.Checked Then
            Vm.P3DecEssentitalOffer = True
        ElseIf DecEssentialOfferNo.Checked Then
            Vm.P3DecEssentitalOffer = False
        Else
            Vm.P3DecEssentitalOffer = Nothing
        End If
        Vm.P3DecSection4980HCount = DecSection4980hCount.Text.Trim
        Vm.P3DecALEmemberCount = DecALEmemberCount.Text.Trim
        If DecAggregatedGroup.Checked Then
            Vm.P3DecAggregatedGroup = True
        Else
            Vm.P3DecAggregatedGroup = False
        End If

        ' Row-by-row scalar copies of Name36 to Name65. They hold the same trimmed text that
        ' CopyDataToList places at ALENameList indexes 0 to 29.
        Vm.Name36 = Name36.Text.Trim
        Vm.Name37 = Name37.Text.Trim
        Vm.Name38 = Name38.Text.Trim
        Vm.Name39 = Name39.Text.Trim
        Vm.Name40 = Name40.Text.Trim
        Vm.Name41 = Name41.Text.Trim
        Vm.Name42 = Name42.Text.Trim
        Vm.Name43 = Name43.Text.Trim
        Vm.Name44 = Name44.Text.Trim
        Vm.Name45 = Name45.Text.Trim
        Vm.Name46 = Name46.Text.Trim
        Vm.Name47 = Name47.Text.Trim
        Vm.Name48 = Name48.Text.Trim
        Vm.Name49 = Name49.Text.Trim
        Vm.Name50 = Name50.Text.Trim
        Vm.Name51 = Name51.Text.Trim
        Vm.Name52 = Name52.Text.Trim
        Vm.Name53 = Name53.Text.Trim
        Vm.Name54 = Name54.Text.Trim
        Vm.Name55 = Name55.Text.Trim
        Vm.Name56 = Name56.Text.Trim
        Vm.Name57 = Name57.Text.Trim
        Vm.Name58 = Name58.Text.Trim
        Vm.Name59 = Name59.Text.Trim
        Vm.Name60 = Name60.Text.Trim
        Vm.Name61 = Name61.Text.Trim
        Vm.Name62 = Name62.Text.Trim
        Vm.Name63 = Name63.Text.Trim
        Vm.Name64 = Name64.Text.Trim
        Vm.Name65 = Name65.Text.Trim
        ' EIN scalars are trimmed here, whereas ALEEINList receives the untrimmed text of the same
        ' controls.
        Vm.Ein36 = EIN36.Text.Trim
        Vm.Ein37 = EIN37.Text.Trim
        Vm.Ein38 = EIN38.Text.Trim
        Vm.Ein39 = EIN39.Text.Trim
        Vm.Ein40 = EIN40.Text.Trim
        Vm.Ein41 = EIN41.Text.Trim
        Vm.Ein42 = EIN42.Text.Trim
        Vm.Ein43 = EIN43.Text.Trim
        Vm.Ein44 = EIN44.Text.Trim
        Vm.Ein45 = EIN45.Text.Trim
        Vm.Ein46 = EIN46.Text.Trim
        Vm.Ein47 = EIN47.Text.Trim
        Vm.Ein48 = EIN48.Text.Trim
        Vm.Ein49 = EIN49.Text.Trim
        Vm.Ein50 = EIN50.Text.Trim
        Vm.Ein51 = EIN51.Text.Trim
        Vm.Ein52 = EIN52.Text.Trim
        Vm.Ein53 = EIN53.Text.Trim
        Vm.Ein54 = EIN54.Text.Trim
        Vm.Ein55 = EIN55.Text.Trim
        Vm.Ein56 = EIN56.Text.Trim
        Vm.Ein57 = EIN57.Text.Trim
        Vm.Ein58 = EIN58.Text.Trim
        Vm.Ein59 = EIN59.Text.Trim
        Vm.Ein60 = EIN60.Text.Trim
        Vm.Ein61 = EIN61.Text.Trim
        Vm.Ein62 = EIN62.Text.Trim
        Vm.Ein63 = EIN63.Text.Trim
        Vm.Ein64 = EIN64.Text.Trim
        Vm.Ein65 = EIN65.Text.Trim


        ' A checkbox mapped straight to True or False, with no third state.
        If IsCorrected.Checked Then
            Vm.IsCorrected = True
        Else
            Vm.IsCorrected = False
        End If
        ' Filing is always set to 1 by this method, independent of any control.
        Vm.Filing = 1

        ' ProviderReserved is always True after this method, while IsReserved was set False above.
        Vm.ProviderReserved = True
        ' Runs last and re-reads the controls rather than copying the scalars just written. For
        ' that reason, both representations agree only on checked state and trimmed names, not on
        ' untrimmed counts or EINs.
        CopyDataToList()
    End Sub
#End Region


End Class
