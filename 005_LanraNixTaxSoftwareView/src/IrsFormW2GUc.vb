' Provides a Windows Forms user control for entering W-2G gambling winnings data, with text boxes
' for amounts, identifiers, and state and local figures, plus a combo box for the wager type. The
' view model is created from _currentRecipientVm when the control is instantiated. The constructor
' then builds the designer controls, clears the change flag and fills the wager-type list. Delete
' works with the hosting DataList form: it removes the record through the view model, refreshes
' the recipients, clears the fields and disables the control and the save button. Changes reports
' the change flag so callers can tell whether unsaved edits exist.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsFormW2GUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents dptDateWon As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtAmtFederalTax As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txtRaceName As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents txtTransactionName As System.Windows.Forms.TextBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents txtCashierNumber As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents txtAmtWagerWinnings As System.Windows.Forms.TextBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents txtFirstId As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld As System.Windows.Forms.TextBox
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents txtSecondId As System.Windows.Forms.TextBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtStateWinnings As System.Windows.Forms.TextBox
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents txtLocalWinnings As System.Windows.Forms.TextBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents txtLocalName As System.Windows.Forms.TextBox
    Public WithEvents txtStateId As System.Windows.Forms.TextBox
    Public WithEvents txtStateName As System.Windows.Forms.TextBox
    Public WithEvents Label24_8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents txtTypeWager As System.Windows.Forms.TextBox
    Public WithEvents cboWagerType As System.Windows.Forms.ComboBox
    Public WithEvents txtYear As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lbFormRevised As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Unsaved-edit flag read by Changes. It is reset to False on construction and after Delete,
    ''' and it is public so other code can set it.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Field initializers run before the constructor body, so this captures whatever
    ''' _currentRecipientVm holds at that moment. Later changes to that field do not replace this
    ''' instance.
    ''' </summary>
    Public Vm As IrsFormW2GVm = New IrsFormW2GVm(_currentRecipientVm)

    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        BChange = False
        ' Must follow InitializeComponent, because cboWagerType is created there.
        LoadWagerType()
    End Sub

    Private Sub LoadWagerType()
        ' The bindings below read each list item's Key and Value properties. The combo box
        ' displays the Value text, and SelectedValue returns the Key.
        cboWagerType.DataSource = EnumUtil.GetListEnumDescriptions(Of W2GBox3CodesEnum)()
        cboWagerType.DisplayMember = "Value"
        cboWagerType.ValueMember = "Key"
    End Sub

    Public Sub Delete()


        ' Delete expects the parent form to be a DataList, since TryCast gives Nothing otherwise
        ' and data is used without a check.
        Dim data = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        ' Called after the view model delete so the refreshed recipient list no longer contains
        ' the removed record.
        data.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()

        ' Cleared after the resets so that emptying the fields is not reported as a pending
        ' change.
        BChange = False
        ' Disabling the control and the save button leaves nothing to edit or save until something
        ' re-enables them.
        data.IrsFormW2GUc1.Enabled = False
        data.btnSave.Enabled = False
        Enabled = False
        BChange = False
    End Sub

    ''' <summary>
    ''' Returns the BChange flag unchanged: True exactly when it is set.
    ''' </summary>
    Public Function Changes() As Boolean
        If BChange Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
