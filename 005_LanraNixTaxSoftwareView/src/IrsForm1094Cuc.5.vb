' Fills the 1094-C form control for one filer by copying database values into the view model and
' into its text boxes, check boxes and radio buttons. FillData works in two phases. First, when
' BaseIrsFormVm.DtFiler has rows, its first row is copied into Vm.CurrRecipientVm.ParentFilerVm
' and shown in the filer fields, and the country combo is bound from a SQLite query. Second, the
' first row of Vm.RetrieveTaxData(filerId) and of BaseIrsFormVm.DtTax fills the correction flag,
' contacts, provider block, monthly page-two data and the page-four name and EIN rows. The shared
' tables must be loaded before the call, and Vm.Id is set from DtTax as a side effect.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1094Cuc
    Inherits UserControl

    ''' <summary>
    ''' filerId arrives as text and is converted with CInt further down, so it must be a numeric
    ''' string. A value such as "abc" throws an InvalidCastException before any filer field is set.
    ''' </summary>
    Private Sub FillData(ByVal filerId As String)

        ' Creates the recipient and, below, the parent filer on demand, so the property
        ' assignments that follow never hit a null reference on first use.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        ' Only row 0 of DtFiler is read. With an empty table the whole filer block is skipped,
        ' including the country combo binding, but the tax-data phase below still runs.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' CInt also rounds fractional text, so "7.6" becomes 8 rather than failing.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(filerId)
            ' The stored TaxId is decrypted here, so both the view model and the FEIN box hold the
            ' readable value rather than the stored form.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())

            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()


            ' The display name joins both entity names with a single space. When EntityName2 is
            ' empty the text ends with a trailing space.
            FName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            FEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId


            ' Each address part is stored on the view model first and then copied to its box, so
            ' the control and the model start out identical.
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            FStreet1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            FStreet2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            FCity.Text = Vm.CurrRecipientVm.ParentFilerVm.City
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            ' The model keeps the raw state code, but the box shows the name that GetStateName
            ' returns for that code.
            FState.Text = BaseIrsFormVm.GetStateName(Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince)
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            ' The box combines the country name and the postal code. For example, code "US" and
            ' postal "12345" give the country name looked up for "US", then ", 12345". ToString on
            ' a DBNull column yields an empty string, so neither part is Nothing here.
            FPostal.Text = String.Concat(BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode.ToString()), ", ", Vm.CurrRecipientVm.ParentFilerVm.PostalCode.ToString())
            ' Reads row 0 of the count query. If that query returns no rows, indexing Rows(0)
            ' throws.
            TotalFormCount.Text = Vm.Get1095CTotalNumber(filerId).Rows(0)("CountTotal").ToString()
            ' This branch runs only when the state code is empty. FState is then set to that empty
            ' value, replacing whatever GetStateName produced for it.
            If (String.IsNullOrEmpty(Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince)) Then
                FState.Text = Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince
            End If

            ' The phone sub-model is created on demand, like the filer model above, before its
            ' Number is assigned.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            FPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            ' The contact name is kept on the view model only; no control in this method displays
            ' it.
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()

            ' The country list is loaded on every call and bound with Name as the visible text and
            ' Code as the value, so SelectedValue works with codes such as "US".
            Dim dt As DataSet = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaCountryCode)

            ' The combo is bound only when the query returns rows. DisplayMember and ValueMember
            ' are set before DataSource so the binding uses them from the start. "US" is a default
            ' that the provider postal value below may replace, so this binding must come first.
            If dt.Tables(0) IsNot Nothing AndAlso dt.Tables(0).Rows.Count > 0 Then
                cboCountry.DisplayMember = "Name"
                cboCountry.ValueMember = "Code"
                cboCountry.DataSource = dt.Tables(0)
                cboCountry.SelectedValue = "US"
            End If

        End If
        ' This phase sits outside the DtFiler check, so tax data is loaded even when no filer row
        ' exists. An empty result skips every remaining field and leaves the controls as they
        ' were.
        Dim dtTaxData As DataTable = Vm.RetrieveTaxData(filerId)
        If dtTaxData.Rows.Count > 0 Then
            ' Every later read goes through Vm.RetrieveTaxData(filerId).Rows(0) again, not through
            ' dtTaxData. Each field therefore assumes that the call yields a table whose first row
            ' is the same record checked here.
            Dim taxdt As DataTable = Vm.RetrieveTaxData(filerId)
            ' A Boolean column renders as "True" or "False" through ToString. Any other text,
            ' including an empty value from DBNull, clears the box.
            If (taxdt.Rows(0)("IsCorrected").ToString() = "True") Then
                IsCorrected.Checked = True
            Else
                IsCorrected.Checked = False
            End If
            ' The Id is read from BaseIrsFormVm.DtTax, not from the table checked above, so DtTax
            ' must already hold at least one row at this point.
            Vm.Id = Convert.ToInt32(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())

            ' Contact name parts are trimmed before display, so padded stored values such as "Ann
            ' " show without trailing blanks.
            FContactFirstName.Text = Vm.RetrieveTaxData(filerId).Rows(0)("FilerContactFirstName").ToString().Trim()
            FContactMI.Text = Vm.RetrieveTaxData(filerId).Rows(0)("FilerContactMI").ToString().Trim()
            FContactLastName.Text = Vm.RetrieveTaxData(filerId).Rows(0)("FilerContactLastName").ToString().Trim()
            FContactSuffix.Text = Vm.RetrieveTaxData(filerId).Rows(0)("FilerContactSuffix").ToString().Trim()

            PName.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderName").ToString().Trim()
            PEIN.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderEin").ToString().Trim()
            PStreet.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderStreet").ToString().Trim()
            PCity.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderCity").ToString().Trim()
            PState.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderState").ToString().Trim()
            PContactFirstName.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderContactFirstName").ToString().Trim()
            PContactMI.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderContactMI").ToString().Trim()
            PContactLastName.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderContactLastName").ToString().Trim()
            PContactSuffix.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderContactSuffix").ToString().Trim()

            ' The three empty strings are a fallback that the Split result replaces. Only indexes
            ' 0 and 1 are used afterwards.
            Dim ProviderPostal() As String = {"", "", ""}
            ' ProviderPostal is read from DtTax rather than from RetrieveTaxData. When it holds
            ' "code|postal", for example "US|12345", the combo is set to "US" and the box shows
            ' "12345". With more than one pipe only the first two parts are used.
            If BaseIrsFormVm.DtTax.Rows(0)("ProviderPostal").ToString().Contains("|") = True Then
                ProviderPostal = Split(BaseIrsFormVm.DtTax.Rows(0)("ProviderPostal").ToString(), "|")
                PPostal.Text = ProviderPostal(1).Trim()
                cboCountry.SelectedValue = ProviderPostal(0).Trim()
            Else
                ' Without a pipe the whole value is treated as the postal code, and the combo
                ' keeps the "US" default chosen during binding.
                PPostal.Text = BaseIrsFormVm.DtTax.Rows(0)("ProviderPostal").ToString().Trim()

            End If

            PPhone.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ProviderPhone").ToString().Trim()


            'PageOne
            TotalALE.Text = Vm.RetrieveTaxData(filerId).Rows(0)("TotalFormForALE").ToString().Trim()

            ' This and the flags below only ever tick a box. When the column is not "True", the
            ' box keeps whatever state it already had from earlier use of the control.
            If Vm.RetrieveTaxData(filerId).Rows(0)("IsAuthoritative").ToString() = "True" Then
                IsAuthoritative.Checked = True
            End If
            ' The Yes and No boxes are driven by separate exact matches. "True" ticks Yes, "False"
            ' ticks No, and an empty or other value ticks neither.
            If Vm.RetrieveTaxData(filerId).Rows(0)("IsMemberALEgroup").ToString() = "True" Then
                IsALEYes.Checked = True
            End If
            If Vm.RetrieveTaxData(filerId).Rows(0)("IsMemberALEgroup").ToString() = "False" Then
                IsALENo.Checked = True
            End If
            If Vm.RetrieveTaxData(filerId).Rows(0)("IsQualifyingOffer").ToString() = "True" Then
                IsQualifying.Checked = True
            End If
            ' These two boxes are always cleared and are never loaded from the tax row.
            IsReserved.Checked = False
            Is4980h.Checked = False
            ' Unlike the string comparisons around it, CBool needs a parseable value. "True" and
            ' "False" work, and an empty or null column is skipped, leaving the box unticked.
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("Is98percent").ToString()) AndAlso CBool(Vm.RetrieveTaxData(filerId).Rows(0)("Is98percent").ToString())) Then
                Is98percent.Checked = True
            End If
            ' ContactTitle is the last page-one field. The Is98percent check just above is the
            ' only field in this method parsed with CBool instead of compared as text.
            ContactTitle.Text = Vm.RetrieveTaxData(filerId).Rows(0)("ContactTitle").ToString().Trim()

            'PageTwo
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3AllMonthsEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3AllMonthsEssentialOffer").ToString() = "True") Then
                    AllEssentialOfferYes.Checked = True
                Else
                    AllEssentialOfferNo.Checked = True
                End If
            End If
            ' The monthly rows test the opposite literal. Only "False" selects No, and any other
            ' non-empty text selects Yes. For example, a stored "0" selects Yes for January but No
            ' for the all-months row above.
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3JanEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3JanEssentialOffer").ToString() = "False") Then
                    JanEssentialOfferNo.Checked = True
                Else
                    JanEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3FebEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3FebEssentialOffer").ToString() = "False") Then
                    FebEssentialOfferNo.Checked = True
                Else
                    FebEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3MarEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3MarEssentialOffer").ToString() = "False") Then
                    MarEssentialOfferNo.Checked = True
                Else
                    MarEssentialOfferYes.Checked = True
                End If
            End If
            ' The April and June/July columns use the full month names, while their controls use
            ' the short name Apr and the names June and July. Any column rename must follow the
            ' database spelling, not the control name.
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3AprilEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3AprilEssentialOffer").ToString() = "False") Then
                    AprEssentialOfferNo.Checked = True
                Else
                    AprEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3MayEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3MayEssentialOffer").ToString() = "False") Then
                    MayEssentialOfferNo.Checked = True
                Else
                    MayEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3JuneEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3JuneEssentialOffer").ToString() = "False") Then
                    JuneEssentialOfferNo.Checked = True
                Else
                    JuneEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3JulyEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3JulyEssentialOffer").ToString() = "False") Then
                    JulyEssentialOfferNo.Checked = True
                Else
                    JulyEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3AugEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3AugEssentialOffer").ToString() = "False") Then
                    AugEssentialOfferNo.Checked = True
                Else
                    AugEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3SepEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3SepEssentialOffer").ToString() = "False") Then
                    SepEssentialOfferNo.Checked = True
                Else
                    SepEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3OctEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3OctEssentialOffer").ToString() = "False") Then
                    OctEssentialOfferNo.Checked = True
                Else
                    OctEssentialOfferYes.Checked = True
                End If
            End If
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3NovEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3NovEssentialOffer").ToString() = "False") Then
                    NovEssentialOfferNo.Checked = True
                Else
                    NovEssentialOfferYes.Checked = True
                End If
            End If
            ' December completes the twelve monthly Yes/No pairs. Each follows the same rule of
            ' skipping an empty value and selecting No only on "False".
            If (Not String.IsNullOrEmpty(Vm.RetrieveTaxData(filerId).Rows(0)("P3DecEssentialOffer").ToString())) Then
                If (Vm.RetrieveTaxData(filerId).Rows(0)("P3DecEssentialOffer").ToString() = "False") Then
                    DecEssentialOfferNo.Checked = True
                Else
                    DecEssentialOfferYes.Checked = True
                End If
            End If

            ' Each of the thirteen count pairs, all months plus one per month, is copied as
            ' trimmed text without numeric parsing. The aggregated-group box beside them is ticked
            ' only on an exact "True" and is never cleared.
            AllSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3AllMonthsSection4980hCount").ToString().Trim()
            AllALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3AllMonthsALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3AllMonthsAggregatedGroup").ToString() = "True") Then
                AllAggregatedGroup.Checked = True
            End If

            JanSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3JanSection4980hCount").ToString().Trim()
            JanALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3JanALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3JanAggregatedGroup").ToString() = "True") Then
                JanAggregatedGroup.Checked = True
            End If

            FebSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3FebSection4980hCount").ToString().Trim()
            FebALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3FebALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3FebAggregatedGroup").ToString() = "True") Then
                FebAggregatedGroup.Checked = True
            End If

            MarSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3MarSection4980hCount").ToString().Trim()
            MarALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3MarALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3MarAggregatedGroup").ToString() = "True") Then
                MarAggregatedGroup.Checked = True
            End If

            ' As on page two, April reads the P3April columns, while the controls are named Apr.
            AprSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3AprilSection4980hCount").ToString().Trim()
            AprALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3AprilALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3AprilAggregatedGroup").ToString() = "True") Then
                AprAggregatedGroup.Checked = True
            End If

            MaySection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3MaySection4980hCount").ToString().Trim()
            MayALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3MayALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3MayAggregatedGroup").ToString() = "True") Then
                MayAggregatedGroup.Checked = True
            End If

            JuneSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3JuneSection4980hCount").ToString().Trim()
            JuneALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3JuneALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3JuneAggregatedGroup").ToString() = "True") Then
                JuneAggregatedGroup.Checked = True
            End If

            JulySection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3JulySection4980hCount").ToString().Trim()
            JulyALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3JulyALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3JulyAggregatedGroup").ToString() = "True") Then
                JulyAggregatedGroup.Checked = True
            End If

            AugSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3AugSection4980hCount").ToString().Trim()
            AugALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3AugALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3AugAggregatedGroup").ToString() = "True") Then
                AugAggregatedGroup.Checked = True
            End If

            SepSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3SepSection4980hCount").ToString().Trim()
            SepALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3SepALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3SepAggregatedGroup").ToString() = "True") Then
                SepAggregatedGroup.Checked = True
            End If

            OctSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3OctSection4980hCount").ToString().Trim()
            OctALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3OctALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3OctAggregatedGroup").ToString() = "True") Then
                OctAggregatedGroup.Checked = True
            End If

            NovSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3NovSection4980hCount").ToString().Trim()
            NovALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3NovALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3NovAggregatedGroup").ToString() = "True") Then
                NovAggregatedGroup.Checked = True
            End If

            ' December is the last of the thirteen count and aggregated-group sets filled from the
            ' P3 columns.
            DecSection4980hCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3DecSection4980hCount").ToString().Trim()
            DecALEmemberCount.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P3DecALEmemberCount").ToString().Trim()
            If (Vm.RetrieveTaxData(filerId).Rows(0)("P3DecAggregatedGroup").ToString() = "True") Then
                DecAggregatedGroup.Checked = True
            End If

            'PageFour
            Name36.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L36Name").ToString().Trim()
            ' Page-four boxes pair by number. NameN reads column P4L<N>Name, and EINN reads
            ' P4L<N>EIN, for N from 36 through 65, giving 30 name rows and 30 EIN rows. Adding or
            ' removing a row needs both a control and a matching column.
            Name37.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L37Name").ToString().Trim()
            Name38.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L38Name").ToString().Trim()
            Name39.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L39Name").ToString().Trim()
            Name40.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L40Name").ToString().Trim()
            Name41.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L41Name").ToString().Trim()
            Name42.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L42Name").ToString().Trim()
            Name43.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L43Name").ToString().Trim()
            Name44.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L44Name").ToString().Trim()

            Name45.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L45Name").ToString().Trim()
            Name46.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L46Name").ToString().Trim()
            Name47.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L47Name").ToString().Trim()
            Name48.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L48Name").ToString().Trim()
            Name49.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L49Name").ToString().Trim()
            Name50.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L50Name").ToString().Trim()
            Name51.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L51Name").ToString().Trim()
            Name52.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L52Name").ToString().Trim()
            Name53.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L53Name").ToString().Trim()

            Name54.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L54Name").ToString().Trim()
            Name55.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L55Name").ToString().Trim()
            Name56.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L56Name").ToString().Trim()
            Name57.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L57Name").ToString().Trim()
            Name58.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L58Name").ToString().Trim()
            Name59.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L59Name").ToString().Trim()
            Name60.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L60Name").ToString().Trim()
            Name61.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L61Name").ToString().Trim()
            Name62.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L62Name").ToString().Trim()

            Name63.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L63Name").ToString().Trim()
            Name64.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L64Name").ToString().Trim()
            Name65.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L65Name").ToString().Trim()


            ' The EIN values are shown trimmed as stored text. Unlike the filer TaxId above, they
            ' are not decrypted or reformatted.
            EIN36.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L36EIN").ToString().Trim()
            EIN37.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L37EIN").ToString().Trim()
            EIN38.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L38EIN").ToString().Trim()
            EIN39.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L39EIN").ToString().Trim()
            EIN40.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L40EIN").ToString().Trim()
            EIN41.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L41EIN").ToString().Trim()
            EIN42.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L42EIN").ToString().Trim()
            EIN43.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L43EIN").ToString().Trim()
            EIN44.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L44EIN").ToString().Trim()
            EIN45.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L45EIN").ToString().Trim()
            EIN46.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L46EIN").ToString().Trim()
            EIN47.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L47EIN").ToString().Trim()
            EIN48.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L48EIN").ToString().Trim()
            EIN49.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L49EIN").ToString().Trim()
            EIN50.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L50EIN").ToString().Trim()
            EIN51.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L51EIN").ToString().Trim()
            EIN52.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L52EIN").ToString().Trim()
            EIN53.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L53EIN").ToString().Trim()
            EIN54.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L54EIN").ToString().Trim()
            EIN55.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L55EIN").ToString().Trim()
            EIN56.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L56EIN").ToString().Trim()
            EIN57.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L57EIN").ToString().Trim()
            EIN58.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L58EIN").ToString().Trim()
            EIN59.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L59EIN").ToString().Trim()
            EIN60.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L60EIN").ToString().Trim()
            EIN61.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L61EIN").ToString().Trim()
            EIN62.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L62EIN").ToString().Trim()
            EIN63.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L63EIN").ToString().Trim()
            EIN64.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L64EIN").ToString().Trim()
            ' This is the last page-four field. After it the method returns without any further
            ' step.
            EIN65.Text = Vm.RetrieveTaxData(filerId).Rows(0)("P4L65EIN").ToString().Trim()


        End If

    End Sub


End Class
