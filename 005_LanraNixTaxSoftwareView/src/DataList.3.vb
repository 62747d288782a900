' DataList is a form for picking a filer company and its recipients for one IRS form type and
' showing that form's editor. The constructor builds the view model, places the matching form user
' control into the tab, and sets the title and which buttons show. CopyVmToView then fills the
' company combo from the view model's filers, keeping only some filers for the health-coverage
' form types. The view model is created in the constructor, so CopyVmToView must only run after
' construction. Two private helpers test a filer's tax ID type and country and return False for a
' missing filer.
Partial Friend Class DataList
    Inherits Form

    ''' <summary>
    ''' Builds the screen for one form type. The order matters: the designer controls must exist
    ''' before they are changed, and the view model must exist before CopyVmToView reads its filers.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As LanraNix.TaxSoftware.ViewModel.MdiHostVm, ByVal formType As LanraNix.TaxSoftware.Enums.IrsFormType)
        Me.CurrentMdiHostVm = currentMdiHostVm

        InitializeComponent()

        ' Turning off column generation makes both recipient grids show only the columns set up in
        ' the designer, whatever properties the bound items have.
        dgvRecipFormsNotReadyForFiling.AutoGenerateColumns = False
        dgvRecipFormsReadyForFiling.AutoGenerateColumns = False

        ' The view model gets the same host and form type as the form. CopyVmToView later reads
        ' its Filers list, so this must be created before that method is called.
        _vm = New ViewModel.DataListVm(currentMdiHostVm, formType)

        SelectedIrsForm = formType
        ' When the host's TaxSoftware text contains "ACA", the labels and title switch to employee
        ' wording. Several cases below set Me.Text again, so for those form types this title is
        ' replaced.
        If Me.CurrentMdiHostVm.TaxSoftware.Contains("ACA") Then
            lbReadyToFile.Text = "Employees (forms ready to file)"
            lblEmployees.Text = "Employees (forms not ready to file)"
            gbxRecipients.Text = "Employees"
            Text = "Company and Employee Selection"
        End If
        ' The tab is emptied first so it holds only the one editor added below. A form type with
        ' no case here leaves the tab empty.
        tabIrsForm.Controls.Clear()
        ' Each case adds one editor control, hands it the host view model, and moves it to the top
        ' of the tab. Some cases also add a note to the title that e-file is not supported.
        Select Case formType
            Case Enums.IrsFormType.Form1099Misc
                tabIrsForm.Controls.Add(IrsForm1099MiscUc1)
                IrsForm1099MiscUc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099MiscUc1.top = 0
            Case Enums.IrsFormType.Form1099Nec
                tabIrsForm.Controls.Add(IrsForm1099NecUc1)
                IrsForm1099NecUc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099NecUc1.top = 0
            Case Enums.IrsFormType.FormW2
                tabIrsForm.Controls.Add(UcIrsFormW2)
                UcIrsFormW2.CurrentMdiHostVm = currentMdiHostVm
                UcIrsFormW2.top = 0
            Case Enums.IrsFormType.FormW2C
                tabIrsForm.Controls.Add(IrsFormW2Cuc1)
                IrsFormW2Cuc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsFormW2Cuc1.top = 0
            Case Enums.IrsFormType.Form1098
                tabIrsForm.Controls.Add(IrsForm1098Uc1)
                IrsForm1098Uc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1098Uc1.top = 0
            Case Enums.IrsFormType.Form1098E
                tabIrsForm.Controls.Add(IrsForm1098Euc1)
                IrsForm1098Euc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsForm1098Euc1.top = 0
            Case Enums.IrsFormType.Form1098T
                tabIrsForm.Controls.Add(IrsForm1098Tuc1)
                IrsForm1098Tuc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1098Tuc1.top = 0
            Case Enums.IrsFormType.Form1099A
                tabIrsForm.Controls.Add(IrsForm1099Auc1)
                IrsForm1099Auc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsForm1099Auc1.top = 0
            Case Enums.IrsFormType.Form1099B
                tabIrsForm.Controls.Add(IrsForm1099Buc1)
                IrsForm1099Buc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099Buc1.top = 0
            Case Enums.IrsFormType.Form1099C
                tabIrsForm.Controls.Add(IrsForm1099Cuc1)
                IrsForm1099Cuc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099Cuc1.top = 0
            Case Enums.IrsFormType.Form1099Div
                tabIrsForm.Controls.Add(IrsForm1099DivUc1)
                IrsForm1099DivUc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099DivUc1.top = 0
            Case Enums.IrsFormType.Form1099G
                tabIrsForm.Controls.Add(IrsForm1099Guc1)
                IrsForm1099Guc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsForm1099Guc1.top = 0
            Case Enums.IrsFormType.Form1099Int
                tabIrsForm.Controls.Add(IrsForm1099IntUc1)
                IrsForm1099IntUc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099IntUc1.top = 0
            Case Enums.IrsFormType.Form1099Patr
                tabIrsForm.Controls.Add(IrsForm1099PatrUc1)
                IrsForm1099PatrUc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsForm1099PatrUc1.top = 0
            Case Enums.IrsFormType.Form1099R
                tabIrsForm.Controls.Add(IrsForm1099Ruc1)
                IrsForm1099Ruc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099Ruc1.top = 0
            Case Enums.IrsFormType.Form1099S
                tabIrsForm.Controls.Add(IrsForm1099Suc1)
                IrsForm1099Suc1.CurrentMdiHostVM = currentMdiHostVm
                IrsForm1099Suc1.top = 0
            Case Enums.IrsFormType.Form5498
                tabIrsForm.Controls.Add(IrsForm5498Uc1)
                IrsForm5498Uc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsForm5498Uc1.top = 0
            Case Enums.IrsFormType.WGambling
                tabIrsForm.Controls.Add(IrsFormW2GUc1)
                IrsFormW2GUc1.CurrentMdiHostVM = currentMdiHostVm
                Me.Text = "Payer and Recipient Selection   ---   This software does not support E-File for this form type"
                IrsFormW2GUc1.top = 0
            Case Enums.IrsFormType.FormW3
                tabIrsForm.Controls.Add(UcIrsFormW3)
                UcIrsFormW3.CurrentMdiHostVm = currentMdiHostVm
                ' For W-3, both the editor and the cbGetCalvitro check box are made visible. The
                ' 1094 transmittal cases below hide that check box instead.
                UcIrsFormW3.Visible = True
                cbGetCalvitro.Visible = True
                UcIrsFormW3.top = 0
            Case Enums.IrsFormType.FormW3C
                tabIrsForm.Controls.Add(IrsFormW3Cuc1)
                IrsFormW3Cuc1.CurrentMdiHostVm = currentMdiHostVm
                IrsFormW3Cuc1.top = 0
            Case Enums.IrsFormType.Form1095B
                tabIrsForm.Controls.Add(IrsForm1095Buc1)
                IrsForm1095Buc1.CurrentMdiHostVM = currentMdiHostVm
                ' For 1095-B and 1095-C, the e-file note is added to the title only when the
                ' shared SoftwareTitle contains the text tested. Otherwise the title is left as it
                ' was.
                If ViewModel.BaseVm.SoftwareTitle.Contains("LaserLink") Then
                    Me.Text = "Payer and Recipient Selection" & "   ---   This software does not support E-File for this form type"
                End If

                IrsForm1095Buc1.top = 0
            Case Enums.IrsFormType.Form1095BTransmittal
                tabIrsForm.Controls.Add(IrsForm1094Bvb1)
                IrsForm1094Bvb1.CurrentMdiHostVm = currentMdiHostVm
                cbGetCalvitro.Visible = False
                IrsForm1094Bvb1.top = 0
            Case Enums.IrsFormType.FormC1095
                tabIrsForm.Controls.Add(IrsForm1095Cuc1)
                IrsForm1095Cuc1.CurrentMdiHostVM = currentMdiHostVm
                If ViewModel.BaseVm.SoftwareTitle.Contains("LaserLink") Then
                    Me.Text = "Payer and Recipient Selection" & "   ---   This software does not support E-File for this form type"
                End If

                IrsForm1095Cuc1.top = 0
            Case Enums.IrsFormType.Form1094CTransmittal
                tabIrsForm.Controls.Add(IrsForm1094Cuc1)
                IrsForm1094Cuc1.CurrentMdiHostVM = currentMdiHostVm
                cbGetCalvitro.Visible = False
                IrsForm1094Cuc1.top = 0
            Case Enums.IrsFormType.Form1096
                tabIrsForm.Controls.Add(IrsForm1096Uc1)
                IrsForm1096Uc1.CurrentMdiHostVm = currentMdiHostVm
                lbFilingMethod.Visible = True
                cbGetCalvitro.Visible = True         'Showing if the form is 1096.
                IrsForm1096Uc1.top = 0
        End Select

        ' The transmittal and summary forms (W-3, W-3C, 1096, 1094-C, 1095-B transmittal) get no
        ' New or Delete button and no search. 1095-B and 1095-C allow Delete and search but not
        ' New. Every other type gets all three.
        If formType = Enums.IrsFormType.FormW3 Or formType = Enums.IrsFormType.Form1096 Or formType = Enums.IrsFormType.FormW3C Or formType = Enums.IrsFormType.Form1094CTransmittal Or formType = Enums.IrsFormType.Form1095BTransmittal Then
            cmdDelete.Visible = False
            cmdNew.Visible = False
            txtSearch.Enabled = False
        ElseIf formType = Enums.IrsFormType.Form1095B Or formType = Enums.IrsFormType.FormC1095 Then
            cmdDelete.Visible = True
            cmdNew.Visible = False
            txtSearch.Enabled = True
        Else
            cmdDelete.Visible = True
            cmdNew.Visible = True
            txtSearch.Enabled = True
        End If

        ' A fixed item size one pixel high, with flat buttons, makes the tab headers nearly
        ' invisible, so the tab control shows only its page.
        TabControl1.Appearance = TabAppearance.FlatButtons
        TabControl1.ItemSize = New Size(0, 1)
        TabControl1.SizeMode = TabSizeMode.Fixed

        ' Called once, after all controls are set up.
        Utilities.MyMsg.FlushMemory()

    End Sub
    ''' <summary>
    ''' Chains to the main constructor first, so CurrentFilerId is set only after that constructor
    ''' has finished. Code in that constructor therefore cannot see the filer id.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As LanraNix.TaxSoftware.ViewModel.MdiHostVm, ByVal formType As LanraNix.TaxSoftware.Enums.IrsFormType, ByVal filerId As Int32)
        Me.New(currentMdiHostVm, formType)
        CurrentFilerId = filerId
    End Sub
    ''' <summary>
    ''' Fills the company combo box. It clears the search box first, then builds a fresh binding
    ''' list, so any earlier list is replaced rather than added to.
    ''' </summary>
    Public Sub CopyVmToView()
        Dim companies As New System.ComponentModel.BindingList(Of ViewModel.FilerVm)
        txtSearch.Text = String.Empty

        ' An empty FilerVm goes first, so the combo's first entry is blank and nothing looks
        ' chosen at the start.
        companies.Add(New ViewModel.FilerVm)

        ' For the four health-coverage form types, a filer is listed only if the country-name
        ' query returns at least one row for its CountryCode. Every other type lists all filers.
        ' Example: with filers A and B where only A's code returns rows, a 1095-C list is blank
        ' entry, A.
        Select Case SelectedIrsForm
            Case Enums.IrsFormType.FormC1095
                For Each filer As ViewModel.FilerVm In _vm.Filers
                    ' The array has two slots, and only the second one is filled with the country
                    ' code parameter.
                    Dim parameters(1) As SQLite.SQLiteParameter
                    parameters(1) = New SQLite.SQLiteParameter("@CountryCode", filer.CountryCode.ToString)
                    Dim ds As DataSet = Utilities.DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, Utilities.QueryBuilder.GetAcaSelfCountryName, parameters)
                    ' Checks that the first result table has rows. A query returning zero rows
                    ' leaves the filer out of the list.
                    If (Not IsNothing(ds.Tables(0))) AndAlso (Not ds.Tables(0).Rows.Count = 0) Then
                        companies.Add(filer)
                    End If
                Next

            Case Enums.IrsFormType.Form1095B
                For Each filer As ViewModel.FilerVm In _vm.Filers
                    Dim parameters(1) As SQLite.SQLiteParameter
                    parameters(1) = New SQLite.SQLiteParameter("@CountryCode", filer.CountryCode.ToString)
                    Dim ds As DataSet = Utilities.DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, Utilities.QueryBuilder.GetAcaSelfCountryName, parameters)
                    If (Not IsNothing(ds.Tables(0))) AndAlso (Not ds.Tables(0).Rows.Count = 0) Then
                        companies.Add(filer)
                    End If
                Next

            Case Enums.IrsFormType.Form1094CTransmittal
                For Each filer As ViewModel.FilerVm In _vm.Filers
                    Dim parameters(1) As SQLite.SQLiteParameter
                    parameters(1) = New SQLite.SQLiteParameter("@CountryCode", filer.CountryCode.ToString)
                    Dim ds As DataSet = Utilities.DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, Utilities.QueryBuilder.GetAcaSelfCountryName, parameters)
                    If (Not IsNothing(ds.Tables(0))) AndAlso (Not ds.Tables(0).Rows.Count = 0) Then
                        companies.Add(filer)
                    End If
                Next

            Case Enums.IrsFormType.Form1095BTransmittal
                For Each filer As ViewModel.FilerVm In _vm.Filers
                    Dim parameters(1) As SQLite.SQLiteParameter
                    parameters(1) = New SQLite.SQLiteParameter("@CountryCode", filer.CountryCode.ToString)
                    Dim ds As DataSet = Utilities.DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, Utilities.QueryBuilder.GetAcaSelfCountryName, parameters)
                    If (Not IsNothing(ds.Tables(0))) AndAlso (Not ds.Tables(0).Rows.Count = 0) Then
                        companies.Add(filer)
                    End If
                Next

            Case Else
                For Each filer As ViewModel.FilerVm In _vm.Filers
                    companies.Add(filer)
                Next

        End Select
        ' The prompt text depends on the current caption of lblCompany. If it contains
        ' "Payer/Company", the text comes from SelectPayer; otherwise it is the fixed company
        ' prompt.
        cboCompany.DataSource = companies
        If lblCompany.Text.Contains("Payer/Company") Then
            txtCompList.Text = SelectPayer
        Else
            txtCompList.Text = "Select Company"
        End If
        ' Each entry shows its LocationAndName, and SelectedValue gives the filer's Id. The blank
        ' first entry also supplies these properties from a new FilerVm.
        cboCompany.DisplayMember = "LocationAndName"
        cboCompany.ValueMember = "Id"
        ' Clearing the text leaves the combo showing nothing selected after binding.
        cboCompany.Text = String.Empty

        Dim m As New ViewModel.MdiHostVm
        ' A separate MdiHostVm is created only to work out the drop-down width from the combo's
        ' current items.
        cboCompany.DropDownWidth = m.DropDownWidth(cboCompany)
    End Sub
    ''' <summary>
    ''' Returns True only when a filer is given and its IsTaxIdSsn flag is set. A missing filer
    ''' counts as False.
    ''' </summary>
    Private Function CheckFedId(ByVal filer As ViewModel.FilerVm) As Boolean
        If filer Is Nothing Then
            Return False
        ElseIf filer.IsTaxIdSsn Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns True only when a filer is given and its CountryCode equals "US". Any other code, or
    ''' a missing filer, gives False.
    ''' </summary>
    Private Function CheckPayerAddressUS(ByVal filer As ViewModel.FilerVm) As Boolean
        If filer Is Nothing Then
            Return False
        ElseIf (filer.CountryCode = "US") Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
