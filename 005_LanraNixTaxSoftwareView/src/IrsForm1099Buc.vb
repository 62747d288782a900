' Declares, as designer-marked partial UserControl code, the layout panels, a date picker and five
' check boxes, along with fields holding view models and integer state for the control.
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls' events.
    ''' </summary>
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Panel32 As Panel
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents chkIsSecondTaxIdNoted As CheckBox
    Friend WithEvents chkIsQOF As CheckBox
    Friend WithEvents chkIsCollectibles As CheckBox
    Friend WithEvents chkIsIrsReported As CheckBox
    Friend WithEvents chkIsFATCA As CheckBox

#Region "Fields"
    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Dim at class level makes these Integer fields private, and each starts at zero until
    ''' assigned.
    ''' </summary>
    Dim _changeCode As Integer
    Dim _readyFillNum As Integer
    Dim _fillNum As Integer
    Dim _payerId As Integer
#End Region

End Class
