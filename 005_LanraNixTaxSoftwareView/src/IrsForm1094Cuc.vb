' Declares the child controls and state fields of a Windows Forms user control that is split
' across partial class parts. It holds thirteen aggregated-group check boxes, one per month plus
' one named All, name-part text boxes for two contacts, divider panels, a label and a tab page.
' WithEvents lets methods with Handles clauses bind to these controls' events.
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The month boxes are declared out of calendar order; field order alone does not set their
    ''' position on screen.
    ''' </summary>
    Friend WithEvents SepAggregatedGroup As CheckBox
    Friend WithEvents OctAggregatedGroup As CheckBox
    Friend WithEvents NovAggregatedGroup As CheckBox
    Friend WithEvents JuneAggregatedGroup As CheckBox
    Friend WithEvents AugAggregatedGroup As CheckBox
    Friend WithEvents JulyAggregatedGroup As CheckBox
    Friend WithEvents DecAggregatedGroup As CheckBox
    Friend WithEvents MayAggregatedGroup As CheckBox
    Friend WithEvents AprAggregatedGroup As CheckBox
    Friend WithEvents MarAggregatedGroup As CheckBox
    Friend WithEvents FebAggregatedGroup As CheckBox
    Friend WithEvents JanAggregatedGroup As CheckBox
    Friend WithEvents AllAggregatedGroup As CheckBox
    Friend WithEvents PContactLastName As TextBox
    Friend WithEvents PContactMI As TextBox
    Friend WithEvents PContactSuffix As TextBox
    Friend WithEvents FContactFirstName As TextBox
    Friend WithEvents FContactSuffix As TextBox
    Friend WithEvents FContactLastName As TextBox
    Friend WithEvents FContactMI As TextBox
    Friend WithEvents pnDivider1 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents TabPage1 As TabPage

    ''' <summary>
    ''' Dim at class level makes these three fields Private.
    ''' </summary>
    Dim _currMdiHostVm As MdiHostVm
    Dim _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' An Integer field starts at zero until assigned.
    ''' </summary>
    Dim _changeCode As Integer
    ''' <summary>
    ''' A public field rather than a property, so any code can overwrite it without notification; it
    ''' starts as Nothing.
    ''' </summary>
    Public GetFormType As String

End Class
