' Signs a preparer in to the partner e-file site and then opens the page or window that MenuTitle
' asks for. The constructor reads the first preparer row from the local SQLite database to fill in
' the email and to work out the partner site and the forgot-password link. The login button
' handler checks the input and asks WebApiCall for the account status. For a valid user it gets a
' token, calls LoginProcess, which stores the server reply in LoginMessage, and then reads that
' reply to show an error or to navigate. IsSameEmail holds the user's choice to save a changed
' email until the end of the handler.
Imports LanraNix.TaxSoftware.ViewModel.WebApiCall
Imports LanraNix.TaxSoftware.Enums
''' <summary>
''' This class is for login to Calvitro
''' </summary>
Public Class LoginIn
    ''' <summary>
    ''' Read from the first preparer row in the constructor and read again on each login attempt; it
    ''' is passed to GetCalviTro1Site, VerifyUserAccount and Login.
    ''' </summary>
    Public ProductKey As String
    Public PartnerSite As String
    ''' <summary>
    ''' The full address, scheme included, that the forgot-password link label opens.
    ''' </summary>
    Public ForgotPasswordLink As String
    ''' <summary>
    ''' Matched in the Select Case after a successful login to choose where to go; any value not
    ''' listed there opens CalvitroForms through Case Else.
    ''' </summary>
    Public MenuTitle As String
    ''' <summary>
    ''' Written by LoginProcess. Text containing "Error:" counts as a failure, any other non-empty
    ''' text counts as success, and an empty value leads to neither a message nor navigation.
    ''' </summary>
    Public LoginMessage As String
    ''' <summary>
    ''' The email stored in the database when the form was built; a case-sensitive comparison with
    ''' txtEmail decides whether to offer saving a new email.
    ''' </summary>
    Public CurrentEmail As String
    ''' <summary>
    ''' Expects the preparer query to return at least one row, because Rows(0) is read with no
    ''' check. UpdatePartnerSite is called before any site value is read.
    ''' </summary>
    Public Sub New(currentMdiHostVm As ViewModel.MdiHostVm, host As Form, menuTitle As String)
        Me.InitializeComponent()
        Me._currMdiHostVm = currentMdiHostVm
        Me._host = host
        Me._currMdiHostVm.UpdatePartnerSite()
        ' Only the first row of the first table is used, for ProductKey, PartnerSite and
        ' PreparerEmail.
        Dim ds = LanraNix.Utilities.DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, LanraNix.Utilities.QueryBuilder.GetPreparer)
        Me.ProductKey = ds.Tables(0).Rows(0)("ProductKey").ToString()
        ' A site from GetCalviTro1Site takes precedence over the PartnerSite column.
        If Not String.IsNullOrEmpty(Me._currMdiHostVm.GetCalviTro1Site(ProductKey)) Then
            ' The scheme is stripped for PartnerSite, but ForgotPasswordLink uses the site exactly
            ' as GetCalviTro1Site returned it.
            Me.PartnerSite = Replace(Me._currMdiHostVm.GetCalviTro1Site(ProductKey), "https://", "")
            ForgotPasswordLink = $"{Me._currMdiHostVm.GetCalviTro1Site(ProductKey)}/forgot-password"
        Else
            Me.PartnerSite = ds.Tables(0).Rows(0)("PartnerSite").ToString()
            Me.PartnerSite = Replace(Me.PartnerSite, "https://", "")
            ForgotPasswordLink = "https://" & PartnerSite & "/forgot-password"
        End If

        ' Keeps the text before the first dot; a value with no dot is kept whole.
        Me.PartnerSite = Split(Me.PartnerSite, ".")(0).ToString()
        Me.CurrentEmail = ds.Tables(0).Rows(0)("PreparerEmail").ToString()
        Me.txtEmail.Text = ds.Tables(0).Rows(0)("PreparerEmail").ToString()
        ' The email stays editable so the user can log in with another address; the change is
        ' saved only after confirmation in the login handler.
        Me.txtEmail.ReadOnly = False
        Me.txtPassword.UseSystemPasswordChar = True
        Me.MenuTitle = menuTitle
        ' Shows the season message at first; a failed login replaces it with the error text in
        ' red.
        Me.txtError.Text = _currMdiHostVm.CalvitroSeasonMessage

    End Sub
    ''' <summary>
    ''' Starts True and becomes False only when the user agrees to save a changed email. Several
    ''' failure paths set it back to True so that UpdatePreparerEmail is skipped at the end of the
    ''' handler.
    ''' </summary>
    Private IsSameEmail As Boolean = True

    ''' <summary>
    ''' Used only for Vm.Wait(2000) before each landing-page request.
    ''' </summary>
    Public Vm As ViewModel.CalvitroFormsVm = New ViewModel.CalvitroFormsVm

    Private ReadOnly _currMdiHostVm As ViewModel.MdiHostVm

    Private _host As Windows.Forms.Form
    ''' <summary>
    ''' Used only to ask whether the email may be updated.
    ''' </summary>
    Private _vm As ViewModel.LogInVm = New ViewModel.LogInVm
    ''' <summary>
    ''' Order of checks: connectivity (when enabled), a non-blank email, a non-blank password, email
    ''' format errors, then the account status from the web API. Each early exit returns before any
    ''' web call is made.
    ''' </summary>
    Private Sub btLogIn_Click(sender As Object, e As EventArgs) Handles btLogIn.Click

        ' The connection test is made only when CheckInternetConnection is set; otherwise the
        ' handler goes straight to input checks.
        If _currMdiHostVm.CheckInternetConnection Then
            If Not (_currMdiHostVm.IsInternetConnected()) Then
                MsgBox("Unable to connect to the Internet." & vbCrLf &
                       "Please check your Internet connection and try again.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "E-file")
                Exit Sub
            End If
        End If
        Dim errorlist = New Dictionary(Of String, String)
        Dim validate = New ViewModel.FilerAndRecipientValidator

        ' Trim makes an email of only spaces count as empty, so it never reaches the format
        ' validator.
        If Trim(txtEmail.Text) = "" Then
            MsgBox("Please enter a valid email address.", MsgBoxStyle.Information, "Email Required")
            Exit Sub
        Else
            ' EmailValid returns a dictionary of errors; an empty dictionary means the address
            ' passed.
            errorlist = validate.EmailValid(txtEmail.Text)

        End If
        ' Checked before errorlist is shown, so a missing password is reported ahead of any email
        ' format errors.
        If String.IsNullOrWhiteSpace(txtPassword.Text) Then
            MsgBox("Please enter a valid password.", MsgBoxStyle.Information, "Password")
            Exit Sub
        End If

        ' When the email has format errors they are listed in a modal MessagePresenter and the
        ' handler ends with no web call.
        If errorlist.Count > 0 Then

            Dim frm = New MessagePresenter(errorlist)
            frm.ShowDialog()
        Else
            'Update the email
            If _vm.CanUpdateEmail() AndAlso String.Compare(Me.CurrentEmail, Me.txtEmail.Text) <> 0 Then
                ' Asked only when CanUpdateEmail allows it and the text differs from CurrentEmail
                ' by a case-sensitive compare; answering No leaves IsSameEmail as it was.
                Dim methodmsgResult = MsgBox("Would you like to save the new email?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "For QA Use - Email Update")
                If methodmsgResult = MsgBoxResult.Yes Then
                    IsSameEmail = False
                End If

            End If

            ' The preparer row is read again on every click, so changes made to the database since
            ' the form was built are used here.
            Dim ds = LanraNix.Utilities.DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, LanraNix.Utilities.QueryBuilder.GetPreparer)
            Dim sitePartner, baseUrl As String
            If Not String.IsNullOrEmpty(Me._currMdiHostVm.GetCalviTro1Site(ds.Tables(0).Rows(0)("ProductKey").ToString())) Then
                sitePartner = Me._currMdiHostVm.GetCalviTro1Site(ds.Tables(0).Rows(0)("ProductKey").ToString())

                If sitePartner = _currMdiHostVm.DevQaSite Then
                    baseUrl = _currMdiHostVm.BaseUrl_QaDev

                Else

                    baseUrl = _currMdiHostVm.BaseUrlQaProd

                End If

            Else
                sitePartner = "https://" & ds.Tables(0).Rows(0)("PartnerSite").ToString()

                baseUrl = _currMdiHostVm.BaseUrlProd

            End If

            Me.ProductKey = ds.Tables(0).Rows(0)("ProductKey").ToString()

            ' The rename changes only the in-memory table of this local dataset.
            If ds.Tables(0).Rows(0)("ProductName").ToString() = "LSL" Then
                ds.Tables(0).Rows(0)("ProductName") = "LL"
            End If


            ' Any exception that escapes the inner handlers, such as from VerifyUserAccount,
            ' GetToken, the retry login, UpdatePreparerEmail or CheckCalvitroInfoExist, ends here
            ' with one generic message box.
            Try
                ' Returns a status string. Four values are handled below; any other value leaves
                ' the form open with no message, and the email update and CheckCalvitroInfoExist
                ' still run.
                Dim confrimuser = WebApiCall.VerifyUserAccount(baseUrl, sitePartner, Me.txtEmail.Text, Me.ProductKey)

                ' An unknown user is sent to account creation with the typed email filled in.
                ' IsSameEmail is reset so that this email is not saved as the preparer's.
                If confrimuser = "InValidUser" Then
                    IsSameEmail = True
                    Call Me.Hide()
                    Dim frm = New CreateAcount(Me._currMdiHostVm)
                    frm.CreateAccountStep11.txtEmail.Text = txtEmail.Text
                    frm.StartPosition = FormStartPosition.CenterParent
                    frm.ShowDialog()
                ElseIf confrimuser = "ValidUserNoPass" Then
                    ' The account exists but has no password yet, so the user is told to finish
                    ' setup from the email and the form closes.
                    MsgBox("We've sent you an email confirmation.  Click the provided link in the email to continue setting up your account.  If you did not receive this email, please try creating your account again.  If you still experience issues, please contact us.", MsgBoxStyle.Information, "E-file Account Setup")
                    Me.Close()


                ElseIf confrimuser = "InactivePartnerProductKey" Then
                    ' An inactive product key stops the login and closes the form.
                    MsgBox("E-file Access is denied.  Your product key is inactive.  Please contact support for assistance.", MsgBoxStyle.Critical, "E-file")
                    Me.Close()

                ElseIf confrimuser = "ValidUser" Then
                    ' The token is requested with the client credentials and the
                    ' "connect_software" scope; the same token is used for Login and for every
                    ' LandingPage call below.
                    Dim token = WebApiCall.GetToken(New AuthorizationRequest() With
                                                    {.ClientId = "<client-id>",
                                                     .Secret = "<client-secret>",
                                                     .Scope = "connect_software"}, baseUrl, sitePartner)
                    ' An exception from the first attempt is recorded in LoginMessage as an error.
                    ' The outcome is judged only by LoginMessage.
                    Try
                        LoginProcess(baseUrl, sitePartner, token, Me.txtEmail.Text, Me.txtPassword.Text, Me.ProductKey)
                    Catch loginEx As Exception
                        LoginMessage = "Error: " & loginEx.Message
                    End Try
                    ' A "bad request" error gets one retry with the same token, and the retry's
                    ' LoginMessage is judged below.
                    If Not String.IsNullOrEmpty(LoginMessage) AndAlso LoginMessage.Contains("Error:") AndAlso LoginMessage.ToLower().Contains("bad request") Then
                        LoginProcess(baseUrl, sitePartner, token, Me.txtEmail.Text, Me.txtPassword.Text, Me.ProductKey)
                    End If
                    ' An empty LoginMessage skips both branches, so the form stays open with no
                    ' feedback.
                    If Not String.IsNullOrEmpty(LoginMessage) Then

                        ' A failure is shown twice, in a message box and in red in txtError, and
                        ' the form stays open for another try.
                        If (LoginMessage.Contains("Error:")) Then

                            IsSameEmail = True
                            MsgBox(LoginMessage, MsgBoxStyle.Critical, "E-file Log In")
                            txtError.Text = LoginMessage
                            txtError.ForeColor = Color.Red

                        Else

                            ' The form is hidden, not closed, before navigation, so its instance
                            ' and fields remain after the destination opens.
                            Call Me.Hide()
                            Select Case MenuTitle


                                ' Each landing-page case waits through Vm.Wait(2000) and then asks
                                ' LandingPage for a redirect address to a fixed path with the
                                ' token and WebApiCall.SessionToken. This case uses
                                ' "filings/inprogress".
                                Case "CalvitroProgress"

                                    Try
                                        Vm.Wait(2000)
                                        Dim redirectUrl = WebApiCall.LandingPage(sitePartner, token, "filings/inprogress", WebApiCall.SessionToken)
                                        OpenSite(redirectUrl)

                                    Catch timeoutEx As TimeoutException
                                        ' Only this case and Case Else catch TimeoutException
                                        ' apart from other errors and report the forms as queued
                                        ' instead of logging them.
                                        MsgBox("Your forms are in import queue. Visit " & sitePartner & " to check their status.", vbApplicationModal, "Time Out")
                                    Catch ex As Exception
                                        Dim msg As String
                                        IsSameEmail = True
                                        msg = ("Unknown Calvitro Error." & vbCrLf & ex.Message)
                                        ' Entries are appended to calvitro.log in CalvitroFolderPath. If
                                        ' writing fails, the exception escapes to the outer
                                        ' handler, which discards it, and the message box below is
                                        ' skipped.
                                        Using errorWriter = IO.File.AppendText(String.Format("{0}\{1}", ViewModel.BaseVm.CalvitroFolderPath, "calvitro.log"))
                                            ' Each entry is framed by Begin and End marker lines
                                            ' and records the time, message, stack trace,
                                            ' exception type and, when present, the inner
                                            ' exception.
                                            errorWriter.WriteLine(" ")
                                            errorWriter.WriteLine("==========  Begin  ============")
                                            errorWriter.WriteLine("Date: " & Now)
                                            errorWriter.WriteLine(ex.Message)
                                            errorWriter.WriteLine(ex.StackTrace)
                                            errorWriter.WriteLine(ex.GetType)
                                            If Not ex.InnerException Is Nothing Then
                                                errorWriter.WriteLine(ex.InnerException)
                                            End If
                                            errorWriter.WriteLine("==========  End  ==============")
                                        End Using
                                        MsgBox(msg, vbApplicationModal, "E-filing Error")
                                    End Try

                                ' Opens the "filings/filed" landing path; any failure, timeouts
                                ' included, is logged and reported as an unknown error.
                                Case "EfiledStatus"
                                    Try
                                        Vm.Wait(2000)
                                        Dim redirectUrl = WebApiCall.LandingPage(sitePartner, token, "filings/filed", WebApiCall.SessionToken)
                                        OpenSite(redirectUrl)
                                    Catch ex As Exception
                                        Dim msg As String
                                        IsSameEmail = True
                                        msg = ("Unknown Calvitro Error." & vbCrLf & ex.Message)
                                        Using errorWriter = IO.File.AppendText(String.Format("{0}\{1}", ViewModel.BaseVm.CalvitroFolderPath, "calvitro.log"))
                                            errorWriter.WriteLine(" ")
                                            errorWriter.WriteLine("==========  Begin  ============")
                                            errorWriter.WriteLine("Date: " & Now)
                                            errorWriter.WriteLine(ex.Message)
                                            errorWriter.WriteLine(ex.StackTrace)
                                            errorWriter.WriteLine(ex.GetType)
                                            If Not ex.InnerException Is Nothing Then
                                                errorWriter.WriteLine(ex.InnerException)
                                            End If
                                            errorWriter.WriteLine("==========  End  ==============")
                                        End Using
                                        MsgBox(msg, vbApplicationModal, "Efiling Error")
                                    End Try

                                ' Opens the "dashboard" landing path, with the same logging on
                                ' failure.
                                Case "CalvitroSite"
                                    Try
                                        Vm.Wait(2000)
                                        Dim redirectUrl = WebApiCall.LandingPage(sitePartner, token, "dashboard", WebApiCall.SessionToken)
                                        OpenSite(redirectUrl)
                                    Catch ex As Exception
                                        Dim msg As String
                                        IsSameEmail = True
                                        msg = ("Unknown Calvitro Error." & vbCrLf & ex.Message)
                                        Using errorWriter = IO.File.AppendText(String.Format("{0}\{1}", ViewModel.BaseVm.CalvitroFolderPath, "calvitro.log"))
                                            errorWriter.WriteLine(" ")
                                            errorWriter.WriteLine("==========  Begin  ============")
                                            errorWriter.WriteLine("Date: " & Now)
                                            errorWriter.WriteLine(ex.Message)
                                            errorWriter.WriteLine(ex.StackTrace)
                                            errorWriter.WriteLine(ex.GetType)
                                            If Not ex.InnerException Is Nothing Then
                                                errorWriter.WriteLine(ex.InnerException)
                                            End If
                                            errorWriter.WriteLine("==========  End  ==============")
                                        End Using
                                        MsgBox(msg, vbApplicationModal, "Efiling Error")
                                    End Try


                                ' Opens the "account/user" landing path, with the same logging on
                                ' failure.
                                Case "CalvitroSettings"

                                    Try
                                        Vm.Wait(2000)
                                        Dim redirectUrl = WebApiCall.LandingPage(sitePartner, token, "account/user", WebApiCall.SessionToken)
                                        OpenSite(redirectUrl)
                                    Catch ex As Exception
                                        Dim msg As String
                                        IsSameEmail = True
                                        msg = ("Unknown Calvitro Error." & vbCrLf & ex.Message)
                                        Using errorWriter = IO.File.AppendText(String.Format("{0}\{1}", ViewModel.BaseVm.CalvitroFolderPath, "calvitro.log"))
                                            errorWriter.WriteLine(" ")
                                            errorWriter.WriteLine("==========  Begin  ============")
                                            errorWriter.WriteLine("Date: " & Now)
                                            errorWriter.WriteLine(ex.Message)
                                            errorWriter.WriteLine(ex.StackTrace)
                                            errorWriter.WriteLine(ex.GetType)
                                            If Not ex.InnerException Is Nothing Then
                                                errorWriter.WriteLine(ex.InnerException)
                                            End If
                                            errorWriter.WriteLine("==========  End  ==============")
                                        End Using
                                        MsgBox(msg, vbApplicationModal, "Efiling Error")
                                    End Try


                                ' Reuses CalvitroForms as an export window: it relabels the
                                ' controls, hides the tax form list and combo, and moves the
                                ' payer, sort and recipient controls up to fill the space they
                                ' leave.
                                Case "ExportPayerList"
                                    Try
                                        Dim frmCalvitro As CalvitroForms = New CalvitroForms(_currMdiHostVm, _host)
                                        frmCalvitro.Text = "Export Payers & Recipients to E-file Site"
                                        frmCalvitro.lbPayerList.Text = "Select to Export:"
                                        frmCalvitro.labSelectToCalvitro.Text = "Select Recipients to Export"
                                        frmCalvitro.labSelectEfiled.Text = "Recipients exported"
                                        frmCalvitro.lbTaxFormList.Visible = False
                                        frmCalvitro.cboForm.Visible = False
                                        frmCalvitro.cboForm.Enabled = False
                                        frmCalvitro.lbPayer.Location = New Point(12, 103)
                                        frmCalvitro.cboPayer.Location = New Point(260, 101)
                                        frmCalvitro.cboPayer.Size = New Size(243, 22)
                                        frmCalvitro.cboSort.Location = New Point(12, 129)
                                        frmCalvitro.labSelectToCalvitro.Location = New Point(12, 160)
                                        frmCalvitro.labSelectEfiled.Location = New Point(268, 160)
                                        frmCalvitro.RecipientsToCalvitro.Location = New Point(12, 178)
                                        frmCalvitro.RecipientsToCalvitro.Size = New Size(243, 214)
                                        frmCalvitro.RecipientsEfiled.Location = New Point(268, 178)
                                        frmCalvitro.RecipientsEfiled.Size = New Size(243, 214)
                                        frmCalvitro.btnCalvitro.Text = "Export"
                                        ' In the Lsc software version the payer and recipient
                                        ' wording becomes company and employee wording.
                                        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Lsc Then
                                            frmCalvitro.Text = "Export Companies & Employees to E-file Site"
                                            frmCalvitro.MultiplePayer.Text = "Multiple Companies"
                                            frmCalvitro.SinglePayer.Text = "Single Company"
                                            frmCalvitro.lbPayer.Text = "Select Company: "
                                            frmCalvitro.cboPayer.Text = "Select Company"
                                            frmCalvitro.labSelectToCalvitro.Text = "Select Employees to E-file"
                                            frmCalvitro.labSelectEfiled.Text = "Employees E-filed"
                                            frmCalvitro.lbRecipentOrPayer.Text = "Employees"
                                            frmCalvitro.lbRecipentsOrPayers.Text = "Employees"
                                        End If

                                        ' Unlike Case Else, this parents to My.Forms.MdiHost and
                                        ' leaves CalvitroForms.PartnerSite and BaseUrl unchanged.
                                        frmCalvitro.MdiParent = My.Forms.MdiHost
                                        frmCalvitro.Show()
                                    Catch ex As Exception
                                        ' This handler does not reset IsSameEmail, so a confirmed
                                        ' email change is still saved when opening the export
                                        ' window fails.
                                        Dim msg As String
                                        msg = ("Unknown Calvitro Error." & vbCrLf & ex.Message)
                                        Using errorWriter = IO.File.AppendText(String.Format("{0}\{1}", ViewModel.BaseVm.CalvitroFolderPath, "calvitro.log"))
                                            errorWriter.WriteLine(" ")
                                            errorWriter.WriteLine("==========  Begin  ============")
                                            errorWriter.WriteLine("Date: " & Now)
                                            errorWriter.WriteLine(ex.Message)
                                            errorWriter.WriteLine(ex.StackTrace)
                                            errorWriter.WriteLine(ex.GetType)
                                            If Not ex.InnerException Is Nothing Then
                                                errorWriter.WriteLine(ex.InnerException)
                                            End If
                                            errorWriter.WriteLine("==========  End  ==============")
                                        End Using
                                        MsgBox(msg, vbApplicationModal, "Efiling Error")
                                    End Try
                                ' The default destination opens CalvitroForms under _host,
                                ' relabelled for companies and employees in the Lsc version.
                                Case Else
                                    Try
                                        Dim frmCalvitro As CalvitroForms = New CalvitroForms(_currMdiHostVm, _host)
                                        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Lsc Then

                                            frmCalvitro.MultiplePayer.Text = "Multiple Companies"
                                            frmCalvitro.SinglePayer.Text = "Single Company"
                                            frmCalvitro.lbPayer.Text = "Select Company: "
                                            frmCalvitro.cboPayer.Text = "Select Company"
                                            frmCalvitro.labSelectToCalvitro.Text = "Select Employees to E-file"
                                            frmCalvitro.labSelectEfiled.Text = "Employees E-filed"
                                            frmCalvitro.lbRecipentOrPayer.Text = "Employees"
                                            frmCalvitro.lbRecipentsOrPayers.Text = "Employees"
                                        End If
                                        ' Set through the class name, not the instance, after
                                        ' construction and before Show, so the window sees the
                                        ' site and base address chosen above.
                                        CalvitroForms.PartnerSite = sitePartner
                                        CalvitroForms.BaseUrl = baseUrl
                                        frmCalvitro.MdiParent = _host
                                        frmCalvitro.Show()
                                    Catch exx As TimeoutException
                                        MsgBox("Your forms are in import queue. Visit " & sitePartner & " to check their status.", vbApplicationModal, "Time Out")
                                    Catch ex As Exception
                                        Dim msg As String
                                        IsSameEmail = True
                                        msg = ("Unknown Calvitro Error." & vbCrLf & ex.Message)
                                        Using errorWriter = IO.File.AppendText(String.Format("{0}\{1}", ViewModel.BaseVm.CalvitroFolderPath, "calvitro.log"))
                                            errorWriter.WriteLine(" ")
                                            errorWriter.WriteLine("==========  Begin  ============")
                                            errorWriter.WriteLine("Date: " & Now)
                                            errorWriter.WriteLine(ex.Message)
                                            errorWriter.WriteLine(ex.StackTrace)
                                            errorWriter.WriteLine(ex.GetType)
                                            If Not ex.InnerException Is Nothing Then
                                                errorWriter.WriteLine(ex.InnerException)
                                            End If
                                            errorWriter.WriteLine("==========  End  ==============")
                                        End Using
                                        MsgBox(msg, vbApplicationModal, "Efiling Error")
                                    End Try

                            End Select
                        End If
                    End If
                End If


                ' Runs after every status branch that reaches this point, including successful
                ' navigation, and saves the typed email only when the user confirmed it and no
                ' reset happened.
                If Not IsSameEmail Then
                    Me._currMdiHostVm.UpdatePreparerEmail(Me.txtEmail.Text)
                End If
                ' Called on every path that reaches here, whatever the status string was.
                Me._currMdiHostVm.CheckCalvitroInfoExist()


            Catch ex As Exception
                MsgBox("Unknown Calvitro Error." & vbCrLf & ex.Message, vbApplicationModal, "E-filing Error")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes the type and message of an exception, then calls itself on its InnerException, so a
    ''' nested chain is written from outermost to innermost. The writer is flushed after each level.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(ByVal innerEx As Exception, ByVal sw As IO.StreamWriter)
        sw.WriteLine(innerEx.GetType)
        sw.WriteLine(innerEx.Message)
        sw.Flush()
        If (Not innerEx.InnerException Is Nothing) Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub

    ''' <summary>
    ''' Opens the forgot-password address built in the constructor.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lbForgetPass.LinkClicked
        OpenSite(ForgotPasswordLink)
    End Sub

    Private Sub txtPassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPassword.KeyPress
        ' Enter in the password box runs the full login handler; passing Nothing for the event
        ' arguments is harmless because the handler does not read them.
        If e.KeyChar = ChrW(Keys.Enter) Then
            btLogIn_Click(sender, Nothing)
        End If
    End Sub

    Private Sub txtEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmail.KeyPress
        ' Enter in the email box only moves focus to the password box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens CalvitroForms under _host without logging in and without setting
    ''' CalvitroForms.PartnerSite or BaseUrl, then closes this form.
    ''' </summary>
    Private Sub TestBtn_Click(sender As Object, e As EventArgs) Handles TestBtn.Click
        Dim frmCalvitro As CalvitroForms = New CalvitroForms(_currMdiHostVm, _host)
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Lsc Then

            frmCalvitro.MultiplePayer.Text = "Multiple Companies"
            frmCalvitro.SinglePayer.Text = "Single Company"
            frmCalvitro.lbPayer.Text = "Select Company: "
            frmCalvitro.cboPayer.Text = "Select Company"
            frmCalvitro.labSelectToCalvitro.Text = "Select Employees to E-file"
            frmCalvitro.labSelectEfiled.Text = "Employees E-filed"
            frmCalvitro.lbRecipentOrPayer.Text = "Employees"
            frmCalvitro.lbRecipentsOrPayers.Text = "Employees"
        End If
        frmCalvitro.MdiParent = _host
        frmCalvitro.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The parameters are declared ByRef but are only read. Each call overwrites LoginMessage, so a
    ''' retry replaces the first reply. If Login throws, LoginMessage keeps its earlier value.
    ''' </summary>
    Private Sub LoginProcess(ByRef apisite As String, ByRef clientsite As String, ByRef usertoken As String, ByRef email As String, ByRef password As String, ByRef softwarekey As String)

        LoginMessage = WebApiCall.Login(apisite, clientsite, usertoken, email, password, softwarekey)


    End Sub
    ''' <summary>
    ''' Clearing UseSystemPasswordChar shows the password as plain text; unchecking masks it again,
    ''' as the constructor set it.
    ''' </summary>
    Private Sub chkShowPass_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowPass.CheckedChanged

        If chkShowPass.Checked = True Then

            txtPassword.UseSystemPasswordChar = False
        Else
            txtPassword.UseSystemPasswordChar = True

        End If
    End Sub

    ''' <summary>
    ''' Puts the cursor in the password box on load, because the email is usually already filled in
    ''' from the database.
    ''' </summary>
    Private Sub LoginIn_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.txtPassword.Select()
    End Sub
End Class
