' Designer-side part of a Windows Forms user control: it declares the panel and check box
' controls, holds references to a host and a recipient view model plus three integer fields, and
' releases its component container before disposing the base control.
Imports LanraNix.TaxSoftware.ViewModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099NecUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents PnlVertical3 As Panel
    Friend WithEvents Panel21 As Panel
    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents chkHasPayerMadeDirectSalesGt5000 As CheckBox
    Friend WithEvents Panel28 As Panel
    Friend WithEvents chkStateFiling2 As CheckBox
    Friend WithEvents chkStateFiling1 As CheckBox
    Friend WithEvents Panel25 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Dim _readyFillNum As Integer
    Dim _fillNum As Integer
    Dim _payerId As Integer

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on a finalizer call, so the component container is released only
            ' on an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base control is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
