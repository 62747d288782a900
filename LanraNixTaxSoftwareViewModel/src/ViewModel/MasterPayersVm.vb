' MasterPayersVm: the payer list of Manage Payers & Recipients.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel

Namespace ViewModel
    Public Class MasterPayersVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        ''' <summary>Refilled in place by GetData, so a grid bound to it shows the reloaded list.</summary>
        Public ReadOnly Property Filers As New BindingList(Of FilerVm)

        Public Sub GetData()
            _currentMdiHostVm.GetFilers()
            Filers.RaiseListChangedEvents = False
            Filers.Clear()
            For Each filer As FilerVm In _currentMdiHostVm.Filers
                Filers.Add(filer)
            Next
            Filers.RaiseListChangedEvents = True
            Filers.ResetBindings()
        End Sub
    End Class
End Namespace
