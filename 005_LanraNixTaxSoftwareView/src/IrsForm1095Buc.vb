Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label15 As Label
    ''' <summary>
    ''' The field name is spelled txtReaserved. Any reference from another file must use that exact
    ''' spelling.
    ''' </summary>
    Friend WithEvents txtReaserved As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents txtL17_Name As TextBox
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents pnDivider2 As Panel
    Friend WithEvents pnDivider1 As Panel

#Region "Private property declarations"

    ''' <summary>
    ''' This is Nothing until it is assigned, so code running before that point must not dereference
    ''' it.
    ''' </summary>
    Private _currMdiHostVm As MdiHostVm

    Private _currentRecipientVm As RecipientVm ' active recipient object, one object at a time

    ''' <summary>
    ''' This is a public field, not a property. Any caller can set it, and no event fires when it
    ''' changes. It starts as False.
    ''' </summary>
    Public BChange As Boolean

    Private _changeCode As Integer

    ''' <summary>
    ''' This Integer ranges from -2,147,483,648 to 2,147,483,647 and starts at 0 until assigned. The
    ''' same applies to _changeCode and _fillNum.
    ''' </summary>
    Private _readyFillNum As Integer

    Private _fillNum As Integer

    ''' <summary>
    ''' This starts at 0 before assignment. Code that reads it early gets 0, not an error.
    ''' </summary>
    Private _payerId As Integer

    ''' <summary>
    ''' This is a public field, so the host can replace the view model at any time without this
    ''' control being notified. It is Nothing until assigned, and reading a member through it before
    ''' then throws NullReferenceException.
    ''' </summary>
    Public Vm As IrsForm1095BVm

#End Region

End Class
