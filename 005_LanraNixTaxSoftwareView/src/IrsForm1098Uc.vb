' Designer-generated half of a WinForms user control that frees its component container on
' disposal and holds four panels, a host and a recipient view model, and four integer state
' fields.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1098Uc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose; a finalizer pass (disposing
            ' False) leaves managed objects alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel16 As Panel

    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel25 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' All four integers start at zero until assigned.
    ''' </summary>
    Private _changeCode, _readyFillNum, _fillNum, _payerId As Integer

End Class
