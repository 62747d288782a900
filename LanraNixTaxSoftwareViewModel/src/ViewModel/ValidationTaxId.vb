' ValidationTaxId: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class ValidationTaxId
        Public Shared Function IsValidTaxId(taxId As String, ssn As Boolean, formLink As Boolean) As Boolean
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
