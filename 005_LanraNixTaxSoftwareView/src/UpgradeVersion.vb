' A dialog for entering a replacement product key. The constructor reads the preparer's email and
' current key from the SQLite data connection, then shows the compact layout. While the user
' types, keys are filtered to letters and digits, uppercased and capped at 12 characters; on
' leaving the box the limit rises to 14 and the text is reformatted. Applying checks the email,
' validates the key for a product type taken from the host's software version, saves it, hides two
' host menu items and deletes the host's Calvitro info file before closing.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports System.IO
Public Class UpgradeVersion

    Public Email As String
    Private ReadOnly _vm As New UpgradeVersionVm
    Private ReadOnly _currMdiHostVm As New MdiHostVm
    Sub New(currentMdiHostVm As MdiHostVm, host As Form)
        ' This call is required by the designer.
        InitializeComponent()

        Dim connstring As String = Base.DataConnString
        ' Only the first row of the preparer query is read, so at least one preparer row must
        ' exist or the indexing below throws.
        Dim prepDs As DataSet = DbUtils.ExecuteSqLiteDataset(connstring, QueryBuilder.GetPreparer)
        _currMdiHostVm = currentMdiHostVm
        txtEmail.Text = prepDs.Tables(0).Rows(0)("PreparerEmail").ToString()
        lbCurrentKey.Text = prepDs.Tables(0).Rows(0)("ProductKey").ToString()
        txtProductKey.Text = ""
        CompressForm()

    End Sub

    ''' <summary>
    ''' Compact and expanded layouts differ only by the apply frame and OK button: the window is 270
    ''' pixels high compacted and 335 pixels high expanded.
    ''' </summary>
    Private Sub CompressForm()
        fraApply.Visible = False
        btnOK.Visible = False
        picRegister.Size = New Size(377, 230)
        Me.Size = New Size(395, 270)
    End Sub
    Private Sub ExpandForm()
        fraApply.Visible = True
        btnOK.Visible = True
        fraApply.Size = New Size(345, 60)
        btnOK.Location = CType(New Size(282, 262), Point)
        picRegister.Size = New Size(377, 295)
        Me.Size = New Size(395, 335)
    End Sub
    Private Sub ResetCalvitroMenu()
        My.Forms.MdiHost.mnuDivider5.Visible = False
        My.Forms.MdiHost.mnuUpgradeToXL.Visible = False
    End Sub

    Private Sub txtProductKey_KeyPress(sender As Object,
                                       e As KeyPressEventArgs) Handles txtProductKey.KeyPress
        Dim ascCode As Integer = Asc(e.KeyChar)

        ' The limit is 12 while typing; the Leave handler raises it to 14 before reformatting the
        ' text.
        txtProductKey.MaxLength = 12

        ' Uppercasing comes before the character test, so a typed 'k' is inserted as 'K'.
        ascCode = Asc(UCase(Chr(ascCode)))

        Dim chrTest As String = Chr(ascCode)
        ' Backspace (code 8) skips the test and passes through unchanged.
        If ascCode <> 8 Then
            If Not (chrTest >= "0" And chrTest <= "9" Or
                    chrTest >= "A" And chrTest <= "Z" Or
                    chrTest >= "a" And chrTest <= "z") Then
                ' Any other character, such as '-', becomes code 0, which is then marked handled
                ' and dropped.
                ascCode = 0
            End If

            BtnApply.Enabled = True
        End If


        e.KeyChar = Chr(ascCode)

        If ascCode = 0 Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtProductKey_Leave(sender As Object, e As EventArgs) Handles txtProductKey.Leave

        txtProductKey.MaxLength = 14

        txtProductKey.Text = StringUtil.FormatProductKey(txtProductKey.Text.ToString())

        If Len(txtProductKey.Text) > 0 Then
            BtnApply.Enabled = True
        End If

    End Sub

    Private Sub BtnApply_Click(sender As Object, e As EventArgs) Handles BtnApply.Click

        Dim newProductKey As String
        Dim emailAddress As String
        Dim LastKnownPKform As String
        Dim pType As String
        Dim vProductKey As String

        Dim pKeyValid As Boolean

        Dim invDict As New Dictionary(Of String, String)

        newProductKey = txtProductKey.Text.Trim()
        emailAddress = txtEmail.Text.Trim()

        ' ACA maps to "ACA", TaxReport1099 to "TR", and every other version to "LSL". This value
        ' is replaced by the one returned from validation.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            pType = "ACA"
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TaxReport1099 Then
            pType = "TR"
        Else
            pType = "LSL"
        End If

        ' An empty email skips validation, leaving the dictionary empty so the check below passes.
        If Not String.IsNullOrEmpty(emailAddress) Then
            invDict = New FilerAndRecipientValidator().EmailValid(emailAddress)
        End If

        If invDict.Count > 0 Then
            Dim msgpresenter As New MessagePresenter(invDict)
            msgpresenter.ShowDialog()
            Exit Sub
        End If

        ' The click does nothing unless the form's title contains this text.
        If Text.Contains("New Product Key") Then
            If newProductKey.Trim().Length = 0 Then
                MsgBox("Please enter a new product key.", vbQuestion + vbOKOnly, "Product Key")
                Exit Sub
            End If

            pKeyValid = True

            ' An empty result means the key is invalid. Otherwise the result is comma-separated:
            ' the first field is the last known form and the second replaces the product type.
            vProductKey = _vm.ValidateProductKey(newProductKey, pType)

            If vProductKey = String.Empty Then
                pKeyValid = False
            End If

            If Not pKeyValid Then
                MsgBox("This product key is invalid.", vbCritical + vbOKOnly, My.Forms.MdiHost.Text)
                Exit Sub
            End If


            LastKnownPKform = vProductKey.Split(",")(0)
            pType = vProductKey.Split(",")(1)

            ' The success message appears only when the update returns an empty string. The menu
            ' reset and file deletion run whatever the update returns.
            If _vm.UpdateProductKey(newProductKey, pType, LastKnownPKform, emailAddress) = String.Empty Then
                MsgBox("Product key is changed.", vbInformation + vbOKOnly, My.Forms.MdiHost.Text & " Product Key")
            End If
            ResetCalvitroMenu()

            ' If the delete throws, CheckCalvitroInfoExist is skipped and the error is swallowed.
            Try
                File.Delete(_currMdiHostVm.CalvitroInfoPath)
                _currMdiHostVm.CheckCalvitroInfoExist()
            Catch ex As Exception
                ' Nothing to do if the e-file info cannot be deleted
            End Try
            Me.Close()
        End If

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Closing does not end the handler: the menu reset and the modal registration form still
        ' run afterwards.
        Me.Close()

        ResetCalvitroMenu()
        Dim registrationFrm As New FrmRegistration
        registrationFrm.ShowDialog()
    End Sub

    Private Sub UpgradeVersion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtProductKey.Select()
    End Sub
End Class
