' Designer-generated partial of a Windows Forms user control that declares its panels, its
' state-filing check boxes, and the check boxes for a second tax ID notice and a FATCA filing
' requirement, plus private view-model, fill-number and payer-id fields.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these controls WithEvents lets methods in the class handle their events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Panel28 As Panel
    Friend WithEvents chkStateFiling2 As CheckBox
    Friend WithEvents chkStateFiling1 As CheckBox
    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox
    Friend WithEvents Panel25 As Panel
    Friend WithEvents chkIsFatcaFilingRequirement As CheckBox

    Private _currMdiHostVm As MdiHostVm

    Private _currentRecipientVm As RecipientVm

    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer
End Class
