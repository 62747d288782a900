' Drives a report-criteria window: the user picks a report type, then, depending on the type, a
' tax form, a payer, a recipient and a sort order, and each combo's change handler enables, resets
' or repopulates the combos that follow it. The view models supply the placeholder and "all"
' strings that the handlers compare against combo text, and they fill the payer and recipient
' lists. Preview passes the current selections to a ReportContainerVm, and only if it loads a
' report does the code map the sort choice to a column name in OrderField and call ViewReport.
' GetReport maps the report type and form to a report name in Cr1, decrypts identifier columns in
' reportData, and re-sorts Table1 by tax id. The screen expects selections in order, report type
' first and then tax form, payer and recipient, because each earlier handler resets the later
' combos to their placeholders.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Type
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraReports.UI
Imports Microsoft.VisualBasic.ApplicationServices

Partial Friend Class Reports
    ''' <summary>
    ''' Host view model that supplies the software edition, the per-form availability flags, the
    ''' help file names and the drop-down width calculation; its SoftwareVersion decides whether
    ''' labels read Company/Employee or Payer/Recipient.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As LanraNix.TaxSoftware.ViewModel.MdiHostVm
    ''' <summary>
    ''' Supplies the sentinel display strings (SelectPayer, AllPayers, SelectRecipient and so on)
    ''' that the handlers compare with combo text, and fills the payer and recipient combos.
    ''' </summary>
    Private ReadOnly _vm As LanraNix.TaxSoftware.ViewModel.ReportsVm
    ''' <summary>
    ''' Receives the chosen form, report, payer, recipient and sort in cmdPreview_Click; a False
    ''' result from its LoadReport stops the preview.
    ''' </summary>
    Private ReadOnly _viewer As LanraNix.TaxSoftware.ViewModel.ReportContainerVm
    Dim _dataset1 As DataSet
    Public clientReport As DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' Starts empty and is set by GetReport from the report type and form; when no case matches, it
    ''' keeps its previous value.
    ''' </summary>
    Public Cr1 As String = String.Empty
    Public Cr2 As String
    Public ReportPath As String

    Public Sub New(currentMdiHostVm As LanraNix.TaxSoftware.ViewModel.MdiHostVm)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _currMdiHostVm = currentMdiHostVm
        _vm = New ReportsVm(currentMdiHostVm)
        _viewer = New LanraNix.TaxSoftware.ViewModel.ReportContainerVm()
        ' The title is decided by a substring of the host's TaxSoftware text, while the rest of
        ' the form switches on the SoftwareVersion enum.
        If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
            Me.Text = "Companies & Employees Reports"
        End If
        ' Gives reportData a typed DataSetReports instance before any preview; cmdPreview_Click
        ' replaces it again before each ViewReport.
        reportData = New DataSetReports
    End Sub

    Public Sub GetData()
        _vm.GetData()
    End Sub

    Public Form As String
    Public Report As String
    Public Copy As String
    Public Format As String
    Public Continuation As String
    Public PrintLayout As String
    Public Page As String
    Public Orderby As String
    ''' <summary>
    ''' Set by cmdPreview_Click to a column name followed by one space, for example "R_LNAME ", and
    ''' passed on as the secondary sort key.
    ''' </summary>
    Public OrderField As String
    Public StateFiling As Boolean
    Public reportData As DataSet

    ''' <summary>
    ''' Reacts to a payer choice by setting up the recipient, sort and preview controls for the
    ''' current report type; with only one payer entry, it just disables the recipient combo.
    ''' </summary>
    Private Sub cboPayer_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboPayer.SelectedIndexChanged
        Dim strPayer As String
        If cboPayer.Items.Count = 1 Then
            cboRecipient.Enabled = False
            Exit Sub
        End If
        ' When no payer value is selected, SelectedValue is Nothing and ToString throws; the
        ' exception ends the handler without changing any control.
        Try
            strPayer = cboPayer.SelectedValue.ToString
        Catch ex As Exception
            Exit Sub
        End Try
        Select Case cboReports.Text
            ' Payer/recipient info covers every recipient of the payer, so the recipient combo is
            ' locked to the "all" text and preview is allowed at once.
            Case _vm.PayerRecipientInfo
                cboSort.Enabled = True
                cmdPreview.Enabled = True
                cboRecipient.Enabled = False
                cboRecipient.Text = _vm.AllRecipients
                pnlRecipient.Enabled = False
                cboSort.Focus()

            Case _vm.CompanyEmployeeReport
                cboSort.Enabled = True
                cmdPreview.Enabled = True
                cboRecipient.Enabled = False
                cboRecipient.Text = "All Employees"
                pnlRecipient.Enabled = False
                cboSort.Focus()

            Case _vm.SummaryReport
                ' The DataSource must be detached before Items.Clear, because a WinForms ComboBox
                ' does not allow its Items to be changed while it is data-bound.
                cboRecipient.DataSource = Nothing
                cboRecipient.Items.Clear()
                Dim tf = cboTaxForms.Text
                ' A specific payer needs a recipient choice before preview; either "all" text
                ' (payers or employers) skips recipient selection.
                If cboPayer.Text <> _vm.AllPayers And cboPayer.Text <> _vm.AllEmployers Then 'Individual payer selected
                    pnlRecipient.Enabled = True
                    cboRecipient.Enabled = True
                    ' The tax form text is captured before RecipientList and written back after
                    ' it, so the chosen form stays shown whatever the refill does to cboTaxForms.
                    _vm.RecipientList(strPayer, cboRecipient, tf) 'Re-populate summary recipients list
                    cboTaxForms.Text = tf
                    If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                        cboRecipient.Text = "Select Employee(s)"
                    Else
                        cboRecipient.Text = _vm.SelectRecipient
                    End If
                    cboRecipient.Focus()
                Else 'All Payers selected
                    ' The payer still shows its placeholder, which happens when the tax form has
                    ' just been chosen and no payer has been picked, so sort stays off.
                    If cboPayer.Text = _vm.SelectPayer Then 'first time load
                        cboSort.Enabled = False
                    Else
                        pnlRecipient.Enabled = False
                        cboRecipient.Enabled = False
                        cboRecipient.Text = _vm.AllRecipients
                        cboSort.Text = _vm.SelectSortOption
                        cboSort.Enabled = True
                        ' Preview is allowed only when an "all" payer is chosen in an enabled
                        ' combo; for example, "All Payers" with the payer combo enabled turns
                        ' preview on.
                        If (cboPayer.Text = _vm.AllPayers Or cboPayer.Text = _vm.AllEmployers) And cboPayer.Enabled = True Then
                            cmdPreview.Enabled = True
                        Else
                            cmdPreview.Enabled = False
                        End If
                    End If
                End If
            Case _vm.TotalsReport
                cboRecipient.DataSource = Nothing
                cboRecipient.Items.Clear()
                ' Only the AllPayers text is tested here; any other payer text, AllEmployers
                ' included, repopulates the recipient list for that payer.
                If cboPayer.Text <> _vm.AllPayers Then
                    Dim tf = cboTaxForms.Text
                    _vm.RecipientList(strPayer, cboRecipient, tf)
                    cboTaxForms.Text = tf
                    cboRecipient.Text = _vm.SelectRecipient
                Else
                    pnlRecipient.Enabled = False
                    cboRecipient.Enabled = False
                    cboRecipient.Text = _vm.SelectRecipient
                    cmdPreview.Enabled = True
                End If

                ' RecipientCount decides preview from the refilled recipient list; if that leaves
                ' both recipient and preview disabled while a payer could be picked, the user is
                ' told the payer has no data.
                RecipientCount()
                If cboReports.Text.Contains(_vm.TotalsReport) Then
                    If Not cboRecipient.Enabled AndAlso Not cmdPreview.Enabled AndAlso cboPayer.Enabled Then
                        MsgBox("There is no data for this payer.")
                    End If
                End If
        End Select


    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboRecipient.SelectedIndexChanged
        ' Choosing the "none" entry means there is nothing to report, so sort and preview are both
        ' turned off.
        If cboRecipient.Text = _vm.NoneRecipient Then
            cboSort.Enabled = False
            cmdPreview.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hands the criteria to the report container, then maps the sort choice to a column name and
    ''' shows the report, but only after LoadReport succeeds.
    ''' </summary>
    Private Sub cmdPreview_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdPreview.Click
        If cboSort.Text = _vm.SelectSortOption Then
        End If
        ' If recipients are listed but the placeholder is still showing, the first entry is
        ' selected so that SelectedValue below has a value, and then the placeholder text is put
        ' back on screen.
        If (cboRecipient.Items.Count > 0 AndAlso cboRecipient.Text = _vm.SelectRecipient) Then
            cboRecipient.SelectedIndex = 0
            cboRecipient.Text = _vm.SelectRecipient
        End If

        With _viewer
            .StrTaxForm = cboTaxForms.Text
            .StrReport = cboReports.Text
            ' The payer's bound value, not its display text, becomes the viewer's filter.
            If cboPayer.Items.Count > 0 Then .StrWhere = cboPayer.SelectedValue.ToString()
            ' With an empty recipient list, StrRecipient is not touched and keeps whatever the
            ' viewer already held.
            If cboRecipient.Items.Count > 0 Then
                If cboRecipient.SelectedValue = Nothing Then
                    cboRecipient.SelectedValue = 0
                End If
                .StrRecipient = cboRecipient.SelectedValue.ToString()
            End If
            .StrSort = cboSort.Text
            ' A failed load leaves OrderField, reportData and the viewer display unchanged.
            If .LoadReport() = False Then
                Exit Sub
            End If
        End With

        ' Maps the sort text to a data column, each followed by one space: TIN to R_SSN, First
        ' Name to R_FNAME, Last Name to R_LNAME. The placeholder or any other text falls back to
        ' R_SSN.
        If cboSort.Text = "TIN" Then
            OrderField = "R_SSN" & " "
        ElseIf cboSort.Text = "First Name" Then
            OrderField = "R_FNAME" & " "
        ElseIf cboSort.Text = "Last Name" Then
            OrderField = "R_LNAME" & " "
        ElseIf cboSort.Text = "Company Name" Then
            ' For W-2, 1098-T and W-2G, "Company Name" sorts by R_LNAME; for other forms it sorts
            ' by R_NAME2.
            If cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1098t) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2G) Then
                OrderField = "R_LNAME" & " "
            Else
                OrderField = "R_NAME2" & " "
            End If
        Else
            OrderField = "R_SSN" & " "
        End If

        ' A fresh dataset is created so ViewReport starts from empty tables rather than rows from
        ' an earlier preview.
        reportData = New DataSetReports
        Me.ViewReport()
    End Sub


    ''' <summary>
    ''' Builds the report list and the four sort options in a fixed order; the order matters because
    ''' cboTaxForms_SelectedValueChanged removes index 3 ("Company Name") and appends it back at the
    ''' end.
    ''' </summary>
    Private Sub frmPrintCriteria_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ReportList()
        cboSort.Items.Clear()
        cboSort.Items.Add("TIN")
        cboSort.Items.Add("First Name")
        cboSort.Items.Add("Last Name")
        cboSort.Items.Add("Company Name")
        cboSort.Text = _vm.SelectSortOption

    End Sub

    ''' <summary>
    ''' Items are appended without clearing, so the list is built once, from the Load handler. The
    ''' ACA edition gets Company/Employee wording and no Totals Report; other editions get
    ''' Payer/Recipient and Totals.
    ''' </summary>
    Private Sub ReportList()
        cboReports.Items.Add("List of Payers Report")
        cboReports.Items.Add("List of Recipients Report")

        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            lbPayer.Text = "Select Company"
            cboPayer.Text = "Select Company"
            lbRecipients.Text = "Select Employee"
            cboRecipient.Text = "Select Employee(s)"
            cboReports.Items.Add("Company/Employee Report")
        Else
            cboReports.Items.Add("Payer/Recipient Report")
        End If

        cboReports.Items.Add("Summary Report")
        If _currMdiHostVm.SoftwareVersion <> ApplicationPermissionEnum.ACA Then
            cboReports.Items.Add("Totals Report")
        End If
    End Sub

    ''' <summary>
    ''' Fills the tax form combo with the forms the host marks as available for the current edition,
    ''' in the order shown. If the host has no application settings, the list is left empty.
    ''' </summary>
    Private Sub TaxFormList()
        ' A second view model instance, used here only to read the TotalsReport text.
        Dim ReportsVms = New ReportsVm(CType(Nothing, ApplicationPermissionEnum))
        cboTaxForms.Items.Clear()
        If _currMdiHostVm.GetApplicationSettings = String.Empty Then
            Exit Sub
        End If
        ' FedSt offers up to seventeen forms, plus 1095-B and 1095-C outside the Totals report;
        ' TR1096 offers a subset of eleven; ACA offers only the two 1095 forms.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.FedSt Then
            If _currMdiHostVm.AvailW2 Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2))
            If _currMdiHostVm.Avail1098 Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098))
            If _currMdiHostVm.Avail1098E Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098e))
            If _currMdiHostVm.Avail1098T Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1098t))
            If _currMdiHostVm.Avail1099A Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099a))
            If _currMdiHostVm.Avail1099B Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099B))
            If _currMdiHostVm.Avail1099C Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099C))
            If _currMdiHostVm.Avail1099Div Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099DIV))
            If _currMdiHostVm.Avail1099G Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099G))
            If _currMdiHostVm.Avail1099Int Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099INT))
            If _currMdiHostVm.Avail1099Misc Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Misc))
            If _currMdiHostVm.Avail1099Nec Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Nec))
            If _currMdiHostVm.Avail1099Patr Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1099Patr))
            If _currMdiHostVm.Avail1099R Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099R))
            If _currMdiHostVm.Avail1099S Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099S))
            If _currMdiHostVm.Avail5498 Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f5498))
            If _currMdiHostVm.AvailW2g Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2G))

            ' The 1095 forms are left out of the Totals report, which matches GetReport's Totals
            ' mapping, where neither 1095 form has a report name.
            If cboReports.Text <> ReportsVms.TotalsReport Then
                If _currMdiHostVm.Avail9594B Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095B1))
                If _currMdiHostVm.Avail9594C Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095C1))
            End If
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TR1096 Then
            If _currMdiHostVm.AvailW2 Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2))
            If _currMdiHostVm.Avail1098 Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098))
            If _currMdiHostVm.Avail1098T Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1098t))
            If _currMdiHostVm.Avail1099B Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099B))
            If _currMdiHostVm.Avail1099C Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099C))
            If _currMdiHostVm.Avail1099Div Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099DIV))
            If _currMdiHostVm.Avail1099Int Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099INT))
            If _currMdiHostVm.Avail1099Misc Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Misc))
            If _currMdiHostVm.Avail1099Nec Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Nec))
            If _currMdiHostVm.Avail1099R Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099R))
            If _currMdiHostVm.Avail1099S Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099S))
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            If cboReports.Text <> ReportsVms.TotalsReport Then
                If _currMdiHostVm.Avail9594B Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095B1))
                If _currMdiHostVm.Avail9594C Then cboTaxForms.Items.Add(Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095C1))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the window from the Close button.
    ''' </summary>
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves Cancel at False so the close always proceeds.
    ''' </summary>
    Private Sub Reports_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Repositions the panels so their top-to-bottom order follows the order of entry. For list and
    ''' payer/recipient reports, payer is at 70, recipient at 135 and tax form at 200. For summary
    ''' and totals reports the tax form moves to the top at 70, ahead of payer and recipient.
    ''' </summary>
    Private Sub cboReports_Click(sender As Object, e As EventArgs) Handles cboReports.Click
        If cboReports.Text = _vm.MasterReport Then
            pnlPayer.Top = 70
            pnlRecipient.Top = 135
            pnlTaxForm.Top = 200
        ElseIf cboReports.Text = _vm.PayerRecipientInfo OrElse cboReports.Text.Contains("Company/Employee Report") Then
            pnlPayer.Top = 70
            pnlRecipient.Top = 135
            pnlTaxForm.Top = 200
        ElseIf cboReports.Text = _vm.SummaryReport Then
            pnlPayer.Top = 135
            pnlRecipient.Top = 200
            pnlTaxForm.Top = 70
        ElseIf cboReports.Text = _vm.TotalsReport Then
            pnlPayer.Top = 135
            pnlRecipient.Top = 200
            pnlTaxForm.Top = 70
        End If
    End Sub

    ''' <summary>
    ''' Picks the help file by edition (ACA, FedSt, or the TR file for any other edition), resolves
    ''' it against the application folder and opens it at the host's report help topic.
    ''' </summary>
    Private Sub cmdHelp_Click(sender As Object, e As EventArgs) Handles cmdHelp.Click
        Dim helpFile As String
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            helpFile = _currMdiHostVm.HelpFileAca
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.FedSt Then
            helpFile = _currMdiHostVm.Helpfile
        Else
            helpFile = _currMdiHostVm.HelpfileTR
        End If
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & helpFile, HelpNavigator.Topic, _currMdiHostVm.ReportHelpTopic)
    End Sub
    ''' <summary>
    ''' Resets every downstream control when the report type changes. List reports need no payer,
    ''' recipient or form, so those are disabled and preview is enabled at once. Payer/recipient
    ''' reports load an unfiltered payer list and wait for a payer. Summary and totals reports fill
    ''' the tax form list first and keep payer, recipient and preview disabled until a form is
    ''' chosen.
    ''' </summary>
    Public Sub cboReports_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboReports.SelectedValueChanged
        'The following code specifies what combo box controls show up based
        'upon the selection of report type.
        If cboReports.Text = _vm.MasterReport OrElse cboReports.Text = _vm.RecipientsReport Then
            cboPayer.Enabled = False
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                cboPayer.Text = "Select Company"
            Else
                cboPayer.Text = _vm.SelectPayer
            End If
            pnlPayer.Enabled = False
            cboRecipient.Enabled = False
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                cboRecipient.Text = "Select Employee(s)"
            Else
                cboRecipient.Text = _vm.SelectRecipient
            End If
            pnlRecipient.Enabled = False
            cboTaxForms.Items.Clear()
            cboTaxForms.Text = _vm.SelectTaxForm
            cboTaxForms.Enabled = False
            pnlTaxForm.Enabled = False
            lbTaxForm.Text = _vm.SelectTaxForm
            cboSort.Enabled = True
            cmdPreview.Enabled = True
            pnlPayer.Top = 70
            pnlRecipient.Top = 135
            pnlTaxForm.Top = 200
        ElseIf cboReports.Text = _vm.RecipientsReport Then
        ElseIf cboReports.Text = _vm.PayerRecipientInfo OrElse cboReports.Text.Contains("Company/Employee Report") Then
            ' The payer list is loaded without a form filter, because this report does not ask for
            ' a tax form.
            _vm.PayerList(cboPayer)
            pnlPayer.Enabled = True
            cboPayer.Enabled = True
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                cboPayer.Text = "Select Company"
            Else
                cboPayer.Text = _vm.SelectPayer
            End If
            ' The width is recalculated after the list is refilled so it fits the new entries.
            cboPayer.DropDownWidth = _currMdiHostVm.DropDownWidth(cboPayer)
            cboRecipient.Enabled = False
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                cboRecipient.Text = "Select Employee(s)"
            Else
                cboRecipient.Text = _vm.SelectRecipient
            End If
            pnlRecipient.Enabled = False
            cboTaxForms.Items.Clear()
            cboTaxForms.Text = _vm.SelectTaxForm
            cboTaxForms.Enabled = False
            pnlTaxForm.Enabled = False
            lbTaxForm.Text = _vm.SelectTaxForm
            cboSort.Text = _vm.SelectSortOption
            cboSort.Enabled = False
            cmdPreview.Enabled = False
            pnlPayer.Top = 70
            pnlRecipient.Top = 135
            pnlTaxForm.Top = 200
        ElseIf cboReports.Text = _vm.SummaryReport Then 'Re-arrange items on the "Tax Form" options
            pnlTaxForm.Enabled = True
            cboTaxForms.Enabled = True
            cboTaxForms.Items.Clear()
            ' TaxFormList reads cboReports.Text, which already holds the summary choice, so the
            ' 1095 forms are offered here.
            TaxFormList()
            cboTaxForms.Text = _vm.SelectTaxForm
            lbTaxForm.Text = "Select Form to Run Summary Report"
            pnlPayer.Top = 135
            pnlRecipient.Top = 200
            pnlTaxForm.Top = 70
            cboPayer.Enabled = False
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                cboPayer.Text = "Select Company"
            Else
                cboPayer.Text = _vm.SelectPayer
            End If
            pnlPayer.Enabled = False
            cboRecipient.Enabled = False
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                cboRecipient.Text = "Select Employee(s)"
            Else
                cboRecipient.Text = _vm.SelectRecipient
            End If
            pnlRecipient.Enabled = False 'Change to false if there are multiple recipients in a list'
            cboSort.Enabled = False
            cboSort.Text = _vm.SelectSortOption
            cmdPreview.Enabled = False
        ElseIf cboReports.Text = _vm.TotalsReport Then 'Re-arrange items on the "Tax Form" options
            pnlTaxForm.Enabled = True
            cboTaxForms.Enabled = True
            cboTaxForms.Items.Clear()
            TaxFormList()
            cboTaxForms.Text = _vm.SelectTaxForm
            lbTaxForm.Text = "Select Form to Run Totals Report"
            pnlPayer.Top = 135
            pnlRecipient.Top = 200
            pnlTaxForm.Top = 70
            cboPayer.Enabled = False
            cboPayer.Text = _vm.SelectPayer
            pnlPayer.Enabled = False
            cboRecipient.Enabled = False
            cboRecipient.Text = _vm.SelectRecipient
            pnlRecipient.Enabled = False 'Change to false if there are multiple recipients in a list'
            cboSort.Enabled = False
            cboSort.Text = _vm.SelectSortOption
            cmdPreview.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' A new tax form refills the payer list for that form and puts payer and recipient back to
    ''' their placeholders, so a payer must be chosen again before preview. It also adjusts the sort
    ''' options for the form.
    ''' </summary>
    Private Sub cboTaxForms_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboTaxForms.SelectedValueChanged
        _vm.PayerList(cboPayer, cboTaxForms.Text)
        cboPayer.Enabled = True
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            cboPayer.Text = "Select Company"
        Else
            cboPayer.Text = _vm.SelectPayer
        End If
        pnlPayer.Enabled = True
        cmdPreview.Enabled = False
        pnlRecipient.Enabled = False
        cboRecipient.Enabled = False
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            cboRecipient.Text = "Select Employee(s)"
        Else
            cboRecipient.Text = _vm.SelectRecipient
        End If
        ' For the forms listed here the "Company Name" sort is removed; for any other form it is
        ' restored. For example, choosing W-2 with four options removes index 3, and later
        ' choosing 1099-MISC with three options appends it again. Both steps assume "Company Name"
        ' is always the last option.
        If cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098e) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1098t) _
         OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f5498Esa) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f5498Sa) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2G) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f3921) _
         OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f3922) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095B1) OrElse cboTaxForms.Text = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095C1) Then
            If cboSort.Items.Count = 4 Then
                cboSort.Items.RemoveAt(3)
            End If
        Else
            If cboSort.Items.Count = 3 Then
                cboSort.Items.Add("Company Name")
            End If
        End If
        ' Sort stays disabled until a payer or recipient choice enables it.
        cboSort.Enabled = False
        cboPayer.DropDownWidth = _currMdiHostVm.DropDownWidth(cboPayer)
    End Sub
    ''' <summary>
    ''' Enables preview when the recipient list has more than one entry, or when the payer text
    ''' contains "All Payers" or "All Companies" and the payer combo is enabled; otherwise preview
    ''' is disabled. For example, a specific payer whose recipient list holds one entry leaves
    ''' preview off.
    ''' </summary>
    Private Sub RecipientCount()
        If cboRecipient.Items.Count > 1 Then
            cmdPreview.Enabled = True
        ElseIf (cboPayer.Text.Contains("All Payers") OrElse cboPayer.Text.Contains("All Companies")) And cboPayer.Enabled = True Then
            cmdPreview.Enabled = True
        Else
            cmdPreview.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' For summary reports, sort becomes available only once a real recipient replaces the
    ''' placeholder text. Totals reports keep sort off because GetReport sorts them by tax id alone.
    ''' </summary>
    Private Sub cboRecipient_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboRecipient.SelectedValueChanged

        Select Case cboReports.Text
            Case "Summary Report"
                If cboRecipient.Text <> "Select Recipient(s)" AndAlso cboRecipient.Text <> "Select Employee(s)" Then
                    cboSort.Enabled = True
                Else
                    cboSort.Enabled = False
                End If
            Case "Totals Report"
                cboSort.Enabled = False
        End Select

        RecipientCount()
    End Sub

    Private Sub cboReports_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReports.SelectedIndexChanged
    End Sub

    Private Sub cboTaxForms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTaxForms.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Sets Cr1 and the window title from the report type and form, then turns encrypted identifier
    ''' columns in reportData back into plain values and re-sorts Table1. The ByRef parameters are
    ''' only read here, never assigned.
    ''' </summary>
    Private Sub GetReport(ByRef reports As String, Optional ByRef forms As String = "", Optional ByRef copies As String = "", Optional ByRef continuationPage As String = "", Optional ByRef layout As String = "", Optional ByRef pages As String = "", Optional ByRef sortOrder As String = "")

        ' The report name is chosen only when copies is empty; otherwise Cr1 and the title keep
        ' their current values.
        If copies = "" Then
            Select Case reports
                Case "List of Payers Report"
                    Cr1 = "rpt_PayerList"
                    Me.Text = "View List of Payers Report"
                Case "List of Recipients Report"
                    Cr1 = "rpt_PayeeList"
                    Me.Text = "View List of Recipients Report"
                Case "Payer/Recipient Report"
                    Cr1 = "rpt_PayerInfo"
                    Me.Text = "View Payer/Recipient Reports"
                Case "Company/Employee Report"
                    Cr1 = "rpt_PayerInfo"
                    Me.Text = "View Company/Employee Reports"
                Case "Summary Report"
                    Me.Text = "View Summary Reports"
                    ' A form with no case here, such as 3921, leaves Cr1 at its previous value.
                    Select Case forms
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098)
                            Cr1 = "rpt_info1098"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098e)
                            Cr1 = "rpt_info1098e"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1098t)
                            Cr1 = "rpt_info1098t"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095B1)
                            Cr1 = "rpt_info1095b1"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095C1)
                            Cr1 = "rpt_info1095c1"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099A)
                            Cr1 = "rpt_info99a"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099B)
                            Cr1 = "rpt_info1099b"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099C)
                            Cr1 = "rpt_info1099c"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099DIV)
                            Cr1 = "rpt_info1099div"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099G)
                            Cr1 = "rpt_info99g"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099INT)
                            Cr1 = "rpt_info1099int"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Misc)
                            Cr1 = "rpt_info1099misc"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Nec)
                            Cr1 = "rpt_info1099nec"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1099Patr)
                            Cr1 = "rpt_info99Patr"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099R)
                            Cr1 = "rpt_info99r"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099S)
                            Cr1 = "rpt_info99s"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.f5498)
                            Cr1 = "rpt_info5498"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2G)
                            Cr1 = "rpt_infoW2g"
                        Case Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2)
                            Cr1 = "rpt_infow2"
                    End Select
                Case "Totals Report"
                    Me.Text = "View totals Reports"
                    ' Each form is tested separately; the W-2 totals use a report name of its own.
                    ' The 1095 forms have no totals report, which matches their omission from the
                    ' Totals form list.
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098) Then Cr1 = "rpt_info1098totals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1098e) Then Cr1 = "rpt_info1098etotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1098t) Then Cr1 = "rpt_info1098Ttotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099A) Then Cr1 = "rpt_info1099Atotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099B) Then Cr1 = "rpt_info1099Btotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099C) Then Cr1 = "rpt_info1099Ctotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099DIV) Then Cr1 = "rpt_info1099DIVtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099G) Then Cr1 = "rpt_info99Gtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099INT) Then Cr1 = "rpt_info1099INTtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Misc) Then Cr1 = "rpt_info1099MISCtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099Nec) Then Cr1 = "rpt_info1099NECtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.F1099Patr) Then Cr1 = "rpt_info99Patrtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099R) Then Cr1 = "rpt_info1099Rtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1099S) Then Cr1 = "rpt_info1099Stotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f5498) Then Cr1 = "rpt_info5498totals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2G) Then Cr1 = "rpt_infoW2gtotals"
                    If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.W2) Then Cr1 = "rpt_infow3"
                Case "Error"
                    Me.Text = "Import Error List"
                    Cr1 = "rpt_ErrorList"
                Case "Calvitro"
                    Me.Text = "Calvitro List"
                    Cr1 = "rpt_CalvitroList"
                Case "Export"
                    Me.Text = "Exported Payer/Recipients List"
                    Cr1 = "exported.rdlc"
            End Select

        End If

        ' For the reports not excluded here, every row of Table1 has its R_SSN, FEDERALID and
        ' TaxId values decrypted, where those columns exist. Decryption must come first so the
        ' sort below orders plain values.
        If reports <> "Error" And reports <> "LaserGenerated" And reports <> "Preprinted" And reports <> "Calvitro" And reports <> "Export" Then

            For i As Integer = 0 To reportData.Tables("Table1").Rows.Count - 1
                If reportData.Tables("Table1").Columns.Contains("R_SSN") Then
                    reportData.Tables("Table1").Rows(i)("R_SSN") = DataEncryption.Decrypt(reportData.Tables("Table1").Rows(i)("R_SSN").ToString)
                End If
                If reportData.Tables("Table1").Columns.Contains("FEDERALID") Then
                    reportData.Tables("Table1").Rows(i)("FEDERALID") = DataEncryption.Decrypt(reportData.Tables("Table1").Rows(i)("FEDERALID").ToString)
                End If

                If reportData.Tables("Table1").Columns.Contains("TaxId") Then
                    ' A TaxId of "***" is left as stored and is not passed to Decrypt.
                    If reportData.Tables("Table1").Rows(i)("TaxId").Equals("***") Then
                    Else
                        reportData.Tables("Table1").Rows(i)("TaxId") = DataEncryption.Decrypt(reportData.Tables("Table1").Rows(i)("TaxId").ToString)

                    End If
                End If
            Next

            'for FEDERALID
            Dim columnName = "FEDERALID"
            ' The sort key is FEDERALID when that column exists, otherwise TaxId.
            If reportData.Tables("Table1").Columns.Contains("FEDERALID") Then
                columnName = "FEDERALID"
            ElseIf reportData.Tables("Table1").Columns.Contains("TaxId") Then
                columnName = "TaxId"
            End If
            'end for FEDERALID

            Dim dt As DataTable
            Dim view As DataView
            dt = reportData.Tables("Table1")
            view = dt.DefaultView
            ' Most reports sort by tax id and then by the caller's sort order, for example
            ' "FEDERALID, R_LNAME " when OrderField is passed. The payer list and totals reports
            ' sort by tax id alone.
            If Not (reports = "List of Payers Report" OrElse reports = "Totals Report") Then
                view.Sort = columnName & ", " & sortOrder
            ElseIf reports = "List of Payers Report" OrElse reports = "Totals Report" Then
                view.Sort = columnName
            End If
            ' ToTable copies the rows in view order. Clearing Table1 and merging the copy back
            ' keeps the same typed table object but leaves its rows in sorted order.
            dt = view.ToTable
            reportData.Tables("Table1").Clear()
            reportData.Tables("Table1").Merge(dt)
            dt.Clear()
        End If

        ' The 1095-B report also decrypts FEDERALID and R_SSN in Table2, row by row, without
        ' re-sorting it.
        If forms = Utilities.EnumUtil.GetEnumDescription(IrsFormType.f1095B1) Then
            For i As Integer = 0 To reportData.Tables("Table2").Rows.Count - 1
                If reportData.Tables("Table2").Columns.Contains("FEDERALID") Then
                    reportData.Tables("Table2").Rows(i)("FEDERALID") = DataEncryption.Decrypt(reportData.Tables("Table2").Rows(i)("FEDERALID").ToString)
                End If
                If reportData.Tables("Table2").Columns.Contains("R_SSN") Then
                    reportData.Tables("Table2").Rows(i)("R_SSN") = DataEncryption.Decrypt(reportData.Tables("Table2").Rows(i)("R_SSN").ToString)
                End If
            Next
        End If
    End Sub

    Private Sub chk99DIV_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

End Class
