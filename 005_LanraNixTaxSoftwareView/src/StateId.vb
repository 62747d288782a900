' Dialog for keeping one state ID per state code for a filer. The grid lists the saved state IDs,
' the combo offers US state codes loaded from the SQLite data store, and the text box holds the ID
' being edited. The constructor hands the filer id and EIN to a StateCodeVm that does all the
' reading and writing, and StateList rebinds the grid after every save attempt that passes
' validation and after every delete. The save button's caption, "Save" or "Update", is the only
' record of whether the chosen state already has a row, so Load, the combo handler, save and
' delete each reset it.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class StateId
    ''' <summary>
    ''' View model shared by every handler; this form sets its FilerId, FilerEin, StateCode, StateId
    ''' and SId properties before calling its save, update and delete methods.
    ''' </summary>
    Private _vm As New StateCodeVm()
    ''' <summary>
    ''' Filer id from the constructor; passed to every GetStateByStateCode lookup and copied back
    ''' into the view model before each save.
    ''' </summary>
    Dim Fid As Integer
    ''' <summary>
    ''' Filer EIN from the constructor, empty when the caller omits it; only the Kansas check reads
    ''' this field, while the other EIN-based checks read the same value from the view model.
    ''' </summary>
    Dim Fein As String
    ''' <summary>
    ''' StateList is called last so the view model already carries the filer id and EIN when the
    ''' grid is first filled, before Load runs.
    ''' </summary>
    Sub New(ByVal filerId As Integer, Optional ByVal filerEin As String = "")

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Fid = filerId
        Fein = filerEin
        _vm.FilerId = filerId
        _vm.FilerEin = filerEin
        Call StateList()

    End Sub

    Private Sub State_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Shifts the dialog 85 pixels lower than the position it would otherwise open at.
        Me.Top = Me.Top + 85
        Dim strConnString As String = Base.DataConnString
        Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(strConnString, QueryBuilder.GetUsStateCodeList)
        ' When the query returns no rows the combo stays unbound; GrideList_Click binds it later
        ' in that case.
        If Not ds.Tables(0) Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
            cboState.DisplayMember = "StateOrProvinceCode"
            cboState.ValueMember = "StateOrProvinceCode"
            cboState.DataSource = ds.Tables(0)
            ' Leaves no state selected, so the ID box and grid selection start empty until the
            ' user picks a state.
            cboState.SelectedIndex = -1
        End If
        Me.GridList.AllowUserToAddRows = False
        ' Uses whatever text the combo holds after binding; the result sets the starting caption,
        ' and that caption is what BtSave_Click reads as its insert-or-update mode.
        If _vm.GetStateByStateCode(cboState.Text.Trim(), Fid).Rows.Count > 0 Then
            Me.BtSave.Text = "Update"
        Else
            Me.BtSave.Text = "Save"
        End If
        GridList.ClearSelection()

    End Sub

    Private Sub StateList()
        Me.GridList.ReadOnly = True

        Me.GridList.DataSource = _vm.GetStateTaxData()
        ' Orders rows by column 1, the state code that the delete and selection loops match
        ' against the combo text.
        Me.GridList.Sort(Me.GridList.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        ' Column 0 holds the record key that btDelete_Click parses into SId; it is hidden but must
        ' stay first.
        Me.GridList.Columns(0).Visible = False
        ' Delete is enabled only while the grid shows at least one saved state.
        If Me.GridList.Rows.Count < 1 Then
            btDelete.Enabled = False
        Else
            btDelete.Enabled = True
        End If

        GridList.ClearSelection()
        DisableSort()
    End Sub
    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        ' Close ends the dialog (under Mono, Dispose inside ShowDialog leaves the owner disabled).
        Me.Close()
    End Sub

    Private Sub BtSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSave.Click
        ' Both a state code and an ID are required; on failure the jump to BadEntry skips saving
        ' but still refreshes the grid.
        If cboState.Text.Trim() = String.Empty OrElse txtStateId.Text.Trim() = String.Empty Then
            MsgBox("Please select a State Code and enter State ID.", MsgBoxStyle.Exclamation, "State ID")
            GoTo BadEntry
        End If
        ' The ID is stored upper-cased, so "ab12" is saved as "AB12", and each validator below
        ' sees that upper-cased form except Arkansas.
        _vm.StateId = txtStateId.Text.Trim().ToUpper()
        _vm.StateCode = cboState.Text.Trim()
        ' Re-applies the filer id because the same view model instance is reused for every save.
        _vm.FilerId = Fid
        ' Each branch matches the chosen code against an enum description and runs that state's
        ' format check; a failed check shows the view model's message and returns without saving
        ' or refreshing the grid. Codes not listed in this chain are saved without any format
        ' check.
        If _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.OR) Then

            Dim validator As New FilerAndRecipientValidator
            If validator.OregonStateID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Oregon) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.Colorado) Then

            Dim validator As New FilerAndRecipientValidator
            If validator.ColoradoStateID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Colorado) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.DC) Then

            Dim validator As New FilerAndRecipientValidator
            If validator.WashingtonDcID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.WashingtonDc) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.GA) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.GeorgiaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Georgia) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.IA) Then
            Dim validator As New FilerAndRecipientValidator
            ' Iowa, like Virginia and South Carolina, is checked together with the filer EIN held
            ' by the view model.
            If validator.IowaID(_vm.StateId, _vm.FilerEin) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Iowa) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.IL) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.IllinoisID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Illinois) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.KS) Then
            Dim validator As New FilerAndRecipientValidator
            ' Kansas takes the EIN from the Fein field, which holds the same constructor value as
            ' the view model's FilerEin.
            If validator.KansasID(_vm.StateId, Fein) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Kansas) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.KY) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.KentuckyID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Kentucky) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.LA) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.LouisianaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Louisiana) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.MA) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.MassachusettsID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Massachusetts) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.MI) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.MichiganID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Michigan) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.MN) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.MinnesotaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Minnesota) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.MS) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.MississippiStateID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Mississippi) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.MT) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.MontanaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Montana) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.NC) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.NorthCarolinaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.NorthCarolina) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.ND) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.NorthDakotaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.NorthDakota) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.NE) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.NebraskaID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Nebraska) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.RI) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.RhodeIslandID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.RhodeIsland) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.UT) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.UtahID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Utah) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.VA) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.VirginiaID(_vm.StateId, _vm.FilerEin) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Virginia) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.VT) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.VermontID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Vermont) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.WI) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.WisconsinID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Wisconsin) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.AR) Then
            Dim validator As New FilerAndRecipientValidator
            ' Arkansas is validated against a lower-cased copy, while the upper-cased value stays
            ' in StateId and is what gets saved.
            Dim lowerStateId = _vm.StateId.ToLower
            If validator.ArkansasStateID(lowerStateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Arkansas) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.DE) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.DelawareStateID(_vm.StateId) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.Delaware) & _vm.StateIdErrorTitle)
                Return
            End If
        ElseIf _vm.StateCode = EnumUtil.GetEnumDescription(DirectStateFilingList.SC) Then
            Dim validator As New FilerAndRecipientValidator
            If validator.SouthCarolinaStateID(_vm.StateId, _vm.FilerEin) = False Then
                MsgBox(_vm.StateIdErrorMsg, MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(UsaStateEnum.SouthCarolina) & _vm.StateIdErrorTitle)
                Return
            End If
        End If
        ' The caption set by Load, the combo handler or the previous save decides between insert
        ' and update; both paths then call UpdateStateIdTaxForms.
        If Me.BtSave.Text = "Save" Then
            _vm.SaveStateCode()
            _vm.UpdateStateIdTaxForms()
        End If
        If Me.BtSave.Text = "Update" Then
            _vm.UpdateStateCode()
            _vm.UpdateStateIdTaxForms()
        End If
        ' Re-reads the record so the caption reflects whether the state now has a row; after a
        ' successful save this lookup finds it and the caption becomes Update.
        If _vm.GetStateByStateCode(cboState.Text.Trim(), Fid).Rows.Count > 0 Then
            Me.BtSave.Text = "Update"
        Else
            Me.BtSave.Text = "Save"
        End If
' Reached both after a save and after the empty-field message, so the grid is rebuilt in either
' case.
BadEntry:
        StateList()
    End Sub

    Private Sub btDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDelete.Click
        ' A state must be chosen before anything can be deleted.
        If cboState.Text.Trim() = String.Empty Then
            MsgBox("Please select a state to delete.", MsgBoxStyle.Exclamation, "State ID")
            Return
        End If
        ' A chosen state with an empty ID box is treated as having nothing to delete, since the
        ' combo handler fills the box only when a record for that state exists.
        If Not String.IsNullOrEmpty(cboState.Text.Trim()) AndAlso txtStateId.Text.Trim() = String.Empty Then
            MsgBox("No State ID found for the state of " + cboState.Text.Trim() + ".", MsgBoxStyle.Exclamation, "State ID")
            Return
        End If
        ' Proceeds only when GetStateCode returns rows; otherwise nothing is deleted and only the
        ' grid is refreshed.
        If _vm.GetStateCode().Rows.Count > 0 Then
            ' The record deleted is keyed by hidden column 0 of the grid row whose code matches the
            ' state shown in the combo.
            Dim targetRow As DataGridViewRow = Nothing
            For Each row As DataGridViewRow In GridList.Rows
                ' Compares trimmed, case-sensitive text, so a cell holding "OR " matches a combo
                ' showing "OR" but "or" would not.
                If row.Cells(1).Value.ToString().Trim().Equals(cboState.Text.Trim()) Then
                    targetRow = row
                    Exit For
                End If
            Next
            ' If no grid row shows the combo's state, nothing is deleted and the caption is left
            ' as it was.
            If targetRow IsNot Nothing Then
                ' Column 0 must hold an integer string, since Integer.Parse throws on anything
                ' else.
                _vm.SId = Integer.Parse(targetRow.Cells(0).Value.ToString())
                _vm.Delete()
                txtStateId.Clear()
                ' The record is gone, so the button returns to Save mode.
                Me.BtSave.Text = "Save"
            End If
        End If
        StateList()
    End Sub

    Private Sub cboState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboState.SelectedIndexChanged
        ' Looks up this filer's record for the chosen code; when found, the button switches to
        ' Update, the ID box is filled from the StateID column and the matching grid row is
        ' highlighted.
        Dim dt As DataTable = _vm.GetStateByStateCode(cboState.Text.Trim(), Fid)
        If dt.Rows.Count > 0 Then
            Me.BtSave.Text = "Update"
            Me.txtStateId.Text = dt.Rows(0)("StateID").ToString().Trim()
            Dim index As Integer = -1
            For Each row As DataGridViewRow In GridList.Rows
                ' Unlike the delete loop, this match compares untrimmed text, and it leaves the
                ' handler at the first matching row.
                If row.Cells(1).Value.ToString().Equals(cboState.Text) Then
                    index = row.Index
                    GridList.Rows(index).Selected = True
                    Exit Sub
                End If
            Next
        Else
            ' No record exists for this state, so the form switches to Save mode with an empty ID
            ' and no highlighted row.
            Me.BtSave.Text = "Save"
            Me.txtStateId.Text = ""
            GridList.ClearSelection()
        End If
    End Sub

    Private Sub GrideList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridList.Click
        ' Binds the combo here when Load found no state codes, so clicking the grid can still set
        ' its text.
        If cboState.DataSource Is Nothing Then
            Dim strConnString As String = Base.DataConnString
            Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(strConnString, QueryBuilder.GetUsStateCodeList)

            cboState.DisplayMember = "StateOrProvinceCode"
            cboState.ValueMember = "StateOrProvinceCode"
            cboState.DataSource = ds.Tables(0)
        End If
        ' Copies the current row's state code and ID into the editors; cell 1 is the code and cell
        ' 2 is the ID.
        If GridList.Rows.Count > 0 Then
            cboState.Text = GridList.CurrentRow.Cells(1).Value.ToString().Trim()
            txtStateId.Text = GridList.CurrentRow.Cells(2).Value.ToString().Trim()
        End If
        ' Re-applied after each click so the visible columns stay non-sortable.
        DisableSort()
    End Sub

    Private Sub DisableSort()
        ' Blocks header-click sorting on the two visible columns so the grid keeps the ascending
        ' state-code order set in StateList.
        GridList.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        GridList.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub

    Private Sub txtStateId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStateId.Leave
        ' Trims the ID as focus leaves, so the box shows the same value BtSave_Click will store
        ' after its own trim.
        txtStateId.Text = txtStateId.Text.Trim()
    End Sub

End Class
