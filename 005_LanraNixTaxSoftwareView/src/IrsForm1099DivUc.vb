' Defines part of a Windows Forms user control: seven panel fields plus private state referencing
' a host view model, a current recipient view model and three integers, all held per control
' instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind to these panels' events, and Friend makes
    ''' them reachable within the assembly.
    ''' </summary>
    Friend WithEvents Panel29 As Windows.Forms.Panel
    Friend WithEvents Panel30 As Windows.Forms.Panel
    Friend WithEvents Panel18 As Windows.Forms.Panel
    Friend WithEvents Panel3 As Windows.Forms.Panel
    Friend WithEvents Panel23 As Windows.Forms.Panel
    Friend WithEvents Panel31 As Windows.Forms.Panel
    Friend WithEvents Panel32 As Windows.Forms.Panel

    ''' <summary>
    ''' Until assigned, these fields hold their language defaults: Nothing for the view models and 0
    ''' for the integers.
    ''' </summary>
    Private _currMdiHostVm As ViewModel.MdiHostVm
    Private _currentRecipientVm As TaxSoftware.ViewModel.RecipientVm
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer
End Class
