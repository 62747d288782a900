' UpgradeVersionVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class UpgradeVersionVm
        Public Function UpdateProductKey(newProductKey As String, pType As String, lastKnownPKform As String, emailAddress As String) As String
            Throw New NotImplementedException()
        End Function

        Public Function ValidateProductKey(key As String, softwareNLicense As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
