' TutorialOnScreenVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class TutorialOnScreenVm
        Public Function CheckTutorial() As Boolean
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property CreateEmployee As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CreateRecipient As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HowToUseAca As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HowToUseSoftware As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property RegisterSite As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SupportSite As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property TutorialHeader As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub UpdateDisplayTutorial(tmpVal As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
