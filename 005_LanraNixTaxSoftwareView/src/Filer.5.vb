' Event handlers for the data-entry form in the ACA filer and recipient screens. They check a tax
' ID once it is fully typed and pick a help file and topic from the software version and entity
' type. They warn when the chosen country has no row in a SQLite lookup, clear disallowed
' territories and open the state-ID dialog. They also set the view model's Reload flag on name
' edits. The GetIfMsgbox flag links two handlers: the country click resets it, and the selection
' check sets it after one check.
Imports System.ComponentModel
Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class Filer
    Inherits Form

    'Filer is used for ACA Forms
    Public Enum CustomerType
        ''' <summary>
        ''' Each Description attribute gives its member a readable label apart from its identifier.
        ''' </summary>
        <Description("Corporate Customer")>
        CorpCustomer

        <Description("Individual or Family")>
        IndividualorFamily

        <Description("School or University")>
        SchoolorUniversity

        <Description("Charity")>
        Charity

        <Description("Kingdom")>
        Kingdom
    End Enum

    ''' <summary>
    ''' Explicit values fix each member's integer, so stored or compared numbers keep their meaning
    ''' if members are reordered.
    ''' </summary>
    Public Enum EntityTypeEnum
        FacaRecipient = 0
        FacaFiler = 1
        Filer = 2
        Recipient = 3
        FFiler = 4
        FRecipient = 5
        Fw2Recipient = 6
        Fw2CRecipient = 7
        F1099Recipient = 8
    End Enum
    Private Sub optSSN_Leave(sender As Object, e As EventArgs) Handles optSSN.Leave

        ' Eleven characters matches a dashed SSN such as 123-45-6789, so validation waits until
        ' the number is complete; optSSN.Checked tells the validator which tax-ID kind to apply.
        If txtTaxId.Text.Length = 11 Then
            If Not ValidationTaxId.IsValidTaxId(txtTaxId.Text, optSSN.Checked, FormLink) Then MsgBox("Please enter a valid SSN." + vbNewLine + "-SSN could not be:" + vbNewLine + "*First 3-digit:666. " + vbNewLine + "*000-XX-XXXX,XXX-00-XXXX,XXX-XX-0000." + vbNewLine + "*First 3-digit 900-999." + vbNewLine + "*123-45-6789,219-09-9999,078-05-1120." + vbNewLine + "*111-11-1111,222-22-2222,333-33-3333,etc", MsgBoxStyle.Exclamation, "Error")

        End If
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click

        Dim helpFileName As String

        ' Aca uses HelpFileAca, Web1095 uses Helpfile, and every other version falls back to
        ' HelpfileTR.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca Then
            helpFileName = _currMdiHostVm.HelpFileAca
        Else
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Web1095 Then
                helpFileName = _currMdiHostVm.Helpfile
            Else
                helpFileName = _currMdiHostVm.HelpfileTR
            End If
        End If

        ' Only the Filer entity type opens the payer topic; all other entity types open the
        ' recipient topic.
        If _entityType = EntityTypeEnum.Filer Then
            Help.ShowHelp(Me, My.Application.Info.DirectoryPath + "\" + helpFileName, HelpNavigator.Topic, _currMdiHostVm.PayerHelpTopic)
        Else
            Help.ShowHelp(Me, My.Application.Info.DirectoryPath + "\" + helpFileName, HelpNavigator.Topic, _currMdiHostVm.RecipientHelpTopic)
        End If


    End Sub

    Private Sub cboCountry_SelectedIndexChanged(sender As Object, e As EventArgs)

        ' The ACARecipient filer case runs only while GetIfMsgbox is 0, so it warns at most once
        ' per click on the country box.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca Or GetFormType = "ACACompany" Or (GetFormType = "ACARecipient" AndAlso _entityType = EntityTypeEnum.Filer AndAlso GetIfMsgbox = 0) Then
            Dim sqlParam(1) As SQLiteParameter

            sqlParam(1) = New SQLiteParameter("@CountryCode", cboCountry.SelectedValue.ToString())
            Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaSelfCountryName, sqlParam)
            ' An empty result means the country has no ACA row; the user is told, but the
            ' selection is kept.
            If (ds.Tables(0) Is Nothing OrElse ds.Tables(0).Rows.Count <= 0) Then
                MsgBox("ACA Forms can not be filed with this country.", MsgBoxStyle.Information, "ACA Forms")
            End If
            ' Setting the flag stops repeat checks in the ACARecipient filer case until
            ' cboCountry_Click resets it.
            GetIfMsgbox = 1
        End If
    End Sub

    Private Sub cboStateOrProvince_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStateOrProvince.SelectedIndexChanged

        ' The null check comes first, and AndAlso short-circuits, so ToString is never called on
        ' an empty selection.
        If (_currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca Or GetFormType = "ACACompany" Or GetFormType = "ACARecipient") AndAlso cboStateOrProvince.SelectedValue IsNot Nothing AndAlso (cboStateOrProvince.SelectedValue.ToString = "AS" Or cboStateOrProvince.SelectedValue.ToString = "GU" Or cboStateOrProvince.SelectedValue.ToString = "MP" Or cboStateOrProvince.SelectedValue.ToString = "PR" Or cboStateOrProvince.SelectedValue.ToString = "VI") Then
            MsgBox("ACA Forms cannot be filed with these states: AS, GU, MP, PR and VI.", MsgBoxStyle.Information, "Payer Data")
            ' Index 0, an empty value and empty text together clear the rejected territory from
            ' the box.
            cboStateOrProvince.SelectedIndex = 0
            cboStateOrProvince.SelectedValue = ""
            cboStateOrProvince.Text = String.Empty
        End If
    End Sub
    Private Sub cboCountry_Click(sender As Object, e As EventArgs) Handles cboCountry.Click

        GetIfMsgbox = 0
        ' This handler has no Handles clause, so it is attached only here. Removing it first keeps
        ' it attached once, because RemoveHandler does nothing when the handler is absent.
        RemoveHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
        AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
    End Sub
    Private Sub btStateId_Click(sender As Object, e As EventArgs) Handles btStateId.Click
        ' A title without "Edit" means a new record, so the temporary ID and raw box text are
        ' used; otherwise the saved filer ID and formatted tax ID are used.
        If Not Me.Text.Contains("Edit") Then
            Dim staId As New StateId(_tempID, txtTaxId.Text)
            staId.ShowDialog(Me)
        Else
            Dim staId As New StateId(_currFilerVm.Id, _vm.TaxIdFormatted)
            staId.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Any name or office-code edit sets Reload to 1 on the view model.
    ''' </summary>
    Private Sub txtFilerName1_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName1.TextChanged

        _vm.Reload = 1
    End Sub
    Private Sub txtFilerName2_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName2.TextChanged

        _vm.Reload = 1
    End Sub

    Private Sub txtOfficeLocationCode_TextChanged(sender As Object, e As EventArgs) Handles txtOfficeLocationCode.TextChanged

        _vm.Reload = 1
    End Sub

    Private Sub txtTaxId_TextChanged(sender As Object, e As EventArgs) Handles txtTaxId.TextChanged

    End Sub

    Private Sub cboCountry_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboCountry.SelectedIndexChanged

    End Sub

    Private Sub splitFilerVsRecipientName_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles splitFilerVsRecipientName.Paint

    End Sub
End Class
