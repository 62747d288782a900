' Drives a dialog for editing or creating either a payer/company (filer) or a recipient record.
' The constructor first maps the incoming entity type to plain Filer or Recipient, and records a
' form-type tag for the ACA, W-2 and W-2C variants. It then picks or creates the view model, binds
' the country and kind-of combos, and sets the caption, labels and panel layout before calling
' CopyVmToView. SetListOfStateOrProvince rebuilds the state list from the host's data for the
' chosen country, falling back to a free-text province box. The key-press handlers keep the
' numeric fields to digits.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class Filer
    Inherits System.Windows.Forms.Form

    Public WithEvents btnHelp As Button
    Public WithEvents btnSave As Button
    Public WithEvents btnSaveAndSetNew As Button
    Public WithEvents btnCancel As Button
    Public WithEvents btnDelete As Button
    Public WithEvents lblState As Label
    Public WithEvents Label21 As Label
    Public WithEvents lbKind As Label
    Public WithEvents txtContactName As TextBox
    Public WithEvents txtContactEmail As TextBox
    Public WithEvents cboKindOfPayer As ComboBox
    Public WithEvents cboKindOfEmployer As ComboBox
    Public WithEvents lbContactEmail As Label
    Public WithEvents lbType As Label
    Public WithEvents lbContactName As Label
    Public WithEvents txtEmail As TextBox
    Public WithEvents lbRecipientEmail As Label
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameMiddle As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents lbRecipientName As Label
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtFilerName2 As TextBox
    Public WithEvents lbAlternateName As Label
    Public WithEvents txtRecipientNameAlternate As TextBox
    Public WithEvents Label2 As Label
    Public WithEvents txtContactNumber As TextBox
    Public WithEvents lbContactFax As Label
    Public WithEvents tbProvince As TextBox
    Public WithEvents lbAccount As Label
    Public WithEvents txtAccount As TextBox

    Public Vm As StateCodeVm = New StateCodeVm()
    Private _IsChangeMade As Boolean = False
    Public Property IsChangeMade() As Boolean
        Get
            Return _IsChangeMade
        End Get
        Set
            _IsChangeMade = Value
        End Set
    End Property
    ''' <summary>
    ''' Set only in the constructor, to "ACACompany", "ACARecipient", "save", "w2" or "w2c". It
    ''' stays empty for a plain filer and a 1099 recipient, and later checks compare these exact
    ''' strings.
    ''' </summary>
    Private _GetFormType As String = String.Empty
    Public Property GetFormType() As String
        Get
            Return _GetFormType
        End Get
        Set
            _GetFormType = Value
        End Set
    End Property

    ''' <summary>
    ''' The entityType parameter is passed ByVal, so mapping it to Filer or Recipient below changes
    ''' only the local copy used for the rest of the setup.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm, ByVal currentFilerVm As FilerVm, ByVal currentRecipientVm As RecipientVm, ByVal entityType As EntityTypeEnum)
        InitializeComponent()
        Me._currMdiHostVm = currentMdiHostVm

        Me.Cursor = Cursors.WaitCursor
        ' The host view model's data is loaded before anything is bound, under a wait cursor.
        _currMdiHostVm.GetData()
        Me.Cursor = Cursors.Default
        Me._currFilerVm = currentFilerVm

        ' Each specialised entity type disables Delete and Save-and-New and is reduced to its base
        ' type. For example, Fw2Recipient becomes Recipient with the tag "w2", and F1099Recipient
        ' becomes Recipient with no tag.
        If entityType = EntityTypeEnum.FFiler Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Filer
        ElseIf entityType = EntityTypeEnum.FacaFiler Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Filer
            GetFormType = "ACACompany"
        ElseIf entityType = EntityTypeEnum.FacaRecipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "ACARecipient"
        ElseIf entityType = EntityTypeEnum.FRecipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "save"
        ElseIf entityType = EntityTypeEnum.Fw2Recipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "w2"
        ElseIf entityType = EntityTypeEnum.Fw2CRecipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "w2c"
        ElseIf entityType = EntityTypeEnum.F1099Recipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
        End If

        Me._entityType = entityType

        ' An entity counts as new only when the view model for its own kind is Nothing. A
        ' recipient with no currentRecipientVm is new even if a filer view model was supplied.
        If (entityType = EntityTypeEnum.Filer AndAlso currentFilerVm Is Nothing) OrElse
           (entityType = EntityTypeEnum.Recipient AndAlso currentRecipientVm Is Nothing) Then
            _isNewEntity = True
        End If

        If _isNewEntity Then
            btnDelete.Enabled = False
            ' A new recipient is built around the host and the current filer view model, a new
            ' filer around the host alone, each with 0 as the last argument.
            Me._vm = If(entityType <> EntityTypeEnum.Filer,
                New RecipientVm(Me._currMdiHostVm, currentFilerVm, 0),
                New FilerVm(Me._currMdiHostVm, 0))
        Else
            Me._vm = If(entityType <> EntityTypeEnum.Filer,
                currentRecipientVm, currentFilerVm)
        End If
        Threading.Thread.Sleep(50)
        ' The general country list is loaded first and replaced by the ACA country codes when the
        ' software is ACA or the tag is an ACA one. Because Or does not short-circuit, all three
        ' tests are evaluated.
        Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetCountryList)
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca Or GetFormType = "ACACompany" Or GetFormType = "ACARecipient" Then
            ds = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaCountryCode)
        End If
        ' The country combo is bound only when rows exist. With no rows it stays empty, and
        ' SetListOfStateOrProvince then exits early.
        If ds.Tables(0) IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
            cboCountry.DisplayMember = "Name"
            cboCountry.ValueMember = "Code"
            cboCountry.DataSource = ds.Tables(0)
        End If
        ' Only the display and value members are set here, because the state data source is
        ' assigned per country in SetListOfStateOrProvince.
        cboStateOrProvince.DisplayMember = "Name"
        cboStateOrProvince.ValueMember = "StateOrProvinceCode"
        cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        cboKindOfPayer.DisplayMember = "Value"
        cboKindOfPayer.ValueMember = "Key"
        cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        cboKindOfEmployer.DisplayMember = "Value"
        cboKindOfEmployer.ValueMember = "Key"
        Threading.Thread.Sleep(100)

        ' For example, a new recipient gets "New Recipient". Under ACA Software it gets "New
        ' Employee" instead, since any tag other than "ACACompany" reads as Employee.
        Me.Text = $"{If(_isNewEntity, "New", "Edit")} {If(entityType = EntityTypeEnum.Filer, "Payer/Company", "Recipient")}"
        If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
            Me.Text = $"{If(_isNewEntity, "New", "Edit")} {If(GetFormType = "ACACompany", "Company", "Employee")}"
        End If
        lbTaxId.Text = $"{If(entityType = EntityTypeEnum.Filer, "Payer/Company", "Recipient")} Tax Id:"
        If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
            lbTaxId.Text = $"{If(GetFormType = "ACACompany", "Company Tax Id:", "Employee TIN:")}"
        End If

        ' ACA recipients are identified by SSN only, so the EIN option is hidden and SSN is
        ' forced.
        If _currMdiHostVm.TaxSoftware.Contains("ACA Software") AndAlso entityType = EntityTypeEnum.Recipient Then
            optEIN.Visible = False
            optSSN.Checked = True
        End If

        If GetFormType = "ACARecipient" Then
            optEIN.Visible = False
            optSSN.Checked = True
        End If

        ' True means a recipient. Panel1 holds the filer fields and Panel2 the recipient fields,
        ' so exactly one of each pair is collapsed.
        Dim companyOrEmployee As Boolean = Not (entityType = EntityTypeEnum.Filer)
        splitFilerVsRecipientName.Panel1Collapsed = companyOrEmployee
        splitFilerVsRecipientName.Panel2Collapsed = Not companyOrEmployee

        splitFilerVsRecipientContactInfo.Panel1Collapsed = companyOrEmployee
        splitFilerVsRecipientContactInfo.Panel2Collapsed = Not companyOrEmployee
        ' This runs last, so the combos are already bound when the view model's values are copied
        ' into them.
        Me.CopyVmToView()
    End Sub
    ''' <summary>
    ''' The phone box accepts digits, backspace and a period; every other typed key is swallowed.
    ''' </summary>
    Private Sub IrsFormFilerPhone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhone.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Tax ID and contact number accept only digits and backspace.
    ''' </summary>
    Private Sub IrsFormFiler_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTaxId.KeyPress, txtContactNumber.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This public entry point refreshes the controls from the current view model.
    ''' </summary>
    Public Sub GetData()
        Me.CopyVmToView()
    End Sub
    Private Sub SetListOfStateOrProvince()

        ' The code to restore is captured before the list is rebuilt: SelectedValue when an item
        ' is selected, otherwise whatever text is typed in the combo.
        Dim stateOrProvinceCodePreviouslySelected As String = If(cboStateOrProvince.SelectedValue Is Nothing,
            cboStateOrProvince.Text, cboStateOrProvince.SelectedValue.ToString())
        cboStateOrProvince.SelectedItem = Nothing

        ' With no countries bound or none selected, the method stops after clearing the selection
        ' and leaves the previous state list in place.
        If cboCountry.Items.Count = 0 OrElse cboCountry.SelectedIndex < 0 Then

            Exit Sub
        End If
        ' Only the host's states whose CountryCode equals the selected country's value are kept.
        Dim q = _currMdiHostVm.ListOfStatesOrProvinces.Where(Function(s) s.CountryCode = cboCountry.SelectedValue).ToList()

        cboStateOrProvince.DataSource = q
        ' A country with no listed states switches to the cleared free-text province box and hides
        ' the combo.
        If q.Count = 0 Then
            tbProvince.Text = ""
            tbProvince.Visible = True
            cboStateOrProvince.Visible = False
            Exit Sub
        End If

        ' A non-empty previous code is reselected in the new list, so switching countries tries to
        ' keep the same state code.
        If stateOrProvinceCodePreviouslySelected <> String.Empty Then
            Threading.Thread.Sleep(50)
            cboStateOrProvince.SelectedValue = stateOrProvinceCodePreviouslySelected
            cboStateOrProvince.Visible = True
            tbProvince.Visible = False
        Else
            ' With nothing to restore, the members are reapplied and the selection is cleared, so
            ' the user must pick a state.
            cboStateOrProvince.DisplayMember = "Name"
            cboStateOrProvince.ValueMember = "StateOrProvinceCode"

            cboStateOrProvince.SelectedItem = Nothing
            cboStateOrProvince.Visible = True
            tbProvince.Visible = False
        End If
    End Sub

End Class
