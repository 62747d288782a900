' FilerAndRecipientValidator: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class FilerAndRecipientValidator
        Public Function ArkansasStateID(lowerStateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function ColoradoStateID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function DelawareStateID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function EmailValid(email As String) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function

        Public Function GeorgiaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function IllinoisID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function IowaID(stateId As String, filerEin As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function KansasID(stateId As String, fein As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function KentuckyID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function LouisianaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function MassachusettsID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function MichiganID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function MinnesotaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function MississippiStateID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function MontanaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function NebraskaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function NorthCarolinaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function NorthDakotaID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function OregonStateID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function PasswordValid(password As String) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function

        Public Function PayerValid(vm As BaseBusinessEntityVm, arg2 As String) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function

        Public Function RecipientValid(vm As BaseBusinessEntityVm, getFormType As String) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function

        Public Function RhodeIslandID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function SouthCarolinaStateID(stateId As String, filerEin As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function StateFilingDirectForW2(arg1 As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function StateFilingDirectINT(arg1 As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function StateFilingDirectMISC(arg1 As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function StateFilingDirectNEC(arg1 As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function StateFilingDirectR(arg1 As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function UtahID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function VermontID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function VirginiaID(stateId As String, filerEin As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function WashingtonDcID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function WisconsinID(stateId As String) As Boolean
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
