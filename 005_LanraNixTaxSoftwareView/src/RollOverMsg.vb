' Popup that shows either a Calvitro/ACA message or a test-print and correction notice, saving the
' user's "do not show" choices through PopupMessageVm. Load picks the layout and, for the notice,
' sets both checkboxes from PopupMessageVm checks and fills the correction text. Each checkbox
' handler restyles its own box on every state change. FormClosing writes the test-print flag on
' every close path, so cmdClose_Click writes it twice.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Friend Class RollOverMsg
    Inherits System.Windows.Forms.Form
    Dim _vm As PopupMessageVm
    Dim _currMdiHostVm As MdiHostVm
    Public Sub New(currentMdiHostVm As MdiHostVm, Optional currentFiler As FilerVm = Nothing)
        InitializeComponent()
        _vm = New PopupMessageVm()
    End Sub
    Private Sub chkCorrNotice_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkCorrNotice.CheckStateChanged
        ' New Font(font, style) replaces the style rather than adding to it, so Regular here
        ' removes the Bold set when checked.
        If chkCorrNotice.CheckState = CheckState.Checked Then
            chkCorrNotice.Font = New Font(chkCorrNotice.Font, FontStyle.Bold)
            chkCorrNotice.ForeColor = Color.Red
        Else
            chkCorrNotice.Font = New Font(chkCorrNotice.Font, FontStyle.Regular)
            chkCorrNotice.ForeColor = Color.Black
        End If
    End Sub
    Private Sub chkDoNotShow_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkDoNotShow.CheckStateChanged
        If chkDoNotShow.CheckState = CheckState.Checked Then
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkDoNotShow.ForeColor = Color.Red
        Else
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Regular)
            chkDoNotShow.ForeColor = Color.Black
        End If
    End Sub
    Public Sub cmdClose_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdClose.Click
        Dim isShowTestPrint As String
        Dim taxType1099 As Boolean


        ' The saved flag is the inverse of the box: unchecked writes "1". Load unchecks the box
        ' when CheckTestPrint returns True.
        If chkDoNotShow.CheckState = CheckState.Unchecked Then
            isShowTestPrint = "1"
        Else
            isShowTestPrint = "0"
        End If
        Dim _vmPopupMsg As New PopupMessageVm
        _vmPopupMsg.UpdateTestPrintMsg(isShowTestPrint)
        picTestPrint.Left = 527 'move off the screen'
        ' Reads the form name from the TaxPrint form's combo box, which must already be loaded.
        taxType1099 = (TaxPrint.cboTaxForm.Text.Contains("1095-B") Or TaxPrint.cboTaxForm.Text.Contains("1095-C"))
        If taxType1099 Then
            Dim enablePrint As Boolean
            enablePrint = TaxPrint.optPortrait.Checked Or TaxPrint.optLandscape.Checked

        End If
        ' Clears bTestPrint on a new PrintTaxForms instance before the dialog hides and closes.
        Dim _printTaxFormsVm As New PrintTaxForms()
        _printTaxFormsVm.bTestPrint = False
        Me.Hide()
        ' Close raises FormClosing, which writes the test-print flag again from the same checkbox
        ' state.
        Me.Close()
    End Sub
    Private Sub cmdCorrection_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdCorrection.Click
        Dim cFlag As String
        ' Same inverse mapping as the test-print flag: unchecked writes "1", and Load unchecks
        ' this box when CheckCorrection returns True.
        If chkCorrNotice.CheckState = CheckState.Unchecked Then
            cFlag = "1"
        Else
            cFlag = "0"
        End If
        Dim _vmPopupMsg As New PopupMessageVm
        _vmPopupMsg.UpdateCorrectMsg(cFlag)
        picCorrection.Left = 520 ' move off the screen'
        Me.Close()
    End Sub
    Private Sub cmdOK_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdOK.Click
        Me.Hide()
        Me.Close()
    End Sub
    Private Sub frmRollOverMsg_Load(eventSender As Object, eventArgs As EventArgs) Handles Me.Load
        Dim _vmPopup As PopupMessageVm
        Me.BringToFront()
        ' OrElse means MdiParent is read only when the Calvitro picture is hidden, so in that case
        ' the form must have an MDI parent.
        If picCalvitroMsg.Visible = True OrElse (Me.MdiParent.Text.Contains("ACA") AndAlso pnlCalvitroACAmsg.Visible = True) Then
            Me.Size = New Size(490, 270)
            cmdOK.Left = 375
            cmdOK.Top = 190
            Me.StartPosition = FormStartPosition.CenterParent
        Else
            Me.Size = New Size(480, 270)
            cmdOK.Left = 375
            cmdClose.Left = 360
            Me.Top = 0
            _vmPopup = New PopupMessageVm
            If _vmPopup.CheckTestPrint() Then
                chkDoNotShow.CheckState = CheckState.Unchecked
            Else
                chkDoNotShow.CheckState = CheckState.Checked
                ' CheckStateChanged fires only when the state changes, so the style is set here
                ' for a box that is already checked when the form loads.
                chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
                chkDoNotShow.ForeColor = Color.Red
            End If
            If _vmPopup.CheckCorrection() Then
                chkCorrNotice.CheckState = CheckState.Unchecked
            Else
                chkCorrNotice.CheckState = CheckState.Checked
                chkCorrNotice.Font = New Font(chkCorrNotice.Font, FontStyle.Bold)
                chkCorrNotice.ForeColor = Color.Red
            End If
            Call DisplayMessageCorrection()
        End If
    End Sub
    Private Sub DisplayMessageCorrection()
        Dim strMessage_1 As String
        Dim strMessage_2 As String
        strMessage_1 = "You have selected to file a correction form.  This form type CANNOT be e-filed through the software.  "
        strMessage_1 = strMessage_1 & "It must be paper filed or filed directly on the e-file site."
        msgCorr_1.Text = strMessage_1
        'Bold the word "CANNOT"
        With msgCorr_1
            ' InStr is 1-based and SelectionStart is 0-based. "CANNOT" begins at character 62 of
            ' the text, so InStr returns 62 and the selection starts at 61 for 6 characters.
            .SelectionStart = InStr(.Text, "CANNOT") - 1
            .SelectionLength = Len("CANNOT")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            ' Collapsing the selection leaves the bold formatting in place without showing the
            ' word as selected.
            .SelectionStart = 0
            .SelectionLength = 0
        End With
        'msgCorr_2'
        strMessage_2 = "NOTE:  If you are e-filing your forms and have not yet e-filed this form, you will need to uncheck "
        strMessage_2 = strMessage_2 & "the CORRECTED box prior to e-filing."
        msgCorr_2.Text = strMessage_2
        With msgCorr_2
            'Bold the whole note in red
            .SelectionStart = InStr(.Text, strMessage_2) - 1
            .SelectionLength = Len(strMessage_2)
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionColor = Color.Red
            .SelectionStart = 0
            .SelectionLength = 0
        End With
    End Sub
    Private Sub lblWebLink_Click(eventSender As Object, eventArgs As EventArgs) Handles lblWeblink.Click
        WebApiCall.OpenSite("https://support.helpdesk.example/hc/en-us/articles/210239426")
    End Sub
    Private Sub RollOverMsg_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        'Set size for Calvitro dialog box
        If picCalvitroMsg.Visible = True Then
            picCalvitroMsg.Visible = False
        End If
        ' Resets the size on every close, because Load sets either 490 or 480 wide depending on
        ' which message was shown.
        Me.Size = New Size(460, 258)
        Dim isShowTestPrint As String

        ' Persisting here means the choice is saved whichever button, or the window's own close
        ' box, ends the dialog.
        If chkDoNotShow.CheckState = CheckState.Unchecked Then
            isShowTestPrint = "1"
        Else
            isShowTestPrint = "0"
        End If
        Dim _vmPopupMsg As New PopupMessageVm
        _vmPopupMsg.UpdateTestPrintMsg(isShowTestPrint)

    End Sub
    Private Sub cmdAcaClose_Click(sender As Object, e As EventArgs) Handles cmdAcaClose.Click
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs)

    End Sub

End Class
