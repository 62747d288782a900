' Declares the controls and view-model fields of a tutorial Windows Forms window. The controls
' come in five groups. Each group is a run of labels followed by a Panel and then a TabPage, with
' the tab pages numbered 0 to 4. The last group also has ten RichTextBox fields. Every control is
' a Friend WithEvents field, so code in the same assembly can reach it and Handles clauses can
' bind to its events. Because the class is Partial, these members join any other Partial
' declaration of TutorialOnScreen in one form type.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Label names carry numbers rather than roles, and the numbers run out of order. The only sign
    ''' of which step group a label belongs to is where it is declared, here in the run before
    ''' fraGuide.
    ''' </summary>
    Friend WithEvents Label1 As Label
    Friend WithEvents lblSupportLink As Label
    Friend WithEvents lblVideo As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents fraGuide As Panel
    ''' <summary>
    ''' The guide group pairs with page 0, and each later fraStepN is declared just before
    ''' tabTutorial_TabPageN, so step N and page N line up.
    ''' </summary>
    Friend WithEvents tabTutorial_TabPage0 As TabPage
    Friend WithEvents lblSupportStep1 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents fraStep1 As Panel
    Friend WithEvents tabTutorial_TabPage1 As TabPage
    Friend WithEvents lblSupportStep2 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents lblEmployee As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents fraStep2 As Panel
    Friend WithEvents tabTutorial_TabPage2 As TabPage
    Friend WithEvents lblSupportStep3 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents fraStep3 As Panel
    Friend WithEvents tabTutorial_TabPage3 As TabPage
    ''' <summary>
    ''' The ten boxes are named by suffixes 1 to 10, but msgPrint_3 is declared after msgPrint_9, so
    ''' match them by suffix, not by position.
    ''' </summary>
    Friend WithEvents msgPrint_1 As RichTextBox
    Friend WithEvents msgPrint_2 As RichTextBox
    Friend WithEvents msgPrint_4 As RichTextBox
    Friend WithEvents msgPrint_5 As RichTextBox
    Friend WithEvents msgPrint_6 As RichTextBox
    Friend WithEvents msgPrint_7 As RichTextBox
    Friend WithEvents msgPrint_8 As RichTextBox
    Friend WithEvents msgPrint_9 As RichTextBox
    Friend WithEvents msgPrint_3 As RichTextBox
    Friend WithEvents msgPrint_10 As RichTextBox
    Friend WithEvents lblSupportStep4 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents fraStep4 As Panel
    Friend WithEvents tabTutorial_TabPage4 As TabPage

    ''' <summary>
    ''' Holds Nothing until assigned, so any read before then sees Nothing.
    ''' </summary>
    Private _CurrMdiHostVm As MdiHostVm

    ''' <summary>
    ''' Like the field above, it is Nothing until something assigns it.
    ''' </summary>
    Private _Vm As TutorialOnScreenVm

End Class
