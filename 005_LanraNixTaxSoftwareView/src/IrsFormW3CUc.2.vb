' A partial UserControl for a W-3C form that holds its labels and text boxes, a dirty flag and an
' IrsFormW3CVm view model. SetViewModel is the entry point for loading a filer: it clears the form
' and has the view model fetch payer and year data. It then copies that data into the controls and
' enables the control. Changes lets a host ask whether BChange has been set.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsFormW3CUc
    Inherits UserControl

    Public WithEvents Label161 As Label
    Public WithEvents txtEstablishmentReported As TextBox
    Public WithEvents Label8 As Label
    Public WithEvents Label37 As Label
    Public WithEvents txtStateIdReported As TextBox
    Public WithEvents Label162 As Label
    Public WithEvents Label163 As Label
    Public WithEvents txtExplanation2 As TextBox
    Public WithEvents txtExplanation1 As TextBox
    Public WithEvents Label23 As Label
    Public WithEvents Label47 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label34 As Label
    ''' <summary>
    ''' Despite its name, this is a TextBox, and SetViewModel gives it grey placeholder text rather
    ''' than a date.
    ''' </summary>
    Public WithEvents dptReturnDate As TextBox
    Public WithEvents Label166 As Label
    Public WithEvents Label169 As Label
    Public WithEvents Label170 As Label
    Public WithEvents Label171 As Label
    Public WithEvents Label172 As Label
    Public WithEvents Label173 As Label
    Public WithEvents txtMedicareWagesCorrect As TextBox
    Public WithEvents txtDependentCareReported As TextBox
    Public WithEvents txtDependentCareCorrect As TextBox
    Public WithEvents txtStateReported As TextBox
    Public WithEvents Label57 As Label
    Public WithEvents Label63 As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label80 As Label
    Public WithEvents Label74 As Label
    Public WithEvents Label66 As Label
    Public WithEvents Label5 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label62 As Label
    Public WithEvents Label77 As Label
    Public WithEvents Label65 As Label
    Public WithEvents Label78 As Label
    Public WithEvents Label79 As Label
    Public WithEvents Label84 As Label
    Public WithEvents Label83 As Label
    Public WithEvents Label81 As Label
    Public WithEvents Label82 As Label

    ''' <summary>
    ''' Dirty flag returned by Changes; the constructor sets it to False again after
    ''' InitializeComponent.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Kind of Payer
    ''' </summary>
    Private ReadOnly _kindOfPayers As New List(Of CheckBox)

    ''' <summary>
    ''' Kind of Employer
    ''' </summary>
    Private ReadOnly _kindOfEmployers As New List(Of CheckBox)

    ''' <summary>
    ''' Built by the field initializer, which runs before the constructor body, so it receives
    ''' whatever _currentRecipientVm holds at that point.
    ''' </summary>
    Public Vm As New IrsFormW3CVm(_currentRecipientVm)
    ''' <summary>
    ''' Set the MDI host view model that will be hosting this control
    ''' </summary>
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        ' The result is just the current value of BChange.
        If BChange = True Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub SetViewModel(ByRef filer As Integer, ByRef notCalvitroFiling As Integer)
        _filer = filer
        _notCalvitroFiling = notCalvitroFiling

        ' The form is reset first, and the view model then loads payer and year data for the filer
        ' before FillData and LoadYear use it; Enabled is set only after every load step has run.
        ResetTaxData()
        ' Grey text marks the date box as an empty placeholder that shows the expected format.
        dptReturnDate.Text = "MM/DD/YYYY"
        dptReturnDate.ForeColor = Color.Gray
        Vm.UpdateNullStateValueW2C()
        Vm.RetrievePayerData(filer)
        Vm.RetrieveYearData(filer, notCalvitroFiling)

        FillData(filer)
        LoadYear()
        Enabled = True
    End Sub

End Class
