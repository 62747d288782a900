' CalvitroTax1099Misc: TaxPrint's e-file print flag.
Imports System

Namespace ViewModel
    Public Class CalvitroTax1099Misc
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        ''' <summary>
        ''' The flag is Shared, so one value is seen by every instance, whatever host each was built
        ''' with.
        ''' </summary>
        Public Shared Property BPrintError As Boolean
    End Class
End Namespace
