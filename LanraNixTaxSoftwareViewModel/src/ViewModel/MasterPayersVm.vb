' MasterPayersVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class MasterPayersVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public ReadOnly Property Filers As List(Of Object)
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub GetData()
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
