' ExcelErrorVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class ExcelErrorVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Sub DeleteErrors(payer As Object, list As Object)
            Throw New NotImplementedException()
        End Sub

        Public Function GetErrorList(payer As Object, list As Object) As Object
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property GetFilerAndErrCount As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function GetFormTypes(payer As Object) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
