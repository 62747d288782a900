' DeadLinesVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class DeadLinesVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Sub DisplayDeadLines(softwareTitle As String, deadLines As DataGridView)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property SoftwareName As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
