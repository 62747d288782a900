Imports LanraNix.TaxSoftware.Enums
Imports DevExpress.XtraReports.UI
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Model
Imports LanraNix.TaxSoftware.Utility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This box is separate from the payer-kind boxes above, so it can be checked alongside any of
    ''' them.
    ''' </summary>
    Friend WithEvents cbIsThirdPartySickPay As CheckBox
    ''' <summary>
    ''' The kind-of-employer choices are also independent CheckBox controls. Like the payer boxes,
    ''' any single-choice rule has to be kept in code.
    ''' </summary>
    Friend WithEvents cbIsStateLocal501c As CheckBox
    Friend WithEvents cbIsStateLocalNon501c As CheckBox
    Friend WithEvents cbIs501c As CheckBox
    Friend WithEvents cbIsNoneApply As CheckBox
    Friend WithEvents cbIsFederal As CheckBox
    Friend WithEvents pnDivider2 As Panel
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Panel39 As Panel

    ''' <summary>
    ''' Dim at class level makes this field Private. It is Nothing until assigned, so code reading
    ''' it must allow for that.
    ''' </summary>
    Dim _currentRecipientVm As RecipientVm
    'Using list to make it more flexible in the future, just adds a kind of payer
    'with this list(boxes).
    ''' <summary>
    ''' This is Nothing until a payer kind is selected, which is different from an empty string.
    ''' </summary>
    Dim _selectedKindOfPayer As String
    ''' <summary>
    ''' Integer fields start at 0, so 0 cannot be told apart from a value that was never set.
    ''' </summary>
    Dim _changeCode As integer
    Dim _filer as Integer
    ''' <summary>
    ''' Like the fields above, this starts at 0 until it is assigned.
    ''' </summary>
    Dim _notCalvitroFiling as Integer
End Class
