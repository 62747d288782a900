' Runs the Form 1096 summary screen, showing a filer's names, address, tax number and contact
' details, the form totals, and a row of form-type checkboxes. SetViewModel loads payer data for a
' filer id through the view model. It then copies the first DtFiler row into both the view model
' and the text boxes, clears and locks the totals, and unchecks every form-type box. Typing in the
' contact boxes sets a dirty flag that Changes reports, and each code-driven fill clears that flag
' again. Save copies the contact and total fields into the view model and runs Validator1096. Only
' when validation returns no errors does it send the update for the form type held in GetFormType.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label75 As Label
    Public WithEvents Label80 As Label
    Public WithEvents Label74 As Label
    Public WithEvents Label79 As Label
    Public WithEvents Label81 As Label
    Public WithEvents Label82 As Label
    Public WithEvents Label83 As Label
    Public WithEvents Label72 As Label
    Public WithEvents Label71 As Label
    Public WithEvents Label70 As Label
    Public WithEvents Label69 As Label
    Public WithEvents Label68 As Label
    Public WithEvents Label85 As Label
    Public WithEvents Label86 As Label
    Public WithEvents Label67 As Label
    Public WithEvents Label54 As Label

    ''' <summary>
    ''' Dirty flag. It is set by TextChanged on the four contact boxes and cleared after each load,
    ''' fill and successful save, so code-driven fills do not count as user edits.
    ''' </summary>
    Private BChange As Boolean = False
    ''' <summary>
    ''' Form-type checkboxes that ResetCheckbox walks; it is empty until LoadCheckBoxes runs from
    ''' SetViewModel.
    ''' </summary>
    Private _formType As New List(Of CheckBox)
    ''' <summary>
    ''' Form type passed to Vm.UpdateTaxData on Save; it is set from outside this class.
    ''' </summary>
    Public GetFormType As String = String.Empty
    Public Vm As New IrsForm1096Vm(_currentRecipientVm)

    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    ''' <summary>
    ''' Clears the dirty flag after the designer setup, so a freshly built control reports no
    ''' changes.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        Me.BChange = False

    End Sub

    Public Function Changes() As Boolean
        If BChange = True Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Order matters: the payer data must be retrieved before FillData reads DtFiler, and the
    ''' checkbox list must be loaded before ResetCheckbox can uncheck anything. The control is
    ''' enabled last, undoing ResetWithoutRecipient.
    ''' </summary>
    Public Sub SetViewModel(ByRef filer As Integer)

        Vm.RetrievePayerData(filer)
        FillData()
        ResetTaxData()
        LoadCheckBoxes()
        ResetCheckbox()
        Enabled = True
    End Sub

    Private Sub LoadCheckBoxes()
        _formType.Add(Me.IrsFormDataW2g)
        _formType.Add(Me.IrsFormData1097BTC)
        _formType.Add(Me.IrsFormData1098)
        _formType.Add(Me.IrsFormData1098C)
        _formType.Add(Me.IrsFormData1098E)
        _formType.Add(Me.IrsFormData1098F)
        _formType.Add(Me.IrsFormData1098Q)
        _formType.Add(Me.IrsFormData1098t)
        _formType.Add(Me.IrsFormData1099A)
        _formType.Add(Me.IrsFormData1099b)
        _formType.Add(Me.IrsFormData1099c)
        _formType.Add(Me.IrsFormData1099Cap)
        _formType.Add(Me.IrsFormData1099Div)
        _formType.Add(Me.IrsFormData1099G)
        _formType.Add(Me.IrsFormData1099Int)
        _formType.Add(Me.IrsFormData1099K)
        _formType.Add(Me.IrsFormData1099LS)
        _formType.Add(Me.IrsFormData1099Ltc)
        _formType.Add(Me.IrsFormData1099Misc)
        _formType.Add(Me.IrsFormData1099Nec)
        _formType.Add(Me.IrsFormData1099Oid)
        _formType.Add(Me.IrsFormData1099Patr)
        _formType.Add(Me.IrsFormData1099Q)
        _formType.Add(Me.IrsFormData1099QA)
        _formType.Add(Me.IrsFormData1099R)
        _formType.Add(Me.IrsFormData1099S)
        _formType.Add(Me.IrsFormData1099Sa)
        _formType.Add(Me.IrsFormData1099SB)
        _formType.Add(Me.IrsFormData3921)
        _formType.Add(Me.IrsFormData3922)
        _formType.Add(Me.IrsFormData5498)
        _formType.Add(Me.IrsFormData5498Esa)
        _formType.Add(Me.IrsFormData5498QA)
        _formType.Add(Me.IrsFormData5498Sa)

    End Sub
    ''' <summary>
    ''' Fills the view model and the text boxes from the first DtFiler row only; with no rows
    ''' nothing is changed and the dirty flag is left as it was. Missing view-model parts are
    ''' created first so the property writes below have a target.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' The stored tax id is decrypted once, and that plain value feeds both the view model
            ' and whichever tax-number box is shown below.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = DtFiler.Rows(0).Item("EntityName2").ToString
            Me.txtFilerEntityName1.Text = DtFiler.Rows(0).Item("EntityName1").ToString
            Me.txtFilerEntityName2.Text = DtFiler.Rows(0).Item("EntityName2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = DtFiler.Rows(0).Item("CompContactName").ToString
            Me.txtPersonName.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactPerson
            Vm.CurrRecipientVm.ParentFilerVm.Email = DtFiler.Rows(0).Item("CompContactEmail").ToString
            Me.txtEmailAddress.Text = Vm.CurrRecipientVm.ParentFilerVm.Email
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            Me.txtFilerAddressLine1.Text = DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            Me.txtFilerAddressLine2.Text = DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = DtFiler.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = DtFiler.Rows(0).Item("AddressPostalCode").ToString

            Dim strCountrydesc As String
            ' The country check ignores case. A non-US code inserts the country name between
            ' commas, so the line reads "City, ST, CountryName, 12345"; a "US" or "us" code gives
            ' "City, ST 12345".
            If UCase(DtFiler.Rows(0).Item("AddressCountryCode").ToString) <> "US" Then
                strCountrydesc = ", " & GetCountryName(DtFiler.Rows(0).Item("AddressCountryCode").ToString)
                strCountrydesc = strCountrydesc & ", "
            Else
                strCountrydesc = " "
            End If

            Me.txtFilerAddressCityStateZip.Text = DtFiler.Rows(0).Item("AddressCity").ToString & ", " & DtFiler.Rows(0).Item("AddressStateOrProvince").ToString & strCountrydesc & DtFiler.Rows(0).Item("AddressPostalCode").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            ' The flag arrives as a boolean rendered as text. The decrypted tax number goes into
            ' only one of the two boxes, and the other box is cleared.
            If DtFiler.Rows(0).Item("IsTaxIdSSN").ToString = "True" Then
                Me.txtSSN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
                Me.txtTaxpayerNo.Text = String.Empty
            Else
                Me.txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
                Me.txtSSN.Text = String.Empty
            End If

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = DtFiler.Rows(0).Item("Phone").ToString
            Me.txtPhone.Text = DtFiler.Rows(0).Item("Phone").ToString
            ' These CType conversions throw if the column text is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = (CType(DtFiler.Rows(0).Item("filerId").ToString, Integer))
            Vm.CurrRecipientVm.Id = (CType(DtFiler.Rows(0).Item("id").ToString, Integer))
            Me.txtFaxNum.Text = DtFiler.Rows(0).Item("Fax").ToString
            ' Setting the contact boxes above raises TextChanged, which sets the flag once the
            ' handlers are attached, so it is cleared here.
            BChange = False
        End If
    End Sub
    ''' <summary>
    ''' Text is trimmed for the contact fields but not for the totals, which are copied as shown.
    ''' </summary>
    Private Sub CopyViewToVm()
        'Copy the textbox values to view model
        Vm.ContactName = txtPersonName.Text.ToString.Trim
        Vm.ContactNum = txtPhone.Text.Trim
        Vm.ContactEmail = txtEmailAddress.Text.ToString.Trim
        Vm.ContactFaxNum = txtFaxNum.Text.ToString.Trim()
        Vm.TotalAmout = txtTotalAmout.Text
        Vm.Federal = txtFederal.Text

    End Sub

    ''' <summary>
    ''' Returns validation errors without updating anything when the validator reports any.
    ''' Otherwise it returns whatever UpdateTaxData reports, and the dirty flag is cleared in that
    ''' case.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        'Copy modified data from view to vm
        CopyViewToVm()
        Dim validator As Validator1096 = New Validator1096()
        Dim errors As Dictionary(Of String, String) = validator.ValidForm(Vm)
        If errors.Count > 0 Then
            Return errors
        End If


        errors = Vm.UpdateTaxData(GetFormType)
        BChange = False
        Return errors
    End Function
    ''' <summary>
    ''' Handlers are attached here, so text set before Load does not mark the control as changed.
    ''' </summary>
    Private Sub frm1096_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        'Style application
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        SetEventHandlers()
        Me.BChange = False
        Me.lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString
    End Sub

    ''' <summary>
    ''' Only these four boxes feed the dirty flag; the total boxes are read-only and filled by code.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler txtPersonName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPhone.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFaxNum.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEmailAddress.TextChanged, AddressOf TextBox_TextChanged
    End Sub

    ''' <summary>
    ''' Totals are cleared and locked so that only code can fill them.
    ''' </summary>
    Private Sub ResetTaxData()
        Me.txtTotalForm.Text = String.Empty
        Me.txtFederal.Text = String.Empty
        Me.txtTotalAmout.Text = String.Empty
        Me.txtTotalForm.ReadOnly = True
        Me.txtTotalAmout.ReadOnly = True
        Me.txtFederal.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Builds the instruction file path from the application folder, the view model's folder name
    ''' and its file name, then asks WebApiCall to open it.
    ''' </summary>
    Private Sub lblInstruction_Click(eventSender As Object, eventArgs As EventArgs) Handles lblInstruction.Click
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1096Instruction)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Enables the parent DataList's Save button only when tax rows exist. Any exception here,
    ''' including a parent that is not a DataList, is shown in a critical message box instead of
    ''' being raised.
    ''' </summary>
    Private Sub FillTaxData()
        Try
            Dim x As DataList = TryCast(Me.ParentForm, DataList)
            If DtTax.Rows.Count > 0 Then
                x.btnSave.Enabled = True
                ' When there are two or more rows, only the first two are summed; for example,
                ' totalForms of 3 and 2 shows 5. With a single row, its values are shown as text
                ' unchanged.
                If DtTax.Rows.Count > 1 Then
                    Dim number1 As Integer = DtTax.Rows(0)("totalForms") + DtTax.Rows(1)("totalForms")
                    Dim number2 As Decimal = DtTax.Rows(0)("FederalIncomeTaxWithheld") + DtTax.Rows(1)("FederalIncomeTaxWithheld")
                    Dim number3 As Decimal = DtTax.Rows(0)("TotalAmount") + DtTax.Rows(1)("TotalAmount")
                    Me.txtTotalForm.Text = number1
                    Me.txtFederal.Text = number2
                    Me.txtTotalAmout.Text = number3
                Else
                    Me.txtTotalForm.Text = DtTax.Rows(0)("totalForms").ToString
                    Me.txtFederal.Text = DtTax.Rows(0)("FederalIncomeTaxWithheld").ToString
                    Me.txtTotalAmout.Text = DtTax.Rows(0)("TotalAmount").ToString
                End If

                BChange = False
            Else
                x.btnSave.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Form 1096")
        End Try

    End Sub
    ''' <summary>
    ''' Rewrites the federal and total amount boxes through ValidationList.FormatNumber.
    ''' </summary>
    Private Sub FormatTaxData()
        Me.txtFederal.Text = ValidationList.FormatNumber(Me.txtFederal.Text)
        Me.txtTotalAmout.Text = ValidationList.FormatNumber(Me.txtTotalAmout.Text)
    End Sub
    ''' <summary>
    ''' With no argument, every listed box is unchecked. With a box given, every other box is
    ''' unchecked by Name comparison, and the given box keeps its current state.
    ''' </summary>
    Public Sub ResetCheckbox(Optional checkedCb As CheckBox = Nothing)


        For Each cb As CheckBox In _formType
            If Not checkedCb Is Nothing AndAlso cb.Name <> checkedCb.Name Then
                cb.CheckState = CheckState.Unchecked
            End If
            If checkedCb Is Nothing Then
                cb.CheckState = CheckState.Unchecked
            End If
        Next

    End Sub
    ''' <summary>
    ''' Disables the control and clears the payer and total fields; the view model, the checkboxes
    ''' and the dirty flag are left unchanged.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerData()
        ResetTaxData()
    End Sub
    Private Sub ResetPayerData()

        Me.txtFilerEntityName1.Text = String.Empty
        Me.txtFilerEntityName2.Text = String.Empty
        Me.txtFilerAddressLine1.Text = String.Empty
        Me.txtFilerAddressLine2.Text = String.Empty
        Me.txtFilerAddressCityStateZip.Text = String.Empty
        Me.txtPersonName.Text = String.Empty
        Me.txtPhone.Text = String.Empty
        Me.txtEmailAddress.Text = String.Empty
        Me.txtFaxNum.Text = String.Empty
        Me.txtTaxpayerNo.Text = String.Empty
        Me.txtSSN.Text = String.Empty
    End Sub


    ''' <summary>
    ''' These form types cannot stay selected: any checked or indeterminate state converts to True,
    ''' and the box is set straight back to unchecked. That change raises CheckedChanged again, but
    ''' the state now converts to False and the handler stops.
    ''' </summary>
    Private Sub IrsFormUnFinished_CheckedChanged(sender As Object, e As EventArgs) Handles IrsFormData1099LS.CheckedChanged,
                                                                                     IrsFormData5498Sa.CheckedChanged,
                                                                                     IrsFormData1099Sa.CheckedChanged,
                                                                                     IrsFormData1099SB.CheckedChanged,
                                                                                     IrsFormData1099Q.CheckedChanged,
                                                                                     IrsFormData1099QA.CheckedChanged,
                                                                                     IrsFormData1099K.CheckedChanged,
                                                                                     IrsFormData1099Ltc.CheckedChanged,
                                                                                     IrsFormData1099Oid.CheckedChanged,
                                                                                     IrsFormData1099Cap.CheckedChanged,
                                                                                     IrsFormData5498QA.CheckedChanged,
                                                                                     IrsFormData5498Esa.CheckedChanged,
                                                                                     IrsFormData1097BTC.CheckedChanged,
                                                                                     IrsFormData3922.CheckedChanged,
                                                                                     IrsFormData3921.CheckedChanged,
                                                                                     IrsFormData1098F.CheckedChanged,
                                                                                     IrsFormData1098Q.CheckedChanged,
                                                                                     IrsFormData1098C.CheckedChanged
        If CType(sender.CheckState, Boolean) Then sender.CheckState = False
    End Sub
End Class
