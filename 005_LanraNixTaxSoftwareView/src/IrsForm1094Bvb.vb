''' <summary>
''' Shows one filer's 1094-B transmittal data and saves its contact title. SetViewModel calls the Vm
''' Retrieve methods and then FillData, which copies row 0 of the shared BaseIrsFormVm tables
''' DtFiler, DtRecip and DtTax into the view model's filer objects and the text boxes. BChange is a
''' dirty flag: edits to txtTitle set it, and loading, resetting and saving clear it. Save validates
''' the title before Vm.UpdateTaxData writes the data. SetTaxForm fills the parent DataList's grid
''' of finished 1095-B forms through CurrentMdiHostVm, so the host must assign that property first.
''' </summary>
Public Class IrsForm1094Bvb
    ''' <summary>
    ''' Set only through CurrentMdiHostVm; PopulateFilledRecipientsChange runs its query through
    ''' this object.
    ''' </summary>
    Private _currMdiHostVm As TaxSoftware.ViewModel.MdiHostVm
    Private _currentRecipientVm As TaxSoftware.ViewModel.RecipientVm
    Public Property CurrentMdiHostVm() As TaxSoftware.ViewModel.MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As TaxSoftware.ViewModel.MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property
    ''' <summary>
    ''' Set to True only by TextBox_TextChanged, which is wired to txtTitle alone; Changes reports
    ''' it so the host can tell whether there are unsaved edits.
    ''' </summary>
    Public BChange As Boolean = False
    Public GetFormType As String
    Public Vm As New TaxSoftware.ViewModel.IrsForm1094Bvm(_currentRecipientVm)
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        BChange = False
    End Sub
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click

        ' The instruction file path is the application folder, then Vm.StrFolder, then
        ' Vm.F1095BInstruction, joined with backslashes; the cursor is set back to the default
        ' once the call returns.
        TaxSoftware.ViewModel.WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1095BInstruction)
        Me.Cursor = Cursors.Default
    End Sub
    Public Function Changes() As Boolean
        If BChange Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The three Retrieve calls run before FillData because FillData reads only the shared tables.
    ''' BChange is cleared after filling because FillData writes txtTitle, which raises TextChanged
    ''' and sets the flag. The control is enabled only once the fields are filled.
    ''' </summary>
    Public Sub SetViewModel(ByRef filer As Integer)

        Me.Vm.RetrievePayerData(filer)
        Me.Vm.RetrieveTaxData(filer)
        Me.Vm.RetrieveTotalFormCount(filer)
        fillData(filer)
        BChange = False
        Me.Enabled = True
    End Sub
    Public Sub ResetWithoutRecipient()

        ' Disabled first so nothing can be edited while it is empty; BChange is cleared afterwards
        ' because clearing txtTitle can raise TextChanged.
        Me.Enabled = False
        ResetPayerAndRecipientData()
        resetTaxData()
        BChange = False
        Vm.StrMsg = String.Empty
    End Sub

    ''' <summary>
    ''' The title is trimmed, but the form count is copied as raw text with no conversion.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.ContactTitle = txtTitle.Text.Trim()
        Vm.TotalFormCount = txtTotalFormCount.Text
    End Sub
    ''' <summary>
    ''' Returns Nothing when no filer is shown (the entity name box is empty), the validator's
    ''' dictionary when it reports any entries, or otherwise the dictionary from Vm.UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        Dim success As Dictionary(Of String, String)
        If String.IsNullOrEmpty(txtFilerEntityName1.Text) Then
            MsgBox("Please select a filer first.", MsgBoxStyle.Exclamation, "1094-B")
            Return Nothing
        End If

        ' Runs before validation so the Vm holds the current box values when UpdateTaxData is
        ' called; the validator itself receives only the trimmed title.
        CopyViewToVm()
        Dim validator As New TaxSoftware.ViewModel.Validator1094B
        success = validator.Valid(txtTitle.Text.Trim())
        If success.Count > 0 Then
            Return success
        ElseIf success.Count = 0 Then
            success = Vm.UpdateTaxData()
            ' Cleared whatever UpdateTaxData returns.
            BChange = False
        End If
        Return success
    End Function
    ''' <summary>
    ''' Leaves txtAddressStateOrProvince and txtAddressPostalCode as they are; ResetTaxData also
    ''' clears those two.
    ''' </summary>
    Public Sub ResetPayerAndRecipientData()
        txtTitle.Text = String.Empty
        txtFilerEntityName1.Text = String.Empty
        txtTaxID.Text = String.Empty
        txtCompContactName.Text = String.Empty
        txtPhone.Text = String.Empty
        txtAddressStreetLine1.Text = String.Empty
        txtAddressCity.Text = String.Empty
        txtAddressStreetLine2.Text = String.Empty
        txtTotalFormCount.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Builds any missing RecipientVm, FilerVm and PhoneNumberVm before filling them. When DtFiler
    ''' has no rows, nothing is filled, including the count and title.
    ''' </summary>
    Private Sub FillData(filerId As String)
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New TaxSoftware.ViewModel.RecipientVm()
        End If
        If TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New TaxSoftware.ViewModel.FilerVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Id = filerId
            Vm.CurrRecipientVm.ParentFilerVm.TaxId =
                    Utilities.DataEncryption.Decrypt(TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxID.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two entity names are joined with a space, so "A" and "B" show as "A B".
            txtFilerEntityName1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtAddressStreetLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtAddressStreetLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            txtAddressCity.Text = Vm.CurrRecipientVm.ParentFilerVm.City
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            ' The state box shows the name looked up from the stored code, not the code itself.
            txtAddressStateOrProvince.Text = TaxSoftware.ViewModel.BaseIrsFormVm.GetStateName(Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince)
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            ' The postal code box shows the country name, a comma, then the postal code, e.g. a
            ' country name followed by ", 12345".
            txtAddressPostalCode.Text = TaxSoftware.ViewModel.BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode.ToString()) & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            txtCompContactName.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactPerson
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New TaxSoftware.ViewModel.PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = TaxSoftware.ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            ' part 2 / 9. Total Number of Forms being transmitted with this transmittal:
            If TaxSoftware.ViewModel.BaseIrsFormVm.DtRecip.Rows.Count > 0 Then
                ' The total form count comes from the CountNum column of DtRecip row 0.
                txtTotalFormCount.Text = TaxSoftware.ViewModel.BaseIrsFormVm.DtRecip.Rows(0)("CountNum").ToString()
            End If

            ' Part 3 / 10. Authorized signature
            If TaxSoftware.ViewModel.BaseIrsFormVm.DtTax.Rows.Count > 0 Then
                txtTitle.Text = TaxSoftware.ViewModel.BaseIrsFormVm.DtTax.Rows(0)("ContactTitle").ToString()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns "1" when the filer has no tax rows, otherwise an empty string. If ParentForm is not
    ''' a DataList, dl is Nothing; the exception, like any lookup failure, is shown, and the method
    ''' returns an empty string.
    ''' </summary>
    Public Function SetTaxForm(formType As String, filerId As String, Optional findAll As Integer = 2) As String
        Dim msg As String = String.Empty
        Try
            Dim dl = TryCast(Me.ParentForm, DataList)

            PopulateFilledRecipientsChange(filerId, dl.dgvRecipFormsReadyForFiling)
            dl.dgvRecipFormsReadyForFiling.Refresh()
            dl.dgvRecipFormsReadyForFiling.ClearSelection()
            ' The returned table is used only to check for tax rows; the boxes are cleared right
            ' after.
            Dim dt = Vm.RetrieveTaxData(filerId)

            If (dt.Rows.Count = 0) Then   'if filer not exist
                msg = "1"
            End If

            ' If txtTitle held text, clearing it raises TextChanged, so once SetEventHandlers has
            ' run BChange ends up True.
            ResetTaxData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1094-B")
        End Try
        Return msg
    End Function

    Private Sub IrsForm1094B_Load(sender As Object, e As EventArgs) Handles Me.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        ' Cleared before SetEventHandlers attaches the TextChanged handler, so earlier text
        ' changes do not mark the form as changed.
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = TaxSoftware.ViewModel.BaseVm.SoftwareTaxYear
    End Sub

    ''' <summary>
    ''' Lists only finished, non-void 1095-B forms of this filer. Any failure is reported and
    ''' clears the grid's data source.
    ''' </summary>
    Public Sub PopulateFilledRecipientsChange(id As Integer, dgv As DataGridView)
        Try
            Dim commandString As String = "Select distinct recip.RecipientEntityId As Id, bus.TaxId as RecipientTIN, bus.PersNameFirst as RecipientFirstName, bus.PersNameLast as RecipientLastName, bus.EntityName2 as RecipientCompanyName, recip.Id as RecipId, irs.ClientId as ClientId from BusinessEntity bus, Recipient recip, IrsFormData1095B irs where recip.RecipientEntityId = bus.Id And irs.RecipientId = recip.Id And irs.IsVoid=0 And irs.IsFinished = 1 and recip.FilerId = " & id

            ' The query runs through the host view model, so CurrentMdiHostVm must already be set.
            Dim dt As DataTable = _currMdiHostVm.GetDetails(commandString)
            For i = 0 To dt.Rows.Count - 1
                ' Each RecipientTIN is decrypted in place before binding, so the grid shows
                ' readable values; a failed decrypt goes to the Catch and clears the grid.
                dt.Rows(i).Item("RecipientTIN") = Utilities.DataEncryption.Decrypt(dt.Rows(i).Item("RecipientTIN"))
            Next
            dgv.DataSource = dt
            dgv.ClearSelection()
        Catch ex As Exception
            ' Guarded because a Nothing grid cannot have its data source cleared.
            If dgv IsNot Nothing Then dgv.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1094-B")
        End Try
    End Sub

    ''' <summary>
    ''' Clears all eleven boxes, including the state and postal code boxes that
    ''' ResetPayerAndRecipientData does not touch.
    ''' </summary>
    Private Sub ResetTaxData()
        txtAddressPostalCode.Text = String.Empty
        txtTitle.Text = String.Empty
        txtFilerEntityName1.Text = String.Empty
        txtTaxID.Text = String.Empty
        txtCompContactName.Text = String.Empty
        txtPhone.Text = String.Empty
        txtAddressStreetLine1.Text = String.Empty
        txtAddressStreetLine2.Text = String.Empty
        txtAddressCity.Text = String.Empty
        txtAddressStateOrProvince.Text = String.Empty
        txtTotalFormCount.Text = String.Empty
    End Sub

    Private Sub SetEventHandlers()
        ' Only txtTitle is watched, so edits to any other box never set BChange.
        AddHandler txtTitle.TextChanged, AddressOf TextBox_TextChanged
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
End Class
