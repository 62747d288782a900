' A user control for one 1098 mortgage record: it loads payer and recipient data into its view
' model `Vm`, shows it in its fields, and writes edits back through validation. `SetNewViewModel`
' prepares a new record and `SetViewModel` loads an existing transaction; both clear `BChange` and
' enable the control. `Save` copies the fields into `Vm`, validates, and saves only when no errors
' come back. `Delete` removes the record through `Vm`, refreshes the parent `DataList`, clears the
' fields and disables editing until the next load.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1098Uc

    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label56 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents Label41 As Label
    Public WithEvents lblClientId As TextBox
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents dtpOrigination As TextBox
    Public WithEvents txtPropetyDescription4 As TextBox
    Public WithEvents txtPropetyDescription3 As TextBox
    Public WithEvents txtPropetyDescription2 As TextBox
    Public WithEvents txtPropetyDescription1 As TextBox
    Public WithEvents dtpAcquisition As TextBox
    Public WithEvents Label5 As Label
    Public WithEvents Label7 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label24_5 As Label
    Public WithEvents txtOutStandingMor As TextBox
    Public WithEvents Label14 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label19 As Label
    Public WithEvents Label15 As Label
    Public WithEvents txtYear As TextBox
    Public WithEvents Label40 As Label
    Public WithEvents Label47 As Label

    ''' <summary>
    ''' Only passes the value through to `_currMdiHostVm`; nothing else happens on get or set.
    ''' </summary>
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return Me._currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            Me._currMdiHostVm = value
        End Set
    End Property

    Public BChange As Boolean = False ' if returns true ask user to save

    ''' <summary>
    ''' Built as a field initializer, so it is created once per control before the constructor body
    ''' runs, and it is reused for every record loaded later.
    ''' </summary>
    Public Vm As IrsForm1098Vm = New IrsForm1098Vm(_currentRecipientVm)


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' default values
        BChange = False

    End Sub

    ''' <summary>
    ''' `Vm.Delete` runs before `CollectingRecipients`, so the parent rebuilds its recipient list
    ''' after the record is gone; the control and the parent's Save button are then disabled.
    ''' </summary>
    Public Overloads Sub Delete()

        Dim recipData As DataList = TryCast(ParentForm, DataList)
        Vm.Delete()
        recipData.CollectingRecipients()
        Me.ResetTaxData()
        Me.ResetPayerAndRecipientData()

        BChange = False

        recipData.IrsForm1098Uc1.Enabled = False
        recipData.btnSave.Enabled = False
        Me.Enabled = False

        BChange = False
    End Sub

    Public Overloads Function Changes() As Boolean
        ' determine if any data has changes
        If BChange Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns `Nothing` when neither a last name nor a company name is filled in, so callers must
    ''' handle that apart from an empty dictionary.
    ''' </summary>
    Public Overloads Function Save() As Dictionary(Of String, String)
        Dim errors As Dictionary(Of String, String)
        Dim valid As Validator1098
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", Microsoft.VisualBasic.MsgBoxStyle.Information, "1098")
            Return Nothing
        End If

        CopyViewToVm()
        valid = New Validator1098

        'to handle the date situation
        If dtpOrigination.Text = "MM/DD/YYYY" Then
            Vm.OriginationDate = ""
        End If

        If dtpAcquisition.Text = "MM/DD/YYYY" Then
            Vm.AcquisitionDate = ""
        End If


        errors = valid.Valid(Vm)        ' validate the data [range and values] on the form. 
        ' On validation errors nothing is saved and `BChange` stays set, so the form still counts
        ' as changed.
        If errors.Count > 0 Then
            Return errors
        End If

        If errors.Count = 0 Then
            ' The returned dictionary comes from `UpdateTaxData` here, and `BChange` is cleared
            ' whatever it holds.
            errors = Vm.UpdateTaxData()
            BChange = False
        End If
        Return errors


    End Function

    ''' <summary>
    ''' Loads payer and recipient data but no tax data, for a new record; `_payerId` is set before
    ''' `FillData`.
    ''' </summary>
    Public Overloads Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        Me.ResetTaxData()


        _payerId = filer
        FillData()

        ' Gray "MM/DD/YYYY" is the placeholder that `Save` checks for to send empty dates.
        Me.dtpOrigination.Text = "MM/DD/YYYY"
        Me.dtpOrigination.ForeColor = Color.Gray

        Me.dtpAcquisition.Text = "MM/DD/YYYY"
        Me.dtpAcquisition.ForeColor = Color.Gray

        BChange = False
        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Also retrieves the tax data of the transaction `trans` and fills it with `FillTaxData`.
    ''' </summary>
    Public Overloads Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        Me.ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True


    End Sub


    Private Sub CopyViewToVm()
        ' all changes are made in view model
        Vm.CurrFilerId = _payerId
        Vm.IsCorrected = Me.chkIsCorrected.Checked
        ' Account number is trimmed and upper-cased, so " ab12 " becomes "AB12".
        Vm.AccountNumber = Me.txtAccountNumber.Text.ToUpper().Trim()
        Vm.HasSameAddress = Me.chkHasSameAddress.Checked
        ' Amount fields pass through `TrimCommaSeparator`; the outstanding balance and mortgaged
        ' count are copied unchanged.
        Vm.Mortage = ValidationList.TrimCommaSeparator(Me.txtMortage.Text)
        Vm.OutStandingMor = Me.txtOutStandingMor.Text
        ' `CBool` of the check state gives `False` only for Unchecked (0); Checked (1) and
        ' Indeterminate (2) both give `True`.
        Vm.IsVoid = CBool(Me.chkIsVoid.CheckState)
        Vm.OriginationDate = Me.dtpOrigination.Text
        Vm.RefundOverpaid = ValidationList.TrimCommaSeparator(Me.txtRefundOverpaid.Text)
        Vm.MortgageIns = ValidationList.TrimCommaSeparator(Me.txtMortgageIns.Text)
        Vm.PointPaid = ValidationList.TrimCommaSeparator(Me.txtPointPaid.Text)
        Vm.PropetyDescription1 = Me.txtPropetyDescription1.Text.Trim()
        Vm.PropetyDescription2 = Me.txtPropetyDescription2.Text.Trim()
        Vm.PropetyDescription3 = Me.txtPropetyDescription3.Text.Trim()
        Vm.PropetyDescription4 = Me.txtPropetyDescription4.Text.Trim()
        Vm.MortgagedNum = Me.txtMortgagedNum.Text
        Vm.Other1 = Me.txtOther1.Text.Trim()
        Vm.Other2 = Me.txtOther2.Text.Trim()
        Vm.AcquisitionDate = Me.dtpAcquisition.Text

    End Sub

End Class
