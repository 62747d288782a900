' Runs a two-step registration dialog: when no product key is stored it shows the key panel
' (picRegister_0), checks the optional email and the key through RegistrationVm, saves the key and
' enables Next, which switches to the registration panel (picRegister_1). From that panel, Yes
' calls HasRegistered and opens the register site, and Close hands off; both offer last year's
' data in RollOverData before the form closes. Closing the window is routed through
' cmdClose_Click, where the visible panel and cmdNext.Enabled decide whether the whole program
' ends.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Class FrmRegistration
    ''' <summary>
    ''' Supplies the software name, the key checks and the confirmation label texts.
    ''' </summary>
    Private ReadOnly _vm As RegistrationVm
    ''' <summary>
    ''' Supplies the connectivity flags and the register site address.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVm

    Public Sub New()
        MyBase.New()
        _vm = New RegistrationVm()
        ' Both view models exist before InitializeComponent, so no handler can see them unset.
        _currMdiHostVm = New MdiHostVm()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        MdiHost.Show()
    End Sub

    ''' <summary>
    ''' A new Font built from the current one keeps family and size and changes only the style.
    ''' </summary>
    Private Sub chkDoNotShow_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles chkDoNotShow.CheckedChanged
        If chkDoNotShow.Checked = True Then
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkDoNotShow.ForeColor = Color.Red
        Else
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Regular)
            chkDoNotShow.ForeColor = Color.Black
        End If
    End Sub

    Private Sub cmdApply_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdApply.Click
        Dim sKey As String
        Dim eHistory As String
        Dim kKeyMsg As String
        ' Stays empty when the software name matches none of the three tests below, and is still
        ' passed to ValidateProductKey.
        Dim SoftwareNLicense As String = String.Empty
        Dim EventHistory As New Dictionary(Of String, String)
        Dim sSoftwareName As String
        kKeyMsg = "You have entered an invalid Product Key." & vbCrLf
        kKeyMsg += "Please check your Product Key and re-enter."
        sKey = Trim(txtProductKey.Text)
        eHistory = Trim(txtEmail.Text)
        sSoftwareName = _vm.SoftwareName
        ' The first match wins, so a name containing both "ACA" and "TaxRight" is coded "ACA".
        If sSoftwareName.Contains("ACA") Then
            SoftwareNLicense = "ACA"
        ElseIf sSoftwareName.Contains("TaxRight") Then
            SoftwareNLicense = "TR"
        ElseIf sSoftwareName.Contains("LaserLink") Then
            SoftwareNLicense = "LSL"
        End If
        ' The email is optional and checked only when not blank; any message returned stops the
        ' handler before the key is checked.
        If Trim(eHistory) <> String.Empty Then
            EventHistory = New LanraNix.TaxSoftware.ViewModel.FilerAndRecipientValidator().EmailValid(eHistory)
        End If
        If EventHistory.Count > 0 Then
            Dim Presenter = New MessagePresenter(EventHistory)
            Presenter.ShowDialog()
            Exit Sub
        End If
        If _vm.ValidateProductKey(sKey, SoftwareNLicense) Then
            Dim sPartnerSite As String = _vm.GetPartnerSite(sKey)
            _vm.UpdateProductKey(txtProductKey.Text, sSoftwareName, SoftwareNLicense, sPartnerSite, eHistory)
            fraApply.Visible = True
            fraInfo.Visible = False
            lblInfo1.Visible = False
            lblInfo2.Visible = False
            ' The confirmation text depends on whether an email was given; the ElseIf covers the
            ' only remaining case.
            If txtEmail.Text <> "" Then
                lblKeyApply.Text = _vm.EmailAndKey
            ElseIf txtEmail.Text = "" Then
                lblKeyApply.Text = _vm.ProdKeyOnly
            End If
            lblEmailMsg.Visible = False
            lbKeyMsg.Visible = False
            ' The key row moves up 30 pixels while the info frame is hidden; the failure path
            ' moves it back to 164/160.
            lblKey.Top = 134
            txtProductKey.Top = 130

            cmdNext.Enabled = True
            cmdNext.Visible = True
            ' Apply is hidden so the key cannot be applied twice; Next becomes the only way
            ' forward.
            cmdApply.Visible = False
            Exit Sub
        Else ' Not valid
            MsgBox(kKeyMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Invalid Product Key")
            fraApply.Visible = False
            lblKeyApply.Text = _vm.ProdKeyOnly
            fraInfo.Visible = True
            lblInfo1.Visible = True
            lblInfo2.Visible = True
            ' The key is cleared and Apply disabled, so a new key must be typed before KeyPress or
            ' Leave enables Apply again.
            txtProductKey.Text = ""
            txtProductKey.Focus()
            lblEmailMsg.Visible = True
            lbKeyMsg.Visible = True
            lblKey.Top = 164
            txtProductKey.Top = 160
            cmdNext.Enabled = False
            cmdApply.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub cmdClose_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdClose.Click
        ' On the key panel with Next disabled, no key has been applied, and End stops the whole
        ' application rather than only this form.
        If (picRegister_0.Visible And Not cmdNext.Enabled) Then
            End
        ElseIf picRegister_1.Visible And cmdNext.Enabled Then
            Dim rolloverDataVm = New RolloverDataVm
            Dim IsLastYearData As String
            ' Returns "NoAction" or a value that is shown in the rollover dialog's path box.
            IsLastYearData = rolloverDataVm.CheckLastYearDataImport
            ' The form is hidden first so it stays out of view behind the modal rollover
            ' dialog, and it is closed after.
            Hide()
            If IsLastYearData <> "NoAction" Then
                Dim dataRollover As New RollOverData
                dataRollover.txtPath.Text = IsLastYearData
                dataRollover.ShowDialog()
            End If
            Close()
        End If
    End Sub

    Private Sub cmdNext_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdNext.Click
        picRegister_0.Visible = False
        picRegister_1.Visible = True
        ' The title here comes from BaseVm.SoftwareTitle, while Load builds it from
        ' _vm.SoftwareName.
        Text = BaseVm.SoftwareTitle() + " Registration"
        Height = 355
    End Sub

    Private Sub cmdYES_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdYES.Click
        Try
            ' Connectivity is tested only when CheckInternetConnection is true. With no
            ' connection, this form is closed before NoConnection is shown. It is hidden before each
            ' close, so the closing handler finds no panel showing and runs no close logic.
            If _currMdiHostVm.CheckInternetConnection Then
                If Not _currMdiHostVm.IsInternetConnected Then
                    Me.Hide()
                    Me.Close()
                    NoConnection.lbCheckInternet.Visible = False
                    NoConnection.ShowDialog()
                    Exit Sub
                End If
            End If
            ' HasRegistered runs before the browser is launched, so it still takes effect if
            ' OpenSite then throws.
            _vm.HasRegistered()
            LanraNix.TaxSoftware.ViewModel.WebApiCall.OpenSite(_currMdiHostVm.RegisterSite)
            ' Blocks the UI thread for 500 ms after the browser launch before the rollover check.
            Threading.Thread.Sleep(500)
            Dim rolloverDataVm = New RolloverDataVm
            Dim IsLastYearData As String = rolloverDataVm.CheckLastYearDataImport()
            Me.Hide()
            ' As on the Close path, last year's data is offered before the form closes.
            If IsLastYearData <> "NoAction" Then
                Dim dataRollover As New RollOverData
                dataRollover.txtPath.Text = IsLastYearData
                dataRollover.ShowDialog()
            End If
            Me.Close()
        Catch e As Exception
            ' Any exception in the block, including one from the rollover dialog, shows this
            ' browser message with the register address.
            MsgBox("Cannot open default browser. Please visit following link to finish the registration." & vbCrLf & _currMdiHostVm.RegisterSite, MsgBoxStyle.ApplicationModal)
        End Try
    End Sub

    Private Sub frmRegistration_Activated(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Activated
        On Error Resume Next
    End Sub

    Private Sub frmRegistration_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        lblSoftware.Text = $"Thank you for choosing {_vm.SoftwareName}!"
        lblRegisterInfo.Text = "Register now to ensure you receive important software updates throughout the tax season."

        ' With a stored key the key panel is skipped and Yes is enabled; otherwise Apply and Next
        ' stay disabled until a key is typed and applied.
        If _vm.CheckProductKey() Then
            cmdYES.Enabled = True
            picRegister_0.Visible = False
            picRegister_1.Visible = True
            Text = _vm.SoftwareName & " Registration"
            Height = 360
        Else
            picRegister_0.Visible = True
            picRegister_1.Visible = False
            cmdApply.Enabled = False
            cmdNext.Enabled = False
            cmdNext.Visible = False
            txtEmail.Focus()
            Text = _vm.SoftwareName() & " Product Key"
            Height = 410
        End If
    End Sub

    Private Sub frmRegistration_FormClosing(eventSender As Object, eventArgs As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel is captured first and written back at the end, so this handler never cancels the
        ' close itself.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As CloseReason = eventArgs.CloseReason

        ' Matches the first test in cmdClose_Click: an unapplied key ends the application.
        If (picRegister_0.Visible And Not cmdNext.Enabled) Then
            End
        ElseIf picRegister_0.Visible And cmdNext.Enabled Then
            Hide()
        End If

        ' Runs the Close button logic for every close, including closes started by the window's
        ' own close box.
        cmdClose_Click(eventSender, eventArgs)

        eventArgs.Cancel = Cancel
    End Sub

    Private Sub txtEmail_Enter(eventSender As Object, eventArgs As EventArgs) Handles txtEmail.Enter
        ' Selects the whole address on entry so typing replaces it.
        txtEmail.SelectionStart = 0
        txtEmail.SelectionLength = Len(txtEmail.Text)
    End Sub

    Private Sub txtProductKey_Enter(eventSender As Object, eventArgs As EventArgs) Handles txtProductKey.Enter
        ' Strips the spaces from a formatted key and restores the 12-character limit for raw
        ' input.
        txtProductKey.Text = Replace(txtProductKey.Text, " ", "")
        txtProductKey.SelectionStart = 0
        txtProductKey.SelectionLength = Len(txtProductKey.Text)
        txtProductKey.MaxLength = 12
    End Sub

    Private Sub txtProductKey_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles txtProductKey.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        txtProductKey.MaxLength = 12
        ' Input is uppercased first, so "b" arrives as "B"; the lowercase test below never matches
        ' after this.
        KeyAscii = Asc(UCase(Chr(KeyAscii)))
        Dim key As String = Chr(KeyAscii)
        ' Backspace passes untouched; any other key, even one rejected below, enables Apply.
        If Not KeyAscii = 8 Then ' if it's not a backspace
            If Not ((key >= "0" And key <= "9") Or (key >= "A" And key <= "Z") _
            Or (key >= "a" And key <= "z")) Then
                ' A rejected character such as "-" becomes Chr(0) and is marked handled, so it
                ' never reaches the box.
                KeyAscii = 0
            End If
            cmdApply.Enabled = True
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtProductKey_Leave(eventSender As Object, eventArgs As EventArgs) Handles txtProductKey.Leave
        'Remove the input mask:
        txtProductKey.MaxLength = 14
        ' The typed key is reformatted on leaving, with the length limit raised to 14 for the
        ' formatted text.
        txtProductKey.Text = Utilities.StringUtil.FormatProductKey(txtProductKey.Text.ToString())

        ' Apply is enabled only when the formatted key is not empty.
        If Len(txtProductKey.Text) > 0 Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub fraApply_Click(sender As Object, e As EventArgs) Handles fraApply.Click

    End Sub
End Class
