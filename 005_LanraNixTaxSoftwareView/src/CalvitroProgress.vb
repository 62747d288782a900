' Runs the view model's Update off the UI thread while a timer advances a progress bar and echoes
' the view model's CalvitroResult text. When the result reads "Completed" or "Error", the dialog
' closes itself and reloads the parent form's payer or recipient lists. CalvitroResult is the only
' state the timer and the background work share.
Imports LanraNix.TaxSoftware.ViewModel

Public Class CalvitroProgress

#Region "Private Members"
    Private _update As CalvitroFormsVm
    Private _parentForm As CalvitroForms
#End Region

#Region "Methods"

    ''' <summary>
    ''' The view model supplies the status text, and the parent form is the one whose lists are
    ''' reloaded after the work ends.
    ''' </summary>
    Public Sub New(update As CalvitroFormsVm, eForm As CalvitroForms)

        InitializeComponent()

        _update = update
        _parentForm = eForm
    End Sub

    Private Sub CalvitroProgress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Timer1.Enabled = True
            Timer1.Start()
            ' PerformCheckAsynch starts on a plain thread rather than the UI thread, so its later
            ' UI work has to be marshalled back.
            Dim t As New System.Threading.Thread(AddressOf PerformCheckAsynch)
            t.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "E-file Process")
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The bar gains one step per tick and stops at 200 whatever the result; an "Error" result
        ' stops it early and leaves that text showing.
        If Me.ProgressBar1.Value < 200 Then
            Me.ProgressBar1.Value = Me.ProgressBar1.Value + 1
            If Not _update.CalvitroResult = String.Empty Then
                Me.lbMessage.Text = _update.CalvitroResult
                If _update.CalvitroResult = "Completed" Then
                    Me.lbMessage.Text = "Opening  " + _update.PartnerSite
                End If
                If _update.CalvitroResult = "Error" Then
                    Me.Timer1.Stop()
                    Return
                End If
            End If
        Else
            Me.Timer1.Stop()
        End If
    End Sub

    Private Sub RefreshCalvitroForm()
        MoveRecipientList()
    End Sub

    Private Sub MoveRecipientList()
        Dim invoker = New MethodInvoker(AddressOf getRecipientList)
        ' Invoke moves the reload onto the form's own thread, because it can be reached from the
        ' background thread.
        If InvokeRequired Then
            Invoke(invoker)
        Else
            invoker()
        End If
    End Sub

    Private Sub getRecipientList()
        ' The parent's other forms are enabled again before this dialog closes.
        _parentForm.SetOtherFormsEnable(True)
        Me.Close()
        ' Single-payer mode reloads the payer combo with type 2 and restores the previous payer;
        ' otherwise both recipient lists reload with types 0 and 1.
        If _parentForm.SinglePayer.Checked Then
            If Not _parentForm.cboForm.SelectedItem Is Nothing Then
                _parentForm.cboPayer.DataSource = _parentForm.Vm.GetFilerByFormType(_parentForm.cboForm.SelectedItem.ToString(), 2)
                _parentForm.cboPayer.DisplayMember = "EntityName1"
                _parentForm.cboPayer.ValueMember = "Id"
                _parentForm.cboPayer.SelectedValue = CLng(_parentForm.Vm.Oldpayer)

            End If
        Else
            If Not _parentForm.cboForm.SelectedItem Is Nothing Then
                _parentForm.RecipientsEfiled.DisplayMember = "EntityName1"
                _parentForm.RecipientsEfiled.ValueMember = "Id"
                _parentForm.RecipientsToCalvitro.DisplayMember = "EntityName1"
                _parentForm.RecipientsToCalvitro.ValueMember = "Id"
                _parentForm.RecipientsToCalvitro.DataSource = _parentForm.Vm.GetFilerByFormType(_parentForm.cboForm.SelectedItem.ToString(), 0)
                _parentForm.RecipientsEfiled.DataSource = _parentForm.Vm.GetFilerByFormType(_parentForm.cboForm.SelectedItem.ToString(), 1)

            End If
        End If
        _parentForm.Refresh()
    End Sub

    Public Async Sub PerformCheckAsynch()
        Try
            Await GetDataAsync()
            'if successful or error close the current form
            If _update.CalvitroResult = "Completed" OrElse _update.CalvitroResult = "Error" Then
                ' Only these two result values close the dialog; any other value leaves it open.
                RefreshCalvitroForm()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "E-file Tax Data")
        End Try
    End Sub

    Private Async Function GetDataAsync() As Task
        ' The returned string is discarded, and the outcome is read later from CalvitroResult.
        Dim msg As String = Await Task.Run(Function() _update.Update())
        Await Task.Delay(100)

    End Function
#End Region


End Class
