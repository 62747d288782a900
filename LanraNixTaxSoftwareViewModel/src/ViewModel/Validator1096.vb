' Validator1096: the 1096 contact's phone, fax and e-mail formats.
Imports System
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace ViewModel
    Public Class Validator1096
        ''' <summary>
        ''' Each field is optional; a message appears only when the field has text and that text
        ''' fails the pattern.
        ''' </summary>
        Public Function ValidForm(vm As IrsForm1096Vm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            ' Needs the exact mask with parentheses and a space, so 555-123-4567 fails.
            If Not String.IsNullOrEmpty(vm.ContactNum) AndAlso Not Regex.IsMatch(vm.ContactNum, "^\(\d{3}\) \d{3}-\d{4}$") Then errors("ContactNum") = "Telephone number must be like (555) 123-4567."
            If Not String.IsNullOrEmpty(vm.ContactFaxNum) AndAlso Not Regex.IsMatch(vm.ContactFaxNum, "^\(\d{3}\) \d{3}-\d{4}$") Then errors("ContactFaxNum") = "Fax number must be like (555) 123-4567."
            If Not String.IsNullOrEmpty(vm.ContactEmail) AndAlso Not Regex.IsMatch(vm.ContactEmail, "^[^@\s]+@[^@\s]+\.[^@\s]+$") Then errors("ContactEmail") = "Email address is not valid."
            Return errors
        End Function
    End Class
End Namespace
