' PhoneNumberVm: the phone number of a payer or recipient.
Imports System

Namespace ViewModel
    Public Class PhoneNumberVm
        Public Property Number As String
    End Class
End Namespace
