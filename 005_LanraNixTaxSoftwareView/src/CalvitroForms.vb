' Lets the user move tax-form recipients, or whole filers, from a pending list to a done list,
' either for e-filing or for export. The mode is set by whether the window caption contains
' "Export" and by the SinglePayer/MultiplePayer radio buttons. Data flows in steps. Picking a form
' type loads filers. Picking a filer in cboPayer loads its recipients. btnCalvitro hands the
' selected rows to Vm and opens CalvitroProgress, and btnReset sends done rows back to pending.
' LabChange runs after each list change to keep the counts and buttons in step. Two timers refresh
' the web token every 13 minutes and close the window after the 19th refresh.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' One e-file or export session window; the wording fields below are set in Load and shared by
''' every handler that builds label or message text.
''' </summary>
Public Class CalvitroForms
    ''' <summary>
    ''' Supplied by the constructor; its SoftwareVersion chooses between the ACA form list, help
    ''' file and video link and the tax-form ones, and its connection flags gate btnCalvitro.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVm
    Private filerList As New BindingList(Of FilerVm)
    ''' <summary>
    ''' Source of every DataTable bound to the three lists and sink for the rows collected in
    ''' btnCalvitro_Click and btnReset_Click; the same instance is handed to CalvitroProgress.
    ''' </summary>
    Public Vm As New CalvitroFormsVm
    ''' <summary>
    ''' Created here so that FormClosed can close both companion windows even in Export mode, where
    ''' Load never replaces them.
    ''' </summary>
    Public NewCalvitroNote As New CalvitroNote
    Public CalvitroOnScreen As New CalviTroOnScreen
    ''' <summary>
    ''' MDI parent for the companion windows and the window that SetOtherFormsEnable disables along
    ''' with all its MDI children.
    ''' </summary>
    Private _host As Form
    Private Const StrPayer As String = "Payer"
    Private Const StrCompany As String = "Company"

    ''' <summary>
    ''' Singular filer word, "Payer" or "Company", chosen in Load; the plural and payee fields below
    ''' follow the same choice.
    ''' </summary>
    Dim _strFiler As String

    Private Const StrPayers As String = "Payers"
    Private Const StrCompanies As String = "Companies"
    Dim _strFilers As String

    Dim _strPayee As String
    Private Const StrRecipient As String = "Recipient"
    Private Const StrEmployee As String = "Employee"
    Private Const StrRecipients As String = "Recipients"
    Private Const StrEmployees As String = "Employees"
    Dim _strPayees As String
    ''' <summary>
    ''' The fragments below are joined with the wording fields, e.g. Selected &amp; "Recipients"
    ''' &amp; ToCalvitro gives "Select Recipients to E-file".
    ''' </summary>
    Const CalvitroOnScreenInstruction As String = " E-file On-Screen Instructions"
    ''' <summary>
    ''' Compared with MultiplePayer.Text in Load; a match switches all wording from payer/recipient
    ''' to company/employee.
    ''' </summary>
    Const Companies = "Multiple Companies"
    Const Selected As String = "Select "
    Const ToExport As String = " to export"
    Const Exported As String = " exported"
    Const ToCalvitro As String = " to E-file"
    Const Efiled As String = " E-filed"
    ''' <summary>
    ''' Opened by cmdVideo_Click for every software version except ACA.
    ''' </summary>
    Private Const StrUrl As String = "https://support.example/hc/en-us/articles/210240406-How-to-E-file-through-the-Software-Video"
    ''' <summary>
    ''' Opened by cmdVideo_Click when the software version is ACA.
    ''' </summary>
    Private Const StrUrlAca As String = "https://support.example/hc/en-us/articles/210239846"
    ''' <summary>
    ''' Companion windows and the form list are set up only outside Export mode, so in Export mode
    ''' cboForm is left with whatever items the designer gave it. Every run then clears the
    ''' bindings, picks the wording, refreshes the counts and starts the token timers.
    ''' </summary>
    Private Sub CalvitroForms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Me.Text.Contains("Export") Then
            ' Placed just to the right of this window's width, at the top of the host.
            NewCalvitroNote = New CalvitroNote With {.TaxTitle = Vm.CdSoftware, .MdiParent = _host, .Location = New Point(Me.Width + 3, 0)}
            NewCalvitroNote.Show()

            CalvitroOnScreen = New CalviTroOnScreen With {.Text = BaseVm.SoftwareTitle & CalvitroOnScreenInstruction}
            ' The two tabs swap places: the tab for the active product sits at left 2 and the
            ' other is pushed to 380; ACA also gets a taller window.
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PermissionAca Then
                ' Widen the window size
                CalvitroOnScreen.tabACA.Left = 2
                CalvitroOnScreen.TabLLTR.Left = 380
                CalvitroOnScreen.Height = 620
                ' Besides filling the form list this drops one sort option, so cboSort must
                ' already hold at least four items.
                AcaFormList()
            Else
                CalvitroOnScreen.tabACA.Left = 380
                CalvitroOnScreen.TabLLTR.Left = 2
                TaxFormList()
            End If
            CalvitroOnScreen.StartPosition = FormStartPosition.Manual
            CalvitroOnScreen.MdiParent = _host
            ' Right-aligned inside the host with a 20 px margin, e.g. host width 1200 and window
            ' width 400 give x = 780.
            CalvitroOnScreen.Location = New Point(_host.Width - CalvitroOnScreen.Width - 20, 0)
            CalvitroOnScreen.Show()
        End If
        ' Clear forms to prepair for calvitro.
        cboPayer.DataSource = Nothing
        RecipientsToCalvitro.DataSource = Nothing
        RecipientsEfiled.DataSource = Nothing

        ' The radio button's own caption decides the vocabulary, so renaming it in the designer
        ' changes every label and message.
        If MultiplePayer.Text = Companies Then
            _strFiler = StrCompany
            _strFilers = StrCompanies
            _strPayee = StrEmployee
            _strPayees = StrEmployees
        Else
            _strFiler = StrPayer
            _strFilers = StrPayers
            _strPayee = StrRecipient
            _strPayees = StrRecipients
        End If
        ' 2 is neither 0 nor 1, so LabChange clears no selection and only refreshes counts and
        ' buttons.
        LabChange(2)

        ' The timers start only once the window has loaded, so the 13-minute refresh cycle is
        ' counted from Load.
        Call InitialTokenRefresh()
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist. CdSoftware is set only when the
    ''' settings string is non-empty; otherwise Vm keeps its own default. LLorRIA maps to "LL",
    ''' TaxRpt to "TR", and any other version to "ACA". Load later passes this value to the note
    ''' window as TaxTitle.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm, ByVal host As Form)

        Call InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _host = host
        If currentMdiHostVm.GetApplicationSettings <> String.Empty Then
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PermissionLLorRIA Then
                Vm.CdSoftware = "LL"
            ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PermissionTaxRpt Then
                Vm.CdSoftware = "TR"
            Else
                Vm.CdSoftware = "ACA"
            End If
        End If
    End Sub
    ''' <summary>
    ''' The link depends only on the ACA permission; all other versions share one link.
    ''' </summary>
    Private Sub cmdVideo_Click(sender As Object, e As EventArgs) Handles cmdVideo.Click
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PermissionAca Then
            WebApiCall.OpenSite(StrUrlAca)
        Else
            WebApiCall.OpenSite(StrUrl)
        End If

    End Sub

    ''' <summary>
    ''' The item text itself is what later handlers pass to Vm as the form type, e.g. "1099-NEC"
    ''' goes to GetFilerByFormType unchanged.
    ''' </summary>
    Private Sub TaxFormList()
        cboForm.Items.Add("1099-MISC")
        cboForm.Items.Add("1099-NEC")
        cboForm.Items.Add("W-2")
        cboForm.Items.Add("1099-DIV")
        cboForm.Items.Add("1099-INT")
        cboForm.Items.Add("1099-B")
        cboForm.Items.Add("1099-C")
        cboForm.Items.Add("1099-R")
        cboForm.Items.Add("1099-S")
        cboForm.Items.Add("1098")
        cboForm.Items.Add("1098-T")
    End Sub
    ''' <summary>
    ''' RemoveAt(3) throws ArgumentOutOfRangeException if cboSort has fewer than four items at this
    ''' point.
    ''' </summary>
    Private Sub AcaFormList()
        cboForm.Items.Add("1095-B")
        cboForm.Items.Add("1095-C")

        cboSort.Items.RemoveAt(3)
    End Sub
    ''' <summary>
    ''' Unbinding all three lists lets Items.Clear be called afterwards and stops rows from a
    ''' previous filer or form type from showing.
    ''' </summary>
    Private Sub ResetLists()
        filerList.Clear()
        cboPayer.DataSource = Nothing
        RecipientsToCalvitro.DataSource = Nothing
        RecipientsEfiled.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires on the button being cleared, so switching modes runs both handlers
    ''' and ResetLists() runs twice.
    ''' </summary>
    Private Sub SinglePayer_CheckedChanged(sender As Object, e As EventArgs) Handles SinglePayer.CheckedChanged
        ResetLists()
        cboPayer.Enabled = True
        ' ResetLists() must run first: Items.Clear throws while a DataSource is set, and ResetLists() sets it
        ' to Nothing.
        cboPayer.Items.Clear()
        cboSort.Enabled = True
        ' In Export mode no form type is needed, so cboForm is disabled and payers come from
        ' GetPayersToExport(2); the 2 feeds the payer combo, while 0 and 1 fill the pending and
        ' done lists elsewhere.
        If Me.Text.Contains("Export") Then
            cboForm.Enabled = False
            labSelectToCalvitro.Text = Selected & _strPayees & ToExport
            labSelectEfiled.Text = _strPayees & Exported
            lbRecipentOrPayer.Text = _strPayees
            lbRecipentsOrPayers.Text = _strPayees

            Dim dtPayers As DataTable
            dtPayers = Vm.GetPayersToExport(2)
            ' ValueMember is set before DataSource, the same order cboPayer_SelectedValueChanged
            ' relies on to get the Id as SelectedValue.
            cboPayer.ValueMember = "Id"
            cboPayer.DataSource = dtPayers
            cboPayer.DisplayMember = "EntityName1"
            ' With no payers, both lists and the combo text are blanked so nothing from an earlier
            ' payer stays on screen.
            If dtPayers.Rows.Count = 0 Then
                RecipientsToCalvitro.DataSource = Nothing
                RecipientsEfiled.DataSource = Nothing
                cboPayer.Text = ""
            End If
        Else
            cboForm.Enabled = True
            labSelectToCalvitro.Text = Selected & _strPayees & ToCalvitro
            labSelectEfiled.Text = _strPayees & Efiled
            lbRecipentOrPayer.Text = _strPayees
            lbRecipentsOrPayers.Text = _strPayees
        End If

    End Sub

    ''' <summary>
    ''' In Multiple mode the lists hold filers rather than recipients, so cboPayer and cboSort are
    ''' disabled. The notice appears only when this button becomes checked, because the handler also
    ''' fires when it is cleared.
    ''' </summary>
    Private Sub MultiplePayer_CheckedChanged(sender As Object, e As EventArgs) Handles MultiplePayer.CheckedChanged
        cboPayer.Enabled = False
        ResetLists()
        cboSort.Enabled = False
        If Me.Text.Contains("Export") Then
            If MultiplePayer.Checked Then
                MsgBox("You have selected the Multiple " & _strFilers & " option to export. This will automatically export all available " & _strPayees & " for the " & _strFilers & " selected." & vbCrLf &
               vbCrLf & "If you do not want to export available " & _strPayees & ", please use the Single " & _strFiler & " option.",
               MsgBoxStyle.ApplicationModal,
               "Export Multiple " & _strFilers & " Notice")
            End If
            cboForm.Enabled = False
            labSelectToCalvitro.Text = Selected & _strFilers & ToExport
            labSelectEfiled.Text = _strFilers & Exported
            ' Same order as in SinglePayer_CheckedChanged: ResetLists() already dropped the DataSource,
            ' so clearing Items is allowed.
            cboPayer.Items.Clear()


            ' The list handlers are detached while rebinding so that binding and clearing do not
            ' run LabChange or open the CalvitroReport dialog; they are reattached once both lists
            ' are empty of selection.
            RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
            RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

            RecipientsEfiled.DisplayMember = "EntityName1"
            RecipientsEfiled.ValueMember = "id"
            RecipientsToCalvitro.DisplayMember = "EntityName1"
            RecipientsToCalvitro.ValueMember = "id"
            ' Argument 0 fills the pending (to export) list and 1 the done (exported) list.
            RecipientsToCalvitro.DataSource = Vm.GetPayersToExport(0)
            RecipientsEfiled.DataSource = Vm.GetPayersToExport(1)

            ' Binding a ListBox selects its first row; -1 clears that so both lists start with
            ' nothing selected.
            RecipientsToCalvitro.SelectedIndex = -1
            RecipientsEfiled.SelectedIndex = -1

            AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
            AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
        Else
            ' In e-file mode filers depend on the form type, so the form and sort selections are
            ' cleared and the user must pick a form again, which reloads the lists through
            ' cboForm_SelectedValueChanged.
            If MultiplePayer.Checked Then
                MsgBox("You have selected the Multiple " & _strFilers & " option to e-file. This will automatically e-file all available " & _strPayees & " for the " & _strFilers & " selected." & vbCrLf &
               vbCrLf & "If you do not want to e-file available " & _strPayees & ", please use the Single " & _strFiler & " option.",
               MsgBoxStyle.ApplicationModal,
               "E-filing Multiple " & _strFilers & " Notice")
            End If
            cboForm.Enabled = True
            labSelectToCalvitro.Text = Selected & _strFilers & ToCalvitro
            labSelectEfiled.Text = _strFilers & Efiled
            cboPayer.Items.Clear()
            cboForm.SelectedIndex = -1
            cboSort.SelectedIndex = -1

            LabChange(2)
        End If
    End Sub

    ''' <summary>
    ''' Multiple mode binds filers for the chosen form straight into both lists. Single mode fills
    ''' cboPayer with those filers (argument 2), and selecting one there then loads its recipients.
    ''' Nothing happens while no form is selected.
    ''' </summary>
    Private Sub cboForm_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboForm.SelectedValueChanged
        If MultiplePayer.Checked Then
            If cboForm.SelectedItem IsNot Nothing Then

                RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                RecipientsEfiled.DisplayMember = "EntityName1"
                RecipientsEfiled.ValueMember = "id"
                RecipientsToCalvitro.DisplayMember = "EntityName1"
                RecipientsToCalvitro.ValueMember = "id"
                RecipientsToCalvitro.DataSource = Vm.GetFilerByFormType(cboForm.SelectedItem.ToString, 0)
                RecipientsEfiled.DataSource = Vm.GetFilerByFormType(cboForm.SelectedItem.ToString, 1)

                RecipientsToCalvitro.SelectedIndex = -1
                RecipientsEfiled.SelectedIndex = -1

                AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
            End If
        End If

        If SinglePayer.Checked Then
            If cboForm.SelectedItem IsNot Nothing Then
                Dim payerTable As DataTable
                payerTable = Vm.GetFilerByFormType(cboForm.SelectedItem.ToString, 2)
                cboPayer.ValueMember = "Id"
                cboPayer.DataSource = payerTable
                cboPayer.DisplayMember = "EntityName1"
                ' The drop-down width comes from a fresh MdiHostVm's DropDownWidth for cboPayer,
                ' not from _currMdiHostVm.
                Dim currMdiHostVm As New MdiHostVm
                cboPayer.DropDownWidth = currMdiHostVm.DropDownWidth(cboPayer)

                ' A form type with no filers blanks both lists and the combo text, so recipients
                ' of a previously chosen filer do not remain.
                If payerTable.Rows.Count = 0 Then
                    RecipientsToCalvitro.DataSource = Nothing
                    RecipientsEfiled.DataSource = Nothing
                    cboPayer.Text = ""
                End If

            End If
        End If

        LabChange(2)

    End Sub

    ''' <summary>
    ''' Loads the recipients of the chosen filer into both lists. The e-file path uses the selected
    ''' form type and sort. The export path, taken when no form type is selected, lists by payer
    ''' alone, sorted by "TIN". An empty combo only blanks its text.
    ''' </summary>
    Private Sub cboPayer_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedValueChanged
        If SinglePayer.Checked Then
            If cboForm.SelectedItem IsNot Nothing Then
                If cboPayer.Items.Count > 0 Then
                    Dim i As Integer
                    ' cboPayer gets its ValueMember before its DataSource, so SelectedValue is the Id
                    ' as soon as the box is bound (under Mono no later change event would load the lists).
                    If cboPayer.SelectedValue IsNot Nothing AndAlso Integer.TryParse(cboPayer.SelectedValue.ToString, i) Then                 ' when filter kicks in the selected value goes to null and crashes. added the check.

                        RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                        RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
                        RecipientsToCalvitro.ValueMember = "fid"
                        ' Recipients show "TaxIdAndEntityName" and carry "fid" as value; 0 loads
                        ' the pending list and 1 the done list, sorted by whatever text cboSort
                        ' shows.
                        RecipientsToCalvitro.DataSource = Vm.GetEmployeeByFormType(cboForm.SelectedItem.ToString, 0, cboPayer.SelectedValue.ToString, cboSort.Text.ToString)

                        RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                        RecipientsEfiled.ValueMember = "fid"
                        RecipientsEfiled.DataSource = Vm.GetEmployeeByFormType(cboForm.SelectedItem.ToString, 1, cboPayer.SelectedValue.ToString, cboSort.Text.ToString)

                        RecipientsToCalvitro.SelectedIndex = -1
                        RecipientsEfiled.SelectedIndex = -1

                        AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    End If
                Else
                    cboPayer.Text = ""
                End If
            ElseIf Me.Text.Contains("Export") Then
                If cboPayer.Items.Count > 0 Then
                    Dim ipayerId As Integer ' did not need variable added the if to get value at integer level
                    If cboPayer.SelectedValue IsNot Nothing AndAlso Integer.TryParse(cboPayer.SelectedValue.ToString, ipayerId) Then

                        RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                        RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
                        RecipientsToCalvitro.ValueMember = "fid"
                        RecipientsToCalvitro.DataSource = Vm.GetEmployeeToExport(0, cboPayer.SelectedValue.ToString, "TIN")

                        RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                        RecipientsEfiled.ValueMember = "fid"
                        RecipientsEfiled.DataSource = Vm.GetEmployeeToExport(1, cboPayer.SelectedValue.ToString, "TIN")

                        RecipientsToCalvitro.SelectedIndex = -1
                        RecipientsEfiled.SelectedIndex = -1

                        AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    End If
                Else
                    cboPayer.Text = ""
                End If
            End If
        End If
        ' Runs whether or not the lists were rebound, so the counts always match the current
        ' lists.
        LabChange(2)
    End Sub

    ''' <summary>
    ''' Clears the done list without firing its handler, which would otherwise run LabChange(1) and
    ''' could open the report dialog; LabChange(0) calls this so that a selection in one list clears
    ''' the other.
    ''' </summary>
    Public Sub ResetEfiled()
        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
        RecipientsEfiled.SelectedIndex = -1
        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The mirror of ResetEfiled for the pending list, called by LabChange(1).
    ''' </summary>
    Public Sub ResetToCalvitro()
        RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
        RecipientsToCalvitro.SelectedIndex = -1
        AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
    End Sub


    ''' <summary>
    ''' The connection is tested only when CheckInternetConnection is on, and a form type is
    ''' required only outside Export mode. Shared BaseUrl and PartnerSite are copied into Vm, and
    ''' the button stays disabled until LabChange at the end turns it back on, if rows are still
    ''' selected.
    ''' </summary>
    Private Sub btnCalvitro_Click(sender As Object, e As EventArgs) Handles btnCalvitro.Click
        If _currMdiHostVm.CheckInternetConnection Then
            If Not _currMdiHostVm.IsInternetConnected() Then
                MsgBox("Unable to connect to the Internet." & vbCrLf & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
                Exit Sub
            End If
        End If
        If cboForm.SelectedItem Is Nothing AndAlso Not Me.Text.Contains("Export") Then
            MsgBox("Please select a tax form type.", MsgBoxStyle.Exclamation, "E-file My Forms")
            Exit Sub
        End If
        Dim frm As CalvitroProgress
        If cboForm.SelectedItem IsNot Nothing Then Vm.ResetDataTable(cboForm.SelectedItem.ToString)
        Vm.BaseUrl = BaseUrl
        Vm.PartnerSite = PartnerSite
        Vm.CalvitroResult = String.Empty
        frm = New CalvitroProgress(Vm, Me)
        btnCalvitro.Enabled = False
        If Me.Text.Contains("Export") Then
            Dim cnt As Integer
            Dim strPayerId As String
            ' Single Payer
            If SinglePayer.Checked Then
                ' A new TableList per run means only this run's selected rows are sent; the
                ' pending list's "fid" column identifies each recipient.
                Vm.TableList = New List(Of DataTable)

                ' A payer must be selected here; the pending list can only hold rows after one was
                ' chosen in cboPayer.
                strPayerId = cboPayer.SelectedValue.ToString
                Vm.Oldpayer = strPayerId

                For idx As Integer = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                    Vm.CollectRecipientsToExport(CType(RecipientsToCalvitro.SelectedItems(idx), DataRowView).Row("fid").ToString)
                Next
                ' "Payers_Recipients" is the same key RecipientsEfiled_SelectedIndexChanged passes
                ' to CalvitroReport in Export mode.
                Vm.SelectedItem = "Payers_Recipients"
                Vm.SelectedValue = cboPayer.SelectedValue.ToString
                ' The progress window built above is closed and rebuilt here, once Vm holds the
                ' collected rows.
                If frm Is Nothing Then
                    frm = New CalvitroProgress(Vm, Me)
                Else
                    frm.Close()
                    frm = New CalvitroProgress(Vm, Me)
                End If
                frm.Show()

            Else        ' Multiple Payers
                If MultiplePayer.Checked Then
                    Vm.TableList = New List(Of DataTable)

                    ' In Multiple mode the pending rows are payers, so their "Id" is read; DataRow
                    ' column lookup ignores case, so it matches the "id" ValueMember column.
                    For cnt = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.CollectRecipientsOfPayerToExport(CType(RecipientsToCalvitro.SelectedItems(cnt), DataRowView).Row("Id").ToString)
                    Next
                    Vm.SelectedItem = "Payers_Recipients"
                    Vm.SelectedValue = String.Empty
                    If frm Is Nothing Then
                        frm = New CalvitroProgress(Vm, Me)
                    Else
                        frm.Close()
                        frm = New CalvitroProgress(Vm, Me)
                    End If
                    frm.Show()

                End If
            End If
        Else
            Dim intCnt As Integer
            Vm.TableList = New List(Of DataTable)
            Vm.TableListFor94C = New List(Of DataTable)
            ' These lists are Shared, so they are emptied on every run and are seen by every
            ' CalvitroForms instance.
            CalvitroFormsVm.Result1095C = New List(Of Object)
            CalvitroFormsVm.Result1094C = New List(Of Object)
            ' Is1095C is fixed from the form text before any data is gathered, so Vm knows during
            ' collection whether 1094-C tables apply.
            If cboForm.SelectedItem.ToString() = "1095-C" Then
                Vm.Is1095C = True
            Else
                Vm.Is1095C = False
            End If
            ' Single Payer
            If SinglePayer.Checked Then
                Dim strPayerid As String
                strPayerid = cboPayer.SelectedValue.ToString
                Vm.Oldpayer = strPayerid
                ' For 1095-C the payer's 1094-C is fetched first, then each selected recipient's
                ' data. If any table in TableListFor94C has rows, e.g. tables with 0 and 3 rows,
                ' the user is warned and the 1094-C data is prepared too.
                If cboForm.SelectedItem.ToString() = "1095-C" Then
                    Vm.Get1094CByFiler("1094-C", cboPayer.SelectedValue.ToString, 0)

                    For idx As Integer = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.GetTaxDataByRecipient(cboForm.SelectedItem.ToString, CType(RecipientsToCalvitro.SelectedItems(idx), DataRowView).Row("fid").ToString)
                    Next
                    Dim AnyRecipient1094 As Boolean = False
                    For Each dtquery As DataTable In Vm.TableListFor94C
                        If dtquery.Rows.Count > 0 Then
                            AnyRecipient1094 = True
                        End If
                    Next
                    If AnyRecipient1094 Then
                        MsgBox("A 1094-C will be automatically created and associated to the 1095-Cs for " & "each payer e-filed.  You will be prompted to complete the 1094-C on the " & "next screen and it must be submitted to finish the e-file process. ", MsgBoxStyle.ApplicationModal, "Important Filing Notice")
                    End If
                    Vm.PrepareTaxData(cboForm.SelectedItem.ToString)
                    If AnyRecipient1094 Then
                        Vm.PrepareTaxData("1094-C")
                    End If
                Else
                    For idx As Integer = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.GetTaxDataByRecipient(cboForm.SelectedItem.ToString, CType(RecipientsToCalvitro.SelectedItems(idx), DataRowView).Row("fid").ToString)
                    Next
                    Vm.PrepareTaxData(cboForm.SelectedItem.ToString)
                End If

                Vm.SelectedItem = cboForm.SelectedItem.ToString
                Vm.SelectedValue = cboPayer.SelectedValue.ToString

            End If
            ' Multiple Payers
            If MultiplePayer.Checked Then
                ' Each selected filer's 1094-C is fetched before the 1095-C data of the same
                ' filers, with argument 0 for the pending side; the warning again appears only
                ' when a 1094-C table has rows.
                If cboForm.SelectedItem.ToString() = "1095-C" Then
                    For intFiler As Integer = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.Get1094CByFiler("1094-C", CType(RecipientsToCalvitro.SelectedItems(intFiler), DataRowView).Row("Id").ToString, 0)
                    Next

                    For intCnt = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.GetTaxDataByFiler(cboForm.SelectedItem.ToString, CType(RecipientsToCalvitro.SelectedItems(intCnt), DataRowView).Row("id").ToString, 0)
                    Next
                    Dim AnyRecipient1094 As Boolean = False
                    For Each dtquery As DataTable In Vm.TableListFor94C
                        If dtquery.Rows.Count > 0 Then
                            AnyRecipient1094 = True
                        End If
                    Next
                    If AnyRecipient1094 Then
                        MsgBox("A 1094-C will be automatically created and associated to the 1095-Cs for " & "each payer e-filed.  You will be prompted to complete the 1094-C on the " & "next screen and it must be submitted to finish the e-file process. ", MsgBoxStyle.ApplicationModal, "Important Filing Notice")
                    End If
                    Vm.PrepareTaxData(cboForm.SelectedItem.ToString)
                    Vm.PrepareTaxData("1094-C")
                Else
                    For intCnt = 0 To RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.GetTaxDataByFiler(cboForm.SelectedItem.ToString, CType(RecipientsToCalvitro.SelectedItems(intCnt), DataRowView).Row("Id").ToString, 0)
                    Next
                    Vm.PrepareTaxData(cboForm.SelectedItem.ToString)
                End If

                Vm.SelectedItem = cboForm.SelectedItem.ToString
                ' In Multiple mode cboPayer is cleared and disabled, so SelectedValue is usually
                ' Nothing and an empty string is passed instead.
                If Not cboPayer.SelectedValue Is Nothing Then
                    Vm.SelectedValue = cboPayer.SelectedValue.ToString
                Else
                    Vm.SelectedValue = String.Empty
                End If
            End If
            ' Only the e-file path disables the host and all its MDI children before the progress
            ' window opens; the export paths leave them enabled.
            Call SetOtherFormsEnable(False)
            If frm Is Nothing Then
                frm = New CalvitroProgress(Vm, Me)
            Else
                frm.Close()
                frm = New CalvitroProgress(Vm, Me)
            End If
            frm.Show()
        End If
        LabChange(2)
    End Sub

    ''' <summary>
    ''' Passing 0 makes LabChange clear the done list's selection first, so only one list holds a
    ''' selection at a time.
    ''' </summary>
    Private Sub RecipientsToCalvitro_SelectedIndexChanged(sender As Object, e As EventArgs)
        LabChange(0)
    End Sub
    ''' <summary>
    ''' 1 clears the pending selection, 0 clears the done selection, any other value clears neither.
    ''' The labels, the counts and the btnCalvitro and btnReset buttons are then rebuilt from the
    ''' current selections.
    ''' </summary>
    Private Sub LabChange(ByRef isEfiled As Integer)
        If isEfiled = 1 Then
            ResetToCalvitro()
        ElseIf isEfiled = 0 Then
            ResetEfiled()
        End If

        ' With a selection the label shows the selected count, and without one it shows the total.
        ' For example, 5 items with 2 selected gives "2  Recipients selected."; with none selected
        ' it gives "5  Recipients". lbCalvitroCount is hidden and serves only to hold the number.
        If Me.RecipientsToCalvitro.SelectedItems.Count > 0 Then
            btnSelectNoCalvitro.Text = "Deselect All"
            lbRecipentOrPayer.Text = IIf(MultiplePayer.Checked, _strFilers & " selected.", _strPayees & " selected.").ToString
            lbCalvitroCount.Text = Me.RecipientsToCalvitro.SelectedItems.Count.ToString
            lbRecipentOrPayer.Text = lbCalvitroCount.Text & "  " & lbRecipentOrPayer.Text
            btnCalvitro.Enabled = True
        Else
            btnSelectNoCalvitro.Text = "Select All"
            lbRecipentOrPayer.Text = IIf(MultiplePayer.Checked, _strFilers, _strPayees).ToString
            lbCalvitroCount.Text = Me.RecipientsToCalvitro.Items.Count.ToString
            lbRecipentOrPayer.Text = lbCalvitroCount.Text & "  " & lbRecipentOrPayer.Text
            btnCalvitro.Enabled = False
        End If
        ' The done list uses the "(s)" wording, e.g. 3 selected gives "3  Recipient(s) selected.";
        ' btnReset is enabled only while something here is selected.
        If Me.RecipientsEfiled.SelectedItems.Count > 0 Then
            lbEfiledCount.Text = Me.RecipientsEfiled.SelectedItems.Count.ToString
            btnSelectEfiled.Text = "Deselect All"
            lbRecipentsOrPayers.Text = IIf(MultiplePayer.Checked, _strFiler & "(s) selected.", _strPayee & "(s) selected.").ToString
            lbRecipentsOrPayers.Text = lbEfiledCount.Text & "  " & lbRecipentsOrPayers.Text
            btnReset.Enabled = True
        Else
            lbEfiledCount.Text = Me.RecipientsEfiled.Items.Count.ToString
            btnSelectEfiled.Text = "Select All"
            lbRecipentsOrPayers.Text = IIf(MultiplePayer.Checked, _strFilers, _strPayees).ToString
            lbRecipentsOrPayers.Text = lbEfiledCount.Text & "  " & lbRecipentsOrPayers.Text
            btnReset.Enabled = False
        End If
        ' Checked after every list refresh; closing runs FormClosing and FormClosed, which stop
        ' the timers and close the companion windows.
        If Vm.SessionExpired Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' In Multiple mode any selection in the done list opens a modal report, keyed by form type in
    ''' e-file mode or by "Payers_Recipients" in Export mode, with the caption changed for export.
    ''' </summary>
    Private Sub RecipientsEfiled_SelectedIndexChanged(sender As Object, e As EventArgs)
        LabChange(1)
        If MultiplePayer.Checked And Me.RecipientsEfiled.SelectedItems.Count > 0 Then
            If Not Me.Text.Contains("Export") Then
                Dim FileReportForm = New CalvitroReport(cboForm.SelectedItem.ToString)
                FileReportForm.ShowDialog()
            Else
                Dim FileReportForm = New CalvitroReport("Payers_Recipients")
                FileReportForm.Text = "Exported Payers/Recipients"
                FileReportForm.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks indexes from last to first: with 3 items i runs 0 to 2 and indexes 2, 1, 0 are
    ''' cleared. Each call fires the pending list's handler, so the done selection is also cleared.
    ''' </summary>
    Private Sub ResetNoCalvitro()
        Const cnt As Integer = 0
        Dim n As Integer = RecipientsToCalvitro.Items.Count - 1
        For i As Integer = cnt To n
            RecipientsToCalvitro.SetSelected(n - i, False)
        Next
    End Sub


    ''' <summary>
    ''' The button toggles: any selection means deselect all, none means select every row using the
    ''' same last-to-first walk.
    ''' </summary>
    Private Sub btnSelectNoCalvitro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectNoCalvitro.Click
        If Me.RecipientsToCalvitro.SelectedItems.Count > 0 Then
            ResetNoCalvitro()
        Else
            Const cnt As Integer = 0
            Dim n As Integer = RecipientsToCalvitro.Items.Count - 1
            For i As Integer = cnt To n
                RecipientsToCalvitro.SetSelected(n - i, True)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The handler is detached so the per-row changes neither run LabChange nor open the report
    ''' each time. It is reattached just before the final SetSelected, on index 0, so it runs once,
    ''' e.g. with 4 rows indexes 3, 2 and 1 change silently and 0 triggers it.
    ''' </summary>
    Private Sub btnSelectEfiled_Click(sender As Object, ByVal e As EventArgs) Handles btnSelectEfiled.Click
        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
        Dim n As Integer
        If Me.RecipientsEfiled.SelectedItems.Count > 0 Then
            n = RecipientsEfiled.Items.Count - 1
            For i As Integer = 0 To RecipientsEfiled.Items.Count - 1
                If i = n Then
                    AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                End If
                RecipientsEfiled.SetSelected(n - i, False)
            Next
        Else
            n = RecipientsEfiled.Items.Count - 1
            For i As Integer = 0 To RecipientsEfiled.Items.Count - 1
                If i = n Then
                    AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                End If
                RecipientsEfiled.SetSelected(n - i, True)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sends the selected rows back to pending after confirmation. Single mode gathers the selected
    ''' rows of both lists, resets them and rebinds that payer's recipients. Multiple mode resets
    ''' each selected payer together with its recipients, then rebinds the payer lists.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReset.Click
        If Me.Text.Contains("Export") Then  ' Export only
            If MsgBox("Are you sure you want to reset the SELECTED " & _strFiler & "(s)?" & vbCrLf & vbCrLf &
                        "Note: Do not reset " & _strFilers & " already exported or duplicate records may occur.", MsgBoxStyle.YesNo, "Export Payers") = MsgBoxResult.Yes Then
                Dim selectedIndex As Integer
                If SinglePayer.Checked Then
                    Vm.TableList = New List(Of DataTable)
                    'send from To Calvitro
                    For index = 0 To Me.RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.GetRecipientToExport(CType(RecipientsToCalvitro.SelectedItems(index), DataRowView).Row("fid").ToString)
                    Next
                    'return from Efiled
                    For index = 0 To Me.RecipientsEfiled.SelectedItems.Count - 1
                        Vm.GetRecipientToExport(CType(RecipientsEfiled.SelectedItems(index), DataRowView).Row("fid").ToString)
                    Next
                    Vm.ResetExport(Vm.TableList)

                    RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
                    RecipientsToCalvitro.ValueMember = "fid"
                    RecipientsToCalvitro.DataSource = Vm.GetEmployeeToExport(0, cboPayer.SelectedValue.ToString, "TIN")

                    RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                    RecipientsEfiled.ValueMember = "fid"
                    RecipientsEfiled.DataSource = Vm.GetEmployeeToExport(1, cboPayer.SelectedValue.ToString, "TIN")

                    RecipientsToCalvitro.SelectedIndex = -1
                    RecipientsEfiled.SelectedIndex = -1
                    ' When no exported recipients remain for this payer, the payer row itself is
                    ' reset as well.
                    If RecipientsEfiled.Items.Count = 0 Then
                        Vm.GetSinglePayerToExport(cboPayer.SelectedValue.ToString, 1)
                        Vm.ResetExport(Vm.TableList)
                    End If
                End If
                If MultiplePayer.Checked Then
                    Vm.TableList = New List(Of DataTable)
                    For selectedIndex = 0 To Me.RecipientsEfiled.SelectedItems.Count - 1
                        ' Each selected payer contributes both its exported recipients and its own
                        ' row to TableList before the single ResetExport call.
                        Vm.GetRecipientsOfPayersToExport(CType(RecipientsEfiled.SelectedItems(selectedIndex), DataRowView).Row("Id").ToString, 1)
                        Vm.GetSinglePayerToExport(CType(RecipientsEfiled.SelectedItems(selectedIndex), DataRowView).Row("Id").ToString, 1)
                    Next
                    Vm.ResetExport(Vm.TableList)
                    RecipientsEfiled.DisplayMember = "EntityName1"
                    RecipientsEfiled.ValueMember = "id"
                    RecipientsToCalvitro.DisplayMember = "EntityName1"
                    RecipientsToCalvitro.ValueMember = "id"
                    RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                    RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    RecipientsToCalvitro.DataSource = Vm.GetPayersToExport(0)
                    RecipientsEfiled.DataSource = Vm.GetPayersToExport(1)

                    RecipientsToCalvitro.SelectedIndex = -1
                    RecipientsEfiled.SelectedIndex = -1

                    AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                    AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                End If

            End If
        Else
            ' The e-file reset sends the gathered rows to Vm.Reset along with the form type, plus
            ' the payer Id in Single mode or an empty string in Multiple mode.
            If MsgBox("Are you sure you want to reset the SELECTED " & _strFiler & "(s)?" & vbCrLf & vbCrLf &
                        "Note: Do not reset " & _strFilers & " already e-filed or duplicate filings may occur.", MsgBoxStyle.YesNo, "E-file My Forms") = MsgBoxResult.Yes Then
                Dim selectedIndex As Integer
                If SinglePayer.Checked Then
                    Vm.TableList = New List(Of DataTable)

                    For index = 0 To Me.RecipientsToCalvitro.SelectedItems.Count - 1
                        Vm.GetTaxDataByRecipient(cboForm.SelectedItem.ToString, CType(RecipientsToCalvitro.SelectedItems(index), DataRowView).Row("fid").ToString)
                    Next
                    For index = 0 To Me.RecipientsEfiled.SelectedItems.Count - 1
                        Vm.GetTaxDataByRecipient(cboForm.SelectedItem.ToString, CType(RecipientsEfiled.SelectedItems(index), DataRowView).Row("fid").ToString)
                    Next
                    Vm.Reset(Vm.TableList, cboForm.SelectedItem.ToString, cboPayer.SelectedValue.ToString)
                    RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
                    RecipientsToCalvitro.ValueMember = "fid"
                    RecipientsToCalvitro.DataSource = Vm.GetEmployeeByFormType(cboForm.SelectedItem.ToString, 0, cboPayer.SelectedValue.ToString, cboSort.Text.ToString)

                    RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                    RecipientsEfiled.ValueMember = "fid"
                    RecipientsEfiled.DataSource = Vm.GetEmployeeByFormType(cboForm.SelectedItem.ToString, 1, cboPayer.SelectedValue.ToString, cboSort.Text.ToString)

                    RecipientsToCalvitro.SelectedIndex = -1
                    RecipientsEfiled.SelectedIndex = -1
                End If
                If MultiplePayer.Checked Then
                    Vm.TableList = New List(Of DataTable)
                    For selectedIndex = 0 To Me.RecipientsEfiled.SelectedItems.Count - 1
                        Vm.GetTaxDataByFiler(cboForm.SelectedItem.ToString, CType(RecipientsEfiled.SelectedItems(selectedIndex), DataRowView).Row("Id").ToString, 1)
                    Next
                    Vm.Reset(Vm.TableList, cboForm.SelectedItem.ToString, String.Empty)

                    ' Only rebinds while a form type is selected, since the filer query needs it.
                    If cboForm.SelectedItem IsNot Nothing Then
                        RecipientsEfiled.DisplayMember = "EntityName1"
                        RecipientsEfiled.ValueMember = "id"
                        RecipientsToCalvitro.DisplayMember = "EntityName1"
                        RecipientsToCalvitro.ValueMember = "id"
                        RemoveHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                        RecipientsToCalvitro.DataSource = Vm.GetFilerByFormType(cboForm.SelectedItem.ToString, 0)
                        RecipientsEfiled.DataSource = Vm.GetFilerByFormType(cboForm.SelectedItem.ToString, 1)

                        RecipientsToCalvitro.SelectedIndex = -1
                        RecipientsEfiled.SelectedIndex = -1

                        AddHandler RecipientsToCalvitro.SelectedIndexChanged, AddressOf RecipientsToCalvitro_SelectedIndexChanged
                        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    End If
                End If
            End If
        End If
        ' Refreshes counts and disables btnReset, because the rebinding above left the done list
        ' with no selection.
        LabChange(2)
    End Sub

    ''' <summary>
    ''' Re-queries the single-payer lists in the new order: e-file mode passes the selected sort
    ''' item, while export always sorts by "TIN". Nothing is reloaded in Multiple mode or when no
    ''' payer is shown.
    ''' </summary>
    Private Sub cboSort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSort.SelectedIndexChanged
        Try
            If SinglePayer.Checked Then
                If Not Me.Text.Contains("Export") Then
                    If cboPayer.Items.Count > 0 Then
                        RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
                        RecipientsToCalvitro.ValueMember = "fid"
                        RecipientsToCalvitro.DataSource = Vm.GetEmployeeByFormType(cboForm.SelectedItem.ToString, 0, cboPayer.SelectedValue.ToString, cboSort.SelectedItem.ToString)
                        RecipientsToCalvitro.SelectedIndex = -1

                        RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                        RecipientsEfiled.ValueMember = "fid"
                        RecipientsEfiled.DataSource = Vm.GetEmployeeByFormType(cboForm.SelectedItem.ToString, 1, cboPayer.SelectedValue.ToString, cboSort.SelectedItem.ToString)
                    End If
                Else
                    If Not String.IsNullOrEmpty(cboPayer.Text.ToString) Then
                        RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
                        RecipientsToCalvitro.ValueMember = "fid"
                        RecipientsToCalvitro.DataSource = Vm.GetEmployeeToExport(0, cboPayer.SelectedValue.ToString, "TIN")

                        RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                        RecipientsEfiled.ValueMember = "fid"
                        RecipientsEfiled.DataSource = Vm.GetEmployeeToExport(1, cboPayer.SelectedValue.ToString, "TIN")
                    End If

                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The companion windows live in the host rather than inside this window, so they are closed
    ''' explicitly.
    ''' </summary>
    Private Sub CalvitroForms_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        NewCalvitroNote.Close()
        CalvitroOnScreen.Close()
    End Sub

    ''' <summary>
    ''' Shared across all instances; btnCalvitro_Click copies it into Vm and RequestNewToken sends
    ''' it with every token refresh.
    ''' </summary>
    Public Shared Property BaseUrl As String

    Public Shared Property PartnerSite As String

    ''' <summary>
    ''' The help file is looked up beside the application executable, e.g. a file name "Help.chm"
    ''' becomes the install folder plus "\Help.chm", opened at CalvitroHelpTopic.
    ''' </summary>
    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        Dim Filename As String
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PermissionAca Then
            Filename = _currMdiHostVm.HelpFileAca
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PermissionLLorRIA Then
            Filename = _currMdiHostVm.Helpfile
        Else
            Filename = _currMdiHostVm.HelpfileTR
        End If
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & Filename, HelpNavigator.Topic, _currMdiHostVm.CalvitroHelpTopic)

    End Sub
    ''' <summary>
    ''' Public so the same switch can be set from outside this window; it flips every MDI child of
    ''' _host and then the host itself.
    ''' </summary>
    Public Sub SetOtherFormsEnable(ByVal status As Boolean)
        For Each aForm As Form In _host.MdiChildren
            aForm.Enabled = status
        Next
        _host.Enabled = status
    End Sub

    ''' <summary>
    ''' Single mode reports one payer and counts the DataTables in TableList as recipients. Multiple
    ''' mode counts the done list's rows as payers and sums rows across TableList, e.g. tables of 3
    ''' and 4 rows give 7. The message appears only when CalvitroStatus is not the text "False", and
    ''' is then recorded as "Showed".
    ''' </summary>
    Public Sub ExportedMessage()
        Dim cntEmp As Integer = 0
        Dim cntCom As Integer = 0
        If SinglePayer.Checked Then
            cntCom = 1
            cntEmp = Vm.TableList.Count
        ElseIf MultiplePayer.Checked Then
            cntCom = RecipientsEfiled.Items.Count
            For Each dt As DataTable In Vm.TableList
                cntEmp += dt.Rows.Count
            Next

        End If
        If Not Vm.CalvitroStatus = "False" Then
            MsgBox("The following payers & recipients have been exported to the e-file site:" & vbCrLf & vbCrLf &
                   cntCom & " Payers" & vbCrLf &
                   cntEmp & " Recipients" & vbCrLf, MsgBoxStyle.ApplicationModal,
                   "Export Complete")
            Vm.UpdateOptionToCalvitro("Showed")
        End If
    End Sub
    Private Sub cboForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboForm.SelectedIndexChanged


    End Sub
    ''' <summary>
    ''' The refresh sends a new empty request body with the shared BaseUrl and PartnerSite;
    ''' exceptions are shown in a "Permission" message box rather than passed to the timer.
    ''' </summary>
    Private Sub RequestNewToken()
        Try
            Dim body = New WebApiCall.TokenRequestBody()
            Dim result As String
            result = WebApiCall.RefreshToken(body, BaseUrl, PartnerSite)
            If result <> String.Empty Then
                ' this is most like due to lose of internet connection.

                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Permission")
        End Try
    End Sub

    ''' <summary>
    ''' Stops both timers so no tick can refresh the token or call Close on a window that is already
    ''' closing.
    ''' </summary>
    Private Sub CalvitroForms_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        TokenTimer.Enabled = False
        TimeLeft.Enabled = False
    End Sub

    ''' <summary>
    ''' Number of token refreshes made since Load; timer_Elapsed closes the window once it reaches
    ''' 19.
    ''' </summary>
    Public Property Count As Integer
    ''' <summary>
    ''' Seconds left in the current 13-minute cycle, counted down by TimeLeft_Tick.
    ''' </summary>
    Public Property TimeElapse As Integer

    ''' <summary>
    ''' Both counters are reset and TokenTimer fires every 780,000 ms. Its tick handler is attached
    ''' here rather than by Handles, so each call adds one more subscription.
    ''' </summary>
    Private Sub InitialTokenRefresh()
        Count = 0
        TimeElapse = 780               ' 13 minutes

        TimeLeft.Enabled = True
        TokenTimer.Interval = 780 * 1000      'Every 13 minutes
        TokenTimer.Enabled = True
        AddHandler TokenTimer.Tick, AddressOf timer_Elapsed
    End Sub
    ''' <summary>
    ''' Ticks 1 to 19 each refresh the token, the 19th at 247 minutes; tick 20, at 260 minutes,
    ''' stops both timers and closes the window.
    ''' </summary>
    Private Sub timer_Elapsed(source As Object, e As EventArgs)
        Try
            If Count < 19 Then
                RequestNewToken()
                Count += 1
                lbRefreshToken.Text = "Refresh . . . # " & Count.ToString
            Else
                TimeLeft.Enabled = False
                TokenTimer.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each tick is treated as one second, e.g. 75 becomes 74 and shows "01:14". After reaching 0
    ''' the next tick restarts the count at 780 to match TokenTimer's cycle.
    ''' </summary>
    Private Sub TimeLeft_Tick(sender As Object, e As EventArgs) Handles TimeLeft.Tick

        If TimeElapse > 0 Then
            TimeElapse -= 1
            Dim obj As TimeSpan = TimeSpan.FromSeconds(TimeElapse)
            lbTimeElapse.Text = "Remain ... " & obj.Minutes.ToString.PadLeft(2, "0"c) & ":" & obj.Seconds.ToString.PadLeft(2, "0"c)
        Else
            TimeElapse = 780
        End If


    End Sub

End Class
