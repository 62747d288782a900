' Validator1098T: 1098-T amounts.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1098T
        Public Function Valid(vm As IrsForm1098Tvm) As Dictionary(Of String, String)
            ' Arguments alternate between a key and its value; the keys name the VM properties
            ' that the messages are tied to.
            Return RecipientFormData.AmountErrors("AmtQualifiledReceived", vm.AmtQualifiledReceived, "AmtAdjustmentsYear", vm.AmtAdjustmentsYear,
                "AmtScholarships", vm.AmtScholarships, "AmtInsrefund", vm.AmtInsrefund, "AmtAdjustCsholarships", vm.AmtAdjustCsholarships)
        End Function
    End Class
End Namespace
