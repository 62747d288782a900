' MdiHostVm: the main window's state; its other members stand in the MdiHostVm.<area>.vb files.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Partial Public Class MdiHostVm
        ''' <summary>Set when the user backs up on exit; the BackupRestore window reads it as BackupRestoreVm.BExit.</summary>
        Public Property BExit As Boolean
            Get
                Return BackupRestoreVm.ExitRequested
            End Get
            Set(value As Boolean)
                BackupRestoreVm.ExitRequested = value
            End Set
        End Property

        Public Property BInitial As Boolean

        Public Property BTutorial As Boolean

        Public Shared Property BUpdate As Boolean

        Public Property DataConnString As String

        Public Property DefaultPrinter As String

        Public Property TaxSoftware As String
    End Class
End Namespace
