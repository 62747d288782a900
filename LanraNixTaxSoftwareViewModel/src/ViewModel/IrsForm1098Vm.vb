' IrsForm1098Vm: the 1098 form over IrsFormData1098 (AcquisitionDate comes from the 1098 upgrade script).
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    ''' <summary>
    ''' Unlike most forms here, passes no property list to the base and saves through an explicit
    ''' SaveForm call instead. It also adds a select fragment that reads two amount boxes as REAL.
    ''' </summary>
    Public Class IrsForm1098Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            ' AmountsAsDeclaredInt casts AmtOverPaid and AmtPointPaid to REAL. Its t. prefix and
            ' trailing comma only fit a select in which the form table is aliased t and more
            ' columns follow.
            MyBase.New(currentRecipientVm, "IrsFormData1098", Nothing, AmountsAsDeclaredInt)
        End Sub

        Public Property AcquisitionDate As String

        Public ReadOnly Property F1098Instruction As Object
            Get
                Return "i1098.pdf"
            End Get
        End Property

        ''' <summary>
        ''' Saved as IsSameAddress.
        ''' </summary>
        Public Property HasSameAddress As Boolean

        Public Function IsEfiled1098(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Function IsPrinted1098(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        ''' <summary>
        ''' Mortage, OutStandingMor, RefundOverpaid, MortgageIns, PointPaid and MortgagedNum are
        ''' saved as AmtMortgageInterest, AmtOutstanding, AmtOverPaid, AmtInsurance, AmtPointPaid
        ''' and NumberOfMortgage. RefundOverpaid and PointPaid are the two boxes that the REAL cast
        ''' reads back.
        ''' </summary>
        Public Property Mortage As String

        Public Property MortgagedNum As String

        Public Property MortgageIns As String

        Public Property OriginationDate As String

        Public Property Other1 As String

        Public Property Other2 As String

        Public Property OutStandingMor As String

        Public Property PointPaid As String

        Public Property PropetyDescription1 As String

        Public Property PropetyDescription2 As String

        Public Property PropetyDescription3 As String

        Public Property PropetyDescription4 As String

        Public Property RefundOverpaid As String

        ' Boxes 4 and 6 are declared INT, which the data adapter would read without their cents.
        Private Const AmountsAsDeclaredInt As String = "CAST(t.AmtOverPaid AS REAL) AS AmtOverPaid, CAST(t.AmtPointPaid AS REAL) AS AmtPointPaid, "

        ''' <summary>
        ''' Values go to SaveForm as alternating column-name and value pairs, and OriginationDate
        ''' and AcquisitionDate pass through RecipientFormData.DateText first. Nothing is validated,
        ''' so the returned dictionary is always empty.
        ''' </summary>
        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            SaveForm(
                "IsVoid", IsVoid, "IsCorrected", IsCorrected, "AccountNumber", AccountNumber, "IsSameAddress", HasSameAddress,
                "AmtMortgageInterest", Mortage, "AmtOutstanding", OutStandingMor, "OriginationDate", RecipientFormData.DateText(OriginationDate),
                "AmtOverPaid", RefundOverpaid, "AmtInsurance", MortgageIns, "AmtPointPaid", PointPaid,
                "PropertyDesc1", PropetyDescription1, "PropertyDesc2", PropetyDescription2, "PropertyDesc3", PropetyDescription3,
                "PropertyDesc4", PropetyDescription4, "NumberOfMortgage", MortgagedNum, "Other1", Other1, "Other2", Other2,
                "AcquisitionDate", RecipientFormData.DateText(AcquisitionDate))
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
