' MdiHostVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Partial Public Class MdiHostVm
        Public Property BExit As Boolean

        Public Property BInitial As Boolean

        Public Property BTutorial As Boolean

        Public Shared Property BUpdate As Boolean

        Public Property DataConnString As String

        Public Property DefaultPrinter As String

        Public Property TaxSoftware As String
    End Class
End Namespace
