' PhoneNumberVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class PhoneNumberVm
        Public Property Number As String
    End Class
End Namespace
