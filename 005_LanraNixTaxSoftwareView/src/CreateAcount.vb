' Runs a three-step wizard form that creates or links an e-file account for the preparer row in
' the local SQLite database. The texts of the two buttons act as the wizard's state: each click
' handler compares the pair of captions to decide which step panel is showing and where to go
' next. The final step asks the web API whether the e-mail is already known, then registers a new
' user or records an existing one locally, and enables the host's e-file menus. Once the account
' step finishes, the Close state hands off to a login dialog or the updater. Exceptions inside the
' main handler are appended to calvitro.log together with their nested inner exceptions.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel.WebApiCall
Imports System.IO
Imports LanraNix.TaxSoftware.Enums

Public Class CreateAcount
    ''' <summary>
    ''' Mode flag shared with callers: when it holds "getexport" at the moment an account is
    ''' confirmed, the next button offers uploading payers/recipients instead of e-filing. Each
    ''' account outcome resets it to "getchange".
    ''' </summary>
    Public GetLoginin As String = "getLoginin"
    ''' <summary>
    ''' Host view model that supplies the site lookup, the base URLs, the account info file path and
    ''' the connectivity check used below.
    ''' </summary>
    Public ReadOnly CurrMdiHostVm As MdiHostVm
    ''' <summary>
    ''' Records the confirmed account locally through CreateNewCalvitroAccount in each successful
    ''' branch of the final step.
    ''' </summary>
    Public Vm As New UpdateCalvitroAccount
    ''' <summary>
    ''' Starts with the account menu enabled and the other e-file menus disabled until an account is
    ''' confirmed.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm)
        InitializeComponent()
        CurrMdiHostVm = currentMdiHostVm
        CalvitroMenu(False)
    End Sub

    ''' <summary>
    ''' Caption pairs map to states: Cancel/Continue is step 1 (credentials), Back/Continue is step
    ''' 2 (names), Back/Create Account is step 3 (confirm and register), and Close is the finished
    ''' state.
    ''' </summary>
    Private Sub btnNextStep_Click(sender As Object, e As EventArgs) Handles btnNextStep.Click
        Dim dicResult = New Dictionary(Of String, String)
        ' This code runs before the Try, so an empty preparer table or a missing column throws
        ' here without being written to calvitro.log.
        Dim ds = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetPreparer)
        Dim baseUrl As String
        Dim partnerName As String = ds.Tables(0).Rows(0).Item("ProductKey").ToString()
        Dim currCalvitroSite As String
        If String.IsNullOrEmpty(CurrMdiHostVm.GetCalviTro1Site(ds.Tables(0).Rows(0).Item("ProductKey").ToString())) Then
            currCalvitroSite = $"https://{ds.Tables(0).Rows(0).Item("PartnerSite").ToString()}"
            baseUrl = CurrMdiHostVm.BaseUrlProd
        Else
            currCalvitroSite = CurrMdiHostVm.GetCalviTro1Site(ds.Tables(0).Rows(0).Item("ProductKey").ToString())
            If currCalvitroSite = CurrMdiHostVm.DevQaSite Then
                baseUrl = CurrMdiHostVm.BaseUrl_QaDev
            Else
                baseUrl = CurrMdiHostVm.BaseUrlQaProd
            End If
        End If
        Try
            Dim dsConsent = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetPreparer)
            ' Rewrites the product name only in the in-memory row, so the database keeps its
            ' stored value.
            If dsConsent.Tables(0).Rows(0).Item("ProductName").ToString() = "LSL" Then
                dsConsent.Tables(0).Rows(0).Item("ProductName") = "LL"
            End If
            If dsConsent.Tables(0).Rows(0).Item("ProductName").ToString() = "ACA" Then
                Dim Price = CurrMdiHostVm.CalvitroAcaPrice
            Else
                Dim Price = CurrMdiHostVm.CalvitroPrice
            End If


            ' Step 1: the e-mail must not be blank, and the password and its confirmation must
            ' match before any validator runs.
            If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                Dim eMail As String = CreateAccountStep11.txtEmail.Text
                If String.IsNullOrWhiteSpace(eMail) Then
                    MsgBox("Please enter a valid E-mail.", vbCritical, "E-file Account")
                    Exit Sub
                End If
                ' Blank passwords fail this test and reach the mismatch message, even when both
                ' boxes are empty.
                If CreateAccountStep11.txtPassword.Text = CreateAccountStep11.txtConfirmPass.Text AndAlso
                Not String.IsNullOrEmpty(CreateAccountStep11.txtPassword.Text) Then
                    Dim fv As New FilerAndRecipientValidator
                    dicResult = fv.EmailValid(eMail)
                    dicResult = fv.PasswordValid(CreateAccountStep11.txtPassword.Text)
                    ' The wizard advances only when the validator returns an empty dictionary.
                    ' Otherwise each entry is shown through MessagePresenter and step 1 stays
                    ' visible.
                    If Not dicResult.Count > 0 Then
                        CollapseFrame()
                        CreateAccountStep11.Visible = False
                        CreateAccountStep21.Visible = True
                        CreateAccountStep21.txtEmail.Text = CreateAccountStep11.txtEmail.Text
                        btnPreStep.Text = "Back to Previous Step"
                    Else
                        Dim msgPresenter As New MessagePresenter(dicResult)
                        msgPresenter.ShowDialog()
                    End If
                Else
                    MsgBox($"Password does not match.", vbCritical, "E-file Account")
                End If
            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                Dim sbError As String = String.Empty
                If String.IsNullOrEmpty(CreateAccountStep21.txtName1.Text.Trim) Then
                    sbError &= $"*First Name is required.{vbCrLf}"
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtName2.Text.Trim) Then
                    sbError &= $"*Last Name is required.{vbCrLf}"
                End If
                If String.IsNullOrEmpty(sbError) Then
                    CreateAccountFrame()
                    CreateAccountStep21.Visible = False
                    CreateAccountStep31.Visible = True

                    ' The labels are cleared and then refilled from step 2, so the confirmation
                    ' page reflects the latest edits after going back and forth.
                    CreateAccountStep31.lbCompany.Text = String.Empty
                    CreateAccountStep31.lbEmail.Text = String.Empty
                    CreateAccountStep31.lbName1.Text = String.Empty
                    CreateAccountStep31.lbName2.Text = String.Empty

                    CreateAccountStep31.lbCompany.Text = CreateAccountStep21.txtCompany.Text
                    CreateAccountStep31.lbEmail.Text = CreateAccountStep21.txtEmail.Text

                    CreateAccountStep31.lbName1.Text = CreateAccountStep21.txtName1.Text
                    CreateAccountStep31.lbName2.Text = CreateAccountStep21.txtName2.Text
                    ' Changing this caption is what moves the state to step 3.
                    btnNextStep.Text = "Create Account"
                Else
                    MsgBox(sbError, vbInformation, "Account Information")
                End If
            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then
                ' regist user
                CreateAccountFrame()
                Dim eSend As String = CreateAccountStep31.lbEmail.Text.Trim
                Dim p As String = CreateAccountStep11.txtPassword.Text.Trim
                Dim n1 As String = CreateAccountStep31.lbName1.Text.Trim
                Dim n2 As String = CreateAccountStep31.lbName2.Text.Trim
                Dim com As String = CreateAccountStep31.lbCompany.Text.Trim
                Dim mAuthorization As New AuthorizationRequest With {.ClientId = "<CLIENT_ID>", .Secret = "<CLIENT_SECRET>", .Scope = "connect_software"}
                ' The returned status string selects the branch below. Any value other than the
                ' three known ones is treated as no permission.
                Dim v As String = VerifyUserAccount(baseUrl, currCalvitroSite, eSend, partnerName)
                ' The address is known but has no password. The account is recorded locally and
                ' the user is told to finish through the e-mail link. Hiding the next button lets
                ' btnPreStep close the form through its Visible = False branch.
                If v = "ValidUserNoPass" Then
                    Vm.CreateNewCalvitroAccount(eSend, currCalvitroSite, True, $"{currCalvitroSite}/forgot-password", True)
                    MsgBox("We've sent you an email confirmation.  Click the provided link in the email to continue setting up your account.  If you did not receive this email, please try creating your account again.  If you still experience issues, please contact us.", vbInformation, "E-file Account Setup")
                    CreateAccountStep31.Label6.Text = "Account Setup"
                    CreateAccountStep31.lblAccountMsg.Visible = False
                    CreateAccountStep31.lbCreateAcct.Visible = False
                    btnPreStep.Text = "Close"
                    btnNextStep.Visible = False
                    GetLoginin = "getchange"
                    CalvitroMenu(True)
                ElseIf v = "ValidUser" Then
                    Vm.CreateNewCalvitroAccount(eSend, currCalvitroSite, True, $"{currCalvitroSite}/forgot-password", True)
                    CreateAccountStep31.Label6.Text = "Valid E-File Account"
                    CreateAccountStep31.lblAccountMsg.Visible = False
                    CreateAccountStep31.lbCreateAcct.Visible = False
                    btnPreStep.Text = "Close"
                    CalvitroMenu(True)
                    ' File.Delete does nothing when the file is absent. CheckCalvitroInfoExist then
                    ' refreshes the host's e-file state.
                    IO.File.Delete(CurrMdiHostVm.CalvitroInfoPath)
                    CurrMdiHostVm.CheckCalvitroInfoExist()
                    ' GetLoginin is read here before being reset, so the export mode chosen by the
                    ' caller decides the next caption.
                    If GetLoginin = "getexport" Then
                        btnNextStep.Text = "Upload Payers/Recipients"
                    Else
                        btnNextStep.Text = "E-file My Forms"
                    End If
                    GetLoginin = "getchange"
                ElseIf v = "InValidUser" Then
                    ' A token is requested once more when the first call gives Nothing. For a
                    ' String, that comparison is also true for an empty string.
                    Dim gToken As String = GetToken(mAuthorization, baseUrl, currCalvitroSite)
                    If gToken = Nothing Then
                        gToken = GetToken(mAuthorization, baseUrl, currCalvitroSite)
                    End If
                    Dim c = RegisterNewUser(baseUrl, currCalvitroSite, gToken, eSend, partnerName, p, n1, n2, com)
                    ' Registration counts as successful only when the call returns exactly the
                    ' text "true".
                    If c = "true" Then
                        ' A failure to record the account locally is swallowed, so the success
                        ' message and menu changes still follow.
                        Try
                            Vm.CreateNewCalvitroAccount(eSend, currCalvitroSite, True, $"{currCalvitroSite}/forgot-password", True)
                        Catch ex As Exception
                            ' nothing to do
                        End Try

                        MsgBox("Your account is successfully created.", vbInformation, "Create E-file Account")
                        CreateAccountStep31.Label6.Text = "Account Successfully Created!"
                        CreateAccountStep31.lblAccountMsg.Visible = False
                        CreateAccountStep31.lbCreateAcct.Visible = False
                        If GetLoginin = "getexport" Then
                            btnNextStep.Text = "Upload Payers/Recipients"
                        Else
                            btnNextStep.Text = "E-file My Forms"
                        End If
                        btnPreStep.Text = "Close"
                        GetLoginin = "getchange"
                        CalvitroMenu(True)
                        IO.File.Delete(CurrMdiHostVm.CalvitroInfoPath)
                        CurrMdiHostVm.CheckCalvitroInfoExist()
                    Else
                        CalvitroMenu(False)
                        MsgBox("Sorry, no permission to create the account now.", vbInformation, "Create E-file Account")
                    End If
                Else

                    CalvitroMenu(False)
                    MsgBox("Sorry, no permission to create the account now.", vbInformation, "Create E-file Account")
                End If
                ' This status has already passed through the Else branch above, so the
                ' no-permission message appears first. This block then shows the inactive-key
                ' message and leaves the form in the Close state with the next button hidden.
                If v = "InactivePartnerProductKey" Then
                    MsgBox("E-file creation denied.  Your product key is inactive.  Please contact support for assistance.", vbCritical, "Create E-file Account")
                    btnPreStep.Text = "Close"
                    btnNextStep.Visible = False
                    CalvitroMenu(False)
                    Return
                End If
            ElseIf btnPreStep.Text = "Close" Then
                GetLoginin = "getchange"
                Me.Hide()
                If btnNextStep.Text = "E-file My Forms" Then
                    If MdiHost.CheckUpdater() = MdiHost.UpdaterStatus.Downloaded Then
                        If MsgBox($"{MdiHost.GetProductName.ToString()} has new update ready to install. Click ""OK"" to close the application and install the update. {vbCrLf}Note: The application needs to be updated to e-file the forms.", vbOKCancel, "New version found") = vbOK Then
                            MdiHost.RunUpdater(MdiHost.GetUpdater())
                        End If
                    Else
                        If CurrMdiHostVm.IsInternetConnected = False Then
                            MsgBox(CurrMdiHostVm.InternetConnection, vbInformation, "E-file")
                            Exit Sub
                        End If
                        ' Guards against opening the login dialog after this form has been
                        ' disposed.
                        If Not Me.IsDisposed Then
                            GetLoginin = "getLoginin"
                            Dim loginIn As New LoginIn(CurrMdiHostVm, MdiHost, "ElectronicFiling") With {.StartPosition = FormStartPosition.CenterScreen}
                            loginIn.ShowDialog()
                        End If
                    End If
                ElseIf btnNextStep.Text = "Upload Payers/Recipients" Then
                    Dim loginin As New LoginIn(CurrMdiHostVm, MdiHost, "ExportPayerList") With {.StartPosition = FormStartPosition.CenterScreen}
                    loginin.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                    loginin.ShowDialog()
                End If
            End If
        Catch ex As Exception
            ' The log is opened in append mode. It gets the message, stack trace and type, then
            ' the chain of inner exceptions, before the user sees the short error dialog.
            Dim msgError As String = $"Unknown Error.{vbCrLf}{ex.Message}"
            Dim tw As New StreamWriter($"{BaseVm.CalvitroFolderPath}\calvitro.log", True)
            tw.WriteLine(ex.Message)
            tw.WriteLine(ex.StackTrace)
            tw.WriteLine(ex.GetType())
            tw.Flush()
            If ex.InnerException IsNot Nothing Then
                GetInnerExcetionMessage(ex.InnerException, tw)
            End If
            tw.Close()
            MsgBox(msgError, vbApplicationModal, "Efiling Error")
        End Try
    End Sub

    ''' <summary>
    ''' Walks the InnerException chain recursively, writing each level's type and message and
    ''' flushing after each one, so partial output survives if a later write fails.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(ByVal innerEx As Exception, ByVal sw As StreamWriter)
        sw.WriteLine(innerEx.GetType())
        sw.WriteLine(innerEx.Message)
        sw.Flush()
        If innerEx.InnerException IsNot Nothing Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub

    ''' <summary>
    ''' Reverses the state machine: each Back restores the previous panel, caption and frame size.
    ''' The Close states end the form.
    ''' </summary>
    Private Sub btnPreStep_Click(sender As Object, e As EventArgs) Handles btnPreStep.Click
        If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            Me.Close()
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            btnPreStep.Text = "Cancel"
            CreateAccountStep11.Visible = True
            CreateAccountStep21.Visible = False
            ExpandFrame()
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then
            btnNextStep.Text = "Continue to Next Step"
            CreateAccountStep21.Visible = True
            CreateAccountStep31.Visible = False
            CollapseFrame()
        ElseIf btnPreStep.Text = "Close" AndAlso btnNextStep.Text = "E-file My Forms" Then
            MyBase.Close()
        ElseIf btnPreStep.Text = "Close" AndAlso btnNextStep.Visible = False Then
            MyBase.Close()
        End If
    End Sub

    Private Sub CreateAcount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Frame sizes per step: 300 high with buttons at 210 for step 2, 340 with buttons at 250 for
    ''' step 3, and 490 with buttons at 404 for step 1.
    ''' </summary>
    Private Sub CollapseFrame()
        Me.Height = 300
        btnPreStep.Top = 210
        btnNextStep.Top = 210
    End Sub
    Private Sub CreateAccountFrame()
        Me.Height = 340
        btnPreStep.Top = 250
        btnNextStep.Top = 250
    End Sub
    Private Sub ExpandFrame()
        Me.Height = 490
        btnPreStep.Top = 404
        btnNextStep.Top = 404
    End Sub
    ''' <summary>
    ''' The account menu is always set to the opposite of the other e-file menus, so passing True
    ''' switches the host from account creation to the e-filing features.
    ''' </summary>
    Private Sub CalvitroMenu(ByRef bEnable As Boolean)
        MdiHost.mnuCalvitroAccount.Enabled = Not bEnable
        MdiHost.mnuElectronicFiling.Enabled = bEnable
        MdiHost.mnuCalvitroProgress.Enabled = bEnable
        MdiHost.mnuEfiledStatus.Enabled = bEnable
        MdiHost.mnuCalvitroSite.Enabled = bEnable
        MdiHost.mnuCalvitroSettings.Enabled = bEnable
    End Sub
End Class
