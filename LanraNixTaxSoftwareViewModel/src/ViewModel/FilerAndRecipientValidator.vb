' FilerAndRecipientValidator: payer/recipient, e-mail and state id checks. One instance gathers the
' messages of every check it runs (each call returns the same dictionary), as the View chains them.
Imports System
Imports System.Collections.Generic
Imports System.Data.SQLite
Imports System.Linq
Imports System.Text.RegularExpressions
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class FilerAndRecipientValidator
        ''' <summary>
        ''' Keys join a label and a field name with "|". A repeated failure of one check overwrites
        ''' its entry instead of adding a second. No method here removes an entry, so an instance
        ''' keeps every message until it is discarded.
        ''' </summary>
        Private ReadOnly _errors As New Dictionary(Of String, String)

        ''' <summary>The code gives no state its own id format, so every state's id is checked alike.</summary>
        Friend Shared Function StateIdFormat(stateCode As String) As String
            Return "letters and digits only"
        End Function

        ''' <summary>Upper-cased, hyphens and spaces removed: 1 to 20 letters and digits.</summary>
        Private Shared Function IsStateId(stateId As String) As Boolean
            ' Null counts as empty and fails, because at least one character must remain. Example:
            ' "ab-12 3" upper-cases to "AB-12 3", then loses the hyphen and the space to give
            ' "AB123" (5 characters), which passes. "AB_123" fails on the underscore, and 21
            ' letters and digits fail on length.
            Return Regex.IsMatch(Regex.Replace(If(stateId, String.Empty).ToUpper(), "[\s-]", ""), "^[A-Z0-9]{1,20}$")
        End Function

        ''' <summary>
        ''' Every per-state id check in this class returns IsStateId's answer for its first
        ''' argument. So all states accept and reject exactly the same text, lowercase included.
        ''' </summary>
        Public Function ArkansasStateID(lowerStateId As String) As Boolean
            Return IsStateId(lowerStateId)
        End Function

        Public Function ColoradoStateID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function DelawareStateID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function EmailValid(email As String) As Dictionary(Of String, String)
            If Not String.IsNullOrWhiteSpace(email) AndAlso Not Regex.IsMatch(email.Trim(), "^[^@\s]+@[^@\s]+\.[A-Za-z]{2,}$") Then
                _errors("Validation email|email") = "Please enter a valid E-mail."
            End If
            ' Returns the shared dictionary, so the caller sees this message together with those
            ' of every earlier check on the instance.
            Return _errors
        End Function

        Public Function GeorgiaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function IllinoisID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function IowaID(stateId As String, filerEin As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function KansasID(stateId As String, fein As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function KentuckyID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function LouisianaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function MassachusettsID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function MichiganID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function MinnesotaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function MississippiStateID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function MontanaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function NebraskaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function NorthCarolinaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function NorthDakotaID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function OregonStateID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        ''' <summary>The e-file account's password must not be blank; returns the errors so far, EmailValid's with them.</summary>
        Public Function PasswordValid(password As String) As Dictionary(Of String, String)
            ' Whitespace alone counts as blank; no length or character rule is applied.
            If String.IsNullOrWhiteSpace(password) Then _errors("Validation password|password") = "Please enter a valid password."
            Return _errors
        End Function

        ''' <summary>Payer: name, tax id, address and phone required; e-mail checked by EmailValid.</summary>
        Public Function PayerValid(vm As BaseBusinessEntityVm, entityType As String) As Dictionary(Of String, String)
            If String.IsNullOrWhiteSpace(vm.EntityName1) Then _errors("Validation payer name|fname") = "Payer/Company name is required."
            ValidTaxIdAndAddress(vm)
            ' Only digits are counted, so punctuation is ignored: "(555) 123-4567" gives 10 digits
            ' and passes. A missing phone gives 0 digits and fails, which makes the phone required
            ' for payers. More than ten digits also passes.
            If Regex.Replace(If(vm.Phone?.Number, String.Empty), "\D", "").Length < 10 Then
                _errors("Validation phone|phone") = "Please enter a valid phone number: (999) 999-9999."
            End If
            ' E-mail is not checked here; a caller that wants that check chains EmailValid on the
            ' same instance.
            Return _errors
        End Function

        ''' <summary>Recipient: name (first and last for W-2, W-2C and ACA), tax id and address required; e-mail and a given phone checked.</summary>
        Public Function RecipientValid(vm As BaseBusinessEntityVm, getFormType As String) As Dictionary(Of String, String)
            ' The form-type test is case-sensitive, so "W2" falls to the other branch. There,
            ' either a first or a last name is enough.
            If getFormType = "w2" OrElse getFormType = "w2c" OrElse getFormType = "ACA" Then
                If String.IsNullOrWhiteSpace(vm.PersonNameFirst) Then _errors("Validation first name|rfname") = "Recipient first name is required."
                If String.IsNullOrWhiteSpace(vm.PersonNameLast) Then _errors("Validation last name|rlname") = "Recipient last name is required."
            ElseIf String.IsNullOrWhiteSpace(vm.PersonNameFirst) AndAlso String.IsNullOrWhiteSpace(vm.PersonNameLast) Then
                _errors("Validation recipient name|rfname") = "Recipient name is required."
            End If
            ValidTaxIdAndAddress(vm)
            Dim phoneDigits = Regex.Replace(If(vm.Phone?.Number, String.Empty), "\D", "")
            ' Unlike PayerValid, an empty phone is allowed here; only 1 to 9 digits raise the
            ' message.
            If phoneDigits.Length > 0 AndAlso phoneDigits.Length < 10 Then
                _errors("Validation phone|phone") = "Please enter a valid phone number: (999) 999-9999."
            End If
            ' Ends with the e-mail check. Its return is the same shared dictionary, now also
            ' holding this method's messages.
            Return EmailValid(vm.Email)
        End Function

        Private Sub ValidTaxIdAndAddress(vm As BaseBusinessEntityVm)
            ' The exact text "Applied For" skips the tax-id check. The message for a failed id is
            ' chosen only by IsTaxIdSsn.
            If vm.TaxId <> "Applied For" AndAlso Not ValidationTaxId.IsValidTaxId(vm.TaxId, vm.IsTaxIdSsn, vm.IsFormLink) Then
                _errors("Validation Tax Id invalid|rfin") = If(vm.IsTaxIdSsn,
                    "Please enter a valid SSN.   SSN could not be:  First 3-digit: 666.  000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000.  123-45-6789, 219-09-9999, 078-05-1120.   111-11-1111, 222-22-2222, 333-33-3333, etc.",
                    "Please enter a valid EIN.")
            End If
            If String.IsNullOrWhiteSpace(vm.AddressLine1) Then _errors("Validation address|address") = "Address is required."
            If String.IsNullOrWhiteSpace(vm.City) Then _errors("Validation city|city") = "City is required."
            If String.IsNullOrWhiteSpace(vm.CountryCode) Then
                _errors("Validation country|country") = "Country is required."
            ElseIf vm.CountryCode = "US" Then
                ' The state is valid when the lookup by StateOrProvince returns any row. This
                ' query runs against the database on each validation.
                Dim states = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetUSstateRecordByCode(), {New SQLiteParameter("@StateCode", vm.StateOrProvince)})
                If states.Tables(0).Rows.Count = 0 Then _errors("Validation state|state") = "Please select a valid U.S. state."
                ' Accepts "12345" or "12345-6789". Nine digits without the hyphen fail, and so
                ' does a null ZIP.
                If Not Regex.IsMatch(If(vm.PostalCode, String.Empty), "^\d{5}(-\d{4})?$") Then
                    _errors("Validation zip|zip") = "Please enter a valid ZIP code: 99999 or 99999-9999."
                End If
            End If
        End Sub

        Public Function RhodeIslandID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function SouthCarolinaStateID(stateId As String, filerEin As String) As Boolean
            Return IsStateId(stateId)
        End Function

        ''' <summary>Direct state filing is offered for the states of DirectStateFilingList.</summary>
        Private Shared Function IsDirectFilingState(stateCode As String) As Boolean
            ' Compares stateCode with each enum value's description text, exactly and
            ' case-sensitively, and answers True on the first match.
            Return [Enum].GetValues(GetType(DirectStateFilingList)).Cast(Of DirectStateFilingList)().Any(Function(s) EnumUtil.GetEnumDescription(s) = stateCode)
        End Function

        ''' <summary>
        ''' All five StateFilingDirect methods share IsDirectFilingState, so a state gets the same
        ''' answer for every form type.
        ''' </summary>
        Public Function StateFilingDirectForW2(stateCode As String) As Boolean
            Return IsDirectFilingState(stateCode)
        End Function

        Public Function StateFilingDirectINT(stateCode As String) As Boolean
            Return IsDirectFilingState(stateCode)
        End Function

        Public Function StateFilingDirectMISC(stateCode As String) As Boolean
            Return IsDirectFilingState(stateCode)
        End Function

        Public Function StateFilingDirectNEC(stateCode As String) As Boolean
            Return IsDirectFilingState(stateCode)
        End Function

        Public Function StateFilingDirectR(stateCode As String) As Boolean
            Return IsDirectFilingState(stateCode)
        End Function

        Public Function UtahID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function VermontID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function VirginiaID(stateId As String, filerEin As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function WashingtonDcID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function

        Public Function WisconsinID(stateId As String) As Boolean
            Return IsStateId(stateId)
        End Function
    End Class
End Namespace
