' Drives a user control's date-entry box, fills its filer section from the first row of a shared
' filer table, and binds its year and state combo boxes. The date box depends on KeyDown storing
' the last key code in _changeCode before the TextChanged handler reads it. FillData creates any
' missing view-model objects and copies each filer column into ParentFilerVm. It then copies the
' same value into the matching text box. On Load the control applies its colours, wires its
' handlers and groups the payer and employer check boxes into two lists.
#Region "Imports"

Imports LanraNix.Utilities.View.WinForms.Style
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
#End Region 'Imports

Partial Public Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

#Region "Atributes"
#End Region 'Atributes

#Region "Controls"
#End Region 'Controls

#Region "Events"

    ''' <summary>
    ''' Despite its name, this handler runs on every text change of dptReturnDate and appends a
    ''' slash after the month and after the day.
    ''' </summary>
    Private Sub dtpOrigination_KeyUp(ByVal sender As Object,
                                     ByVal e As EventArgs) _
 Handles dptReturnDate.TextChanged
        ' Key code 8 is Keys.Back, so no slash is added after a backspace and the user can delete
        ' a slash. The empty check also keeps the Substring call below from failing on empty text.
        If _changeCode <> 8 And Not String.IsNullOrEmpty(CStr(sender.text)) Then
            'cambio el color del texto cada vez que cambia
            DirectCast(sender, TextBox).ForeColor = Color.Black

            ' The slashes are stripped before counting digits. For example, typing "12" gives
            ' length 2 and becomes "12/", and "12/31" gives length 4 and becomes "12/31/". A
            ' length of 6 or 8 adds nothing.
            If Replace(CStr(sender.text), "/", "").length = 2 Or Replace(CStr(sender.text), "/", "").length = 4 Then
                ' This skips the append when the last character is already a slash, so a pasted or
                ' retyped "12/" does not become "12//".
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text = sender.Text & "/"
                    ' Setting Text resets the caret, so it is moved back to the end to let typing
                    ' continue after the new slash.
                    sender.SelectionStart = Len(sender.Text)
                End If

            End If
        End If
    End Sub

    Private Sub dtpOrigination_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dptReturnDate.KeyDown
        ' KeyDown fires before the resulting TextChanged, so the handler above sees the key that
        ' caused the change. The value stays until the next key, so a non-keyboard change reuses
        ' the last key.
        _changeCode = e.KeyCode
    End Sub

    Private Sub dtpOrigination_Click(ByVal sender As Object,
                                     ByVal e As EventArgs) _
 Handles dptReturnDate.Click
        Dim f As TextBox = DirectCast(sender, TextBox)

        ' The box holds the "MM/DD/YYYY" placeholder until first clicked. Clicking clears only
        ' that exact text, and both branches switch to black text.
        If f.Text = "MM/DD/YYYY" Then
            f.Text = ""
            'porq si no no se ve el titulo
            f.ForeColor = Color.Black
        Else
            f.ForeColor = Color.Black
        End If
    End Sub
#End Region 'Events

#Region "Methods"

    ''' <summary>
    ''' If DtFiler has no rows, only an empty CurrRecipientVm is created and no box is filled.
    ''' Otherwise only row 0 is read. CInt throws if filerId is not numeric.
    ''' </summary>
    Private Sub FillData(filerId As String)
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(filerId)
            ' TaxId is stored encrypted in the table and is decrypted before it reaches both the
            ' view model and txtFilerEIN.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            'filer
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined by a space, so an empty EntityName2 leaves a trailing
            ' space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2 'CompName1+CompName2

            txtFaxNum.Text = BaseIrsFormVm.DtFiler.Rows(0)("Fax").ToString()
            txtEmail.Text = BaseIrsFormVm.DtFiler.Rows(0)("Email").ToString()
            'address
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            'city, state, country and zip
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim txtCountry As String
            ' UCase makes "us" count as US. Any other code, including an empty one, goes through
            ' GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                txtCountry = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                txtCountry = " "
            End If
            ' For a US filer this gives "Montgomery, AL 36814". For any other country the name is
            ' wrapped in commas: "City, ST, <country name>, postal".
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & txtCountry & Vm.CurrRecipientVm.ParentFilerVm.PostalCode   'Montgomery, AL 36814
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            txtContactPerson.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactPerson
            Vm.CurrRecipientVm.ParentFilerVm.ContactEmail = BaseIrsFormVm.DtFiler.Rows(0)("CompContactEmail").ToString()
            ' This overwrites the value set from the Email column, so txtEmail ends up showing
            ' CompContactEmail.
            txtEmail.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactEmail

            ' A Phone object is created only when missing, so an existing PhoneNumberVm keeps its
            ' other members and only Number is replaced.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtPhoneNum.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            'Kind of Payer
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            ' The stored text is compared with each enum description in turn, and only the first
            ' match is checked. Boxes are never unchecked here, and an unmatched value checks
            ' nothing.
            If Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._Form941) Then
                cbIs941.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._943PRMilitaryForm) Then
                cbIsMilitary.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._943Form) Then
                cbIs943.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._944Form) Then
                cbIs944.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._OtherForms) Then
                cbIsCT1.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._Form944SS) Then
                cbIsHshld.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum._Form944) Then
                cbIsMedicare.CheckState = CheckState.Checked
            End If
            'Kind of Employer
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' This follows the same matching rule as the payer group, with one box checked for the
            ' first matching description.
            If Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum._Form941None) Then
                cbIsNoneApply.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum._Form941c) Then
                cbIs501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum._Form941StateOrLocal) Then
                cbIsStateLocalNon501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum._Form941cStateOrLocal) Then
                cbIsStateLocal501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum._Form941Federal) Then
                cbIsFederal.CheckState = CheckState.Checked
            End If


            ' This keeps the raw stored string, so it is set even when no check box matched.
            _SelectedKindOfPayer = Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer
        End If
    End Sub

    Private Sub IrsFormW3cUC_Load(ByVal sender As Object, ByVal e As EventArgs) _
        Handles MyBase.Load
        ChangeFormColors(Me)
        ChangeControlColors(Me)
        BChange = False
        ' Handlers are wired after BChange is cleared, and the check-box lists are filled last.
        SetEventHandlers()
        LoadCheckBoxes()
    End Sub

#Region "Load Combos Methods"
    ''' <summary>
    ''' Each call appends, so calling it again would add every box to its list a second time.
    ''' </summary>
    Private Sub LoadCheckBoxes()
        _kindOfPayers.Add(cbIs941)
        _kindOfPayers.Add(cbIsMilitary)
        _kindOfPayers.Add(cbIs943)
        _kindOfPayers.Add(cbIs944)
        _kindOfPayers.Add(cbIsCT1)
        _kindOfPayers.Add(cbIsHshld)
        _kindOfPayers.Add(cbIsMedicare)

        _kindOfEmployers.Add(cbIsNoneApply)
        _kindOfEmployers.Add(cbIs501c)
        _kindOfEmployers.Add(cbIsStateLocal501c)
        _kindOfEmployers.Add(cbIsStateLocalNon501c)
        _kindOfEmployers.Add(cbIsFederal)
    End Sub

    Private Sub LoadYear()
        If Vm.DtYearCorrected.Rows.Count <= 0 Then
            Exit Sub
        End If
        ' DisplayMember and ValueMember are set before DataSource so the first binding already
        ' uses these columns. An empty table returns early and leaves the combo unbound.
        cbbYearCorrect.DisplayMember = "YearCorrected"
        cbbYearCorrect.ValueMember = "Id"
        cbbYearCorrect.DataSource = Vm.DtYearCorrected

        For i As Integer = 0 To Vm.DtYearCorrected.Rows.Count - 1
            ' This selects the software's tax year by text when a row matches it. With no match,
            ' the combo keeps whatever item the binding selected.
            If Vm.DtYearCorrected.Rows(i)("YearCorrected") = BaseVm.SoftwareTaxYear Then
                cbbYearCorrect.Text = BaseVm.SoftwareTaxYear.ToString()
            End If
        Next
    End Sub

    Private Sub LoadStates()
        If Vm.DtTaxStates.Rows.Count <= 0 Then
            Exit Sub
        End If
        ' The states combo shows StateCodeCorrect and uses Id as its value. As with the year
        ' combo, an empty table leaves it unbound.
        cbbStateCorrect.DisplayMember = "StateCodeCorrect"
        cbbStateCorrect.ValueMember = "Id"
        cbbStateCorrect.DataSource = Vm.DtTaxStates
    End Sub
#End Region 'Load Combos Methods
#End Region 'Methods
End Class
