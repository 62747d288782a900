' Declares part of a Windows Forms user control: the panels and check boxes it hosts, plus private
' view-model references and integer fields that the other parts of this partial class share.
Imports LanraNix.TaxSoftware.ViewModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class attach to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents chkIsFATCA As System.Windows.Forms.CheckBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents chkStateFiling2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkStateFiling1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These view-model types come from the imported ViewModel namespace.
    ''' </summary>
    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Private _changeCode As Integer
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer

End Class
