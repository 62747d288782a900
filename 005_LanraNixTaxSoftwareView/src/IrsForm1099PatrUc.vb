' Designer half of a Windows Forms user control: it releases the designer's component container
' when the control is disposed, and declares the layout panels, two check boxes, view model
' references and integer fields for this class.
Imports LanraNix.Utilities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099PatrUc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call (disposing is True), and
            ' only if one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base control is still released even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Panel28 As Panel
    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox
    Friend WithEvents Panel20 As Panel
    Friend WithEvents chkIsCoop As CheckBox
    Friend WithEvents Panel25 As Panel

    Private _currMdiHostVm As ViewModel.MdiHostVm
    Private _currentRecipientVm As ViewModel.RecipientVm
    ''' <summary>
    ''' These integer fields start at zero until assigned.
    ''' </summary>
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer
End Class
