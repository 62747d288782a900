' Declares the designer-managed panels and check boxes of a Windows Forms user control, plus
' private fields that hold two view-model references and some selection values.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach methods to their events, and
    ''' assigning another control to such a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel63 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents cbIsNo As CheckBox
    Friend WithEvents cbIsYes As CheckBox
    Friend WithEvents Panel64 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Panel65 As Panel
    Friend WithEvents Panel66 As Panel
    Friend WithEvents Panel67 As Panel
    Friend WithEvents cbIsStateLocalNon501c As CheckBox
    Friend WithEvents cbIsNoneApply As CheckBox
    Friend WithEvents cbIsFederal As CheckBox
    Friend WithEvents cbIs501c As CheckBox
    Friend WithEvents cbIsStateLocal501c As CheckBox
    Friend WithEvents pnlPayerKind As Panel
    Friend WithEvents pnl3rdParty As Panel
    Friend WithEvents cbIsThirdPartySickPay As CheckBox

    ''' <summary>
    ''' Both view-model references start as Nothing until assigned.
    ''' </summary>
    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm

    Private _SelectedKindOfPayer As String
    ''' <summary>
    ''' These Integer fields start at zero until set.
    ''' </summary>
    Private _changeCode As Integer
    Private _filer As Integer
    Private _notCalvitroFiling As Integer

End Class
