' IrsFormW3CVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class IrsFormW3CVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AllocatedTipsCorrect As String

        Public Property AllocatedTipsReported As String

        Public Property AmtLocalTaxCorrect As String

        Public Property AmtLocalTaxReported As String

        Public Property AmtLocalWagesCorrect As String

        Public Property AmtLocalWagesReported As String

        Public Property AmtStateTaxCorrect As String

        Public Property AmtStateTaxReported As String

        Public Property AmtStateWagesCorrect As String

        Public Property AmtStateWagesReported As String

        Public Property ContactPerson As String

        Public Property DependentCareCorrect As String

        Public Property DependentCareReported As String

        Public ReadOnly Property DtOtherData As DataTable
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property DtTaxStates As DataTable
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property DtYearCorrected As DataTable
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property EinCorrect As String

        Public Property EinReported As String

        Public Property Email As String

        Public Property EstablishmentCorrect As String

        Public Property EstablishmentReported As String

        Public Property Explanation1 As String

        Public Property Explanation2 As String

        Public Property FaxNum As String

        Public Property FederalTaxCorrect As String

        Public Property FederalTaxReported As String

        Public ReadOnly Property Fw2Instruction As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub Getw3COtherDataByYear(filer As Integer, yearCorrect As String)
            Throw New NotImplementedException()
        End Sub

        Public Property IsNo As Boolean

        Public Property IsSickPay As Boolean

        Public Property IsYes As Boolean

        Public Property KindOfEmployer As String

        Public Property KindOfPayer As String

        Public Property MedicareTaxCorrect As String

        Public Property MedicareTaxReported As String

        Public Property MedicareWagesCorrect As String

        Public Property MedicareWagesReported As String

        Public Property NonqualifiedPlansCorrect As String

        Public Property NonqualifiedPlansReported As String

        Public Property OfficeOnly As String

        Public Property PhoneNum As String

        Public Sub RetrieveTaxStates(compID As Integer, getFillingMethod As Integer, year As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveYearData(compID As Integer, notCalvitroFiling As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Property ReturnDate As String

        Public Property SStaxCorrect As String

        Public Property SStaxReported As String

        Public Property SStipsCorrect As String

        Public Property SStipsReported As String

        Public Property SSwagesCorrect As String

        Public Property SSwagesReported As String

        Public Property StateCodeCorrect As String

        Public Property StateCodeReported As String

        Public Property StateIdCorrect As String

        Public Property StateIdReported As String

        Public Property ThirdPartyTaxCorrect As String

        Public Property ThirdPartyTaxReported As String

        Public Property TotalFormCount As String

        Public Sub UpdateNullStateValueW2C()
            Throw New NotImplementedException()
        End Sub

        Public Property WagesCorrect As String

        Public Property WagesReported As String

        Public Property YearCorrected As String
    End Class
End Namespace
