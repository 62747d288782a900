' PopupMessageVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class PopupMessageVm
        Public Function CheckCorrection() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function CheckTestPrint() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Sub UpdateCorrectMsg(cFlag As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub UpdateTestPrintMsg(isShowTestPrint As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
