Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class that use Handles clauses on these controls attach
    ''' automatically whenever the field is assigned.
    ''' </summary>
    Friend WithEvents Panel20 As Panel
    Friend WithEvents IrsFormData5498Sa As CheckBox
    Friend WithEvents Panel62 As Panel
    Friend WithEvents IrsFormData1099LS As CheckBox
    Friend WithEvents PanelAll As Panel
    Friend WithEvents Panel63 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' This is a plain public String field rather than a method, so other code reads or overwrites
    ''' it directly.
    ''' </summary>
    Public GetFormName As String
    Private _changeCode As Integer

End Class
