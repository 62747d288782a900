' MasterPayersVm: the payer list of Manage Payers & Recipients.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel

Namespace ViewModel
    Public Class MasterPayersVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm
        ''' <summary>The latest list made: the one the open Manage Payers and Recipients window binds.</summary>
        Private Shared _latest As MasterPayersVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
            _latest = Me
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

        ''' <summary>Run by FilerVm once a payer is saved or deleted, so the payer grid shows the payers as they are.</summary>
        Friend Shared Sub Reload()
            _latest?.GetData()
        End Sub
    End Class
End Namespace
