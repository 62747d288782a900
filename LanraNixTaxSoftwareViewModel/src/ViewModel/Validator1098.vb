' Validator1098: 1098 amounts.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1098
        Public Function Valid(vm As IrsForm1098Vm) As Dictionary(Of String, String)
            ' AmountErrors gets the five amounts as name and value pairs, and its result goes into
            ' DateErrors with the two dates, so the dictionary returned is the one DateErrors
            ' gives back.
            Return RecipientFormData.DateErrors(RecipientFormData.AmountErrors("Mortage", vm.Mortage, "OutStandingMor", vm.OutStandingMor, "RefundOverpaid", vm.RefundOverpaid,
                "MortgageIns", vm.MortgageIns, "PointPaid", vm.PointPaid),
                "OriginationDate", vm.OriginationDate, "AcquisitionDate", vm.AcquisitionDate)
        End Function
    End Class
End Namespace
