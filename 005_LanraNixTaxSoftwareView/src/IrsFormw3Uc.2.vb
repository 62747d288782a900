' Declares the labels and text boxes of a user control, a public change flag and a view model, and
' loads the control for one filer. SetViewModel stores the filer and filing values and resets. It
' then has the view model retrieve payer, tax and state data, and only after that fills the
' controls, so every retrieval finishes before any filling starts.
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label15 As Label
    Public WithEvents Label41 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label13 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label57 As Label
    Public WithEvents Label20 As Label
    Public WithEvents Label46 As Label
    Public WithEvents Label62 As Label
    Public WithEvents Label63 As Label
    Public WithEvents Label64 As Label
    Public WithEvents Label84 As Label
    Public WithEvents Label83 As Label
    Public WithEvents Label81 As Label
    Public WithEvents Label82 As Label
    Public WithEvents Label65 As Label
    Public WithEvents Label78 As Label
    Public WithEvents Label79 As Label
    Public WithEvents Label66 As Label
    Public WithEvents Label77 As Label
    Public WithEvents Label80 As Label
    Public WithEvents Label74 As Label
    Public WithEvents txtWages As TextBox
    Public WithEvents txtDependentCareBenefits As TextBox
    Public WithEvents txtMedicareWagesTips As TextBox
    Public WithEvents txtSSWages As TextBox
    Public WithEvents txtFilerEIN As TextBox
    Public WithEvents Label14 As Label

#Region "Fields/Props."

    Public BChange As Boolean = False
    ''' <summary>
    ''' Read-only means these list references are never replaced, although the check boxes they hold
    ''' may change.
    ''' </summary>
    ReadOnly _kindOfPayers As New List(Of CheckBox)
    ReadOnly _kindOfEmployers As New List(Of CheckBox)

    Public Property CurrentMdiHostVm As MdiHostVm

    ''' <summary>
    ''' Built as a field initializer during construction, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Public Vm As IrsFormW3Vm = New IrsFormW3Vm(_currentRecipientVm)

#End Region


#Region "Methods"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        BChange = False
    End Sub

    ''' <summary>
    ''' Returns the BChange flag as it is; the constructor clears the flag, and because it is
    ''' public, other code can set it.
    ''' </summary>
    Public Function Changes() As Boolean

        If BChange = True Then
            Return True
        Else
            Return False
        End If
    End Function

#Region "Views"
    ''' <summary>
    ''' setVM, populate and fill this column
    ''' </summary>
    Public Sub SetViewModel(ByRef filer As Integer, ByRef notCalvitroFiling As Integer)
        _filer = filer
        _notCalvitroFiling = notCalvitroFiling
        ResetTaxData()
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(filer, notCalvitroFiling)
        Vm.RetrieveTaxStates(filer, notCalvitroFiling)
        FillData(filer)
        FillTaxData()
        LoadStates()
        ' Enabling is the last step and is reached only when every retrieval and fill call has
        ' returned without throwing.
        Enabled = True

    End Sub

#End Region

#End Region
End Class
