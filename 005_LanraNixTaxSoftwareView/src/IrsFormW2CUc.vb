Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

''' <summary>
''' The W-2C entry control DataList hosts: employer and employee, the year corrected (box a) and
''' each box's previously reported and correct value side by side, one text box per IrsFormDataW2C column.
''' </summary>
Public Class IrsFormW2CUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Holds the employee id, TransId and the box values between the controls and the update and
    ''' delete calls.
    ''' </summary>
    Public Vm As New IrsFormW2CVm(Nothing)
    ''' <summary>
    ''' Set by TextBox_TextChanged for the year and every box; cleared after each load, reset and
    ''' successful save.
    ''' </summary>
    Public BChange As Boolean = False
    Public WithEvents txtYearCorrected As New TextBox With {.MaxLength = 4, .Width = 60}
    Public ReadOnly lblEmployer As New Label With {.AutoSize = True}
    Public ReadOnly lblEmployee As New Label With {.AutoSize = True}
    ''' <summary>The reported and correct boxes, keyed by their IrsFormDataW2C column.</summary>
    Public ReadOnly Boxes As New Dictionary(Of String, TextBox)(StringComparer.OrdinalIgnoreCase)
    Private _payerId As Integer

    Public Property CurrentMdiHostVm As MdiHostVm

    Public Sub New()
        ' Three columns: box caption, previously reported value and correct value. The employer
        ' and employee labels span all three.
        Dim grid As New TableLayoutPanel With {.ColumnCount = 3, .AutoSize = True, .Dock = DockStyle.Fill, .AutoScroll = True}
        grid.Controls.Add(lblEmployer) : grid.SetColumnSpan(lblEmployer, 3)
        grid.Controls.Add(lblEmployee) : grid.SetColumnSpan(lblEmployee, 3)
        grid.Controls.Add(New Label With {.Text = "a Tax year corrected", .AutoSize = True})
        grid.Controls.Add(txtYearCorrected) : grid.SetColumnSpan(txtYearCorrected, 2)
        ' The header row leaves the caption column blank.
        For Each caption In {"", "Previously reported", "Correct information"}
            grid.Controls.Add(New Label With {.Text = caption, .AutoSize = True})
        Next
        AddHandler txtYearCorrected.TextChanged, AddressOf TextBox_TextChanged
        ' Item1 is the caption, Item2 the previously reported column and Item3 the correct column.
        ' Each pair adds one label and two boxes in grid order.
        For Each pair In IrsFormW2CVm.BoxPairs
            grid.Controls.Add(New Label With {.Text = pair.Item1, .AutoSize = True})
            For Each column In {pair.Item2, pair.Item3}
                Dim box As New TextBox With {.Name = "txt" & column, .Width = 120}
                AddHandler box.TextChanged, AddressOf TextBox_TextChanged
                Boxes(column) = box
                grid.Controls.Add(box)
            Next
        Next
        Controls.Add(grid)
        Size = New Size(560, 620)
        ' Stays disabled until one of the load methods enables it.
        Enabled = False
    End Sub

    Public Function Changes() As Boolean
        Return BChange
    End Function

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' _payerId is set after FillData and is used only when the form is saved.
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        ' An empty tax table makes FillData set RecipientId to 0 and clear the employee label, so
        ' Save stops at its employee check.
        BaseIrsFormVm.DtTax = New DataTable()
        ResetTaxData()
        FillData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>Loads the saved W-2C identified by trans.</summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Public Sub ResetWithoutRecipient()
        Enabled = False
        ' Blanking the tax table makes FillData clear the employee label and RecipientId. FillData
        ' then refills the employer label only if the filer table still has rows.
        BaseIrsFormVm.DtTax = New DataTable()
        lblEmployer.Text = String.Empty
        ResetTaxData()
        FillData()
        BChange = False
    End Sub

    ''' <summary>Nothing when no employee is loaded; the validator's errors; or an empty dictionary once saved.</summary>
    Public Function Save() As Dictionary(Of String, String)
        If Vm.RecipientId = 0 Then
            MsgBox("Please select an employee first.", MsgBoxStyle.Information, "W-2C")
            Return Nothing
        End If
        Vm.CurrFilerId = _payerId
        Vm.YearCorrected = txtYearCorrected.Text.Trim()
        For Each box In Boxes
            ' Amount boxes lose their commas, so "1,234.50" becomes "1234.50", and are not
            ' trimmed; other boxes are trimmed and uppercased.
            Vm.Values(box.Key) = If(IrsFormW2CVm.IsAmount(box.Key), box.Value.Text.Replace(",", String.Empty), box.Value.Text.Trim().ToUpper())
        Next
        ' The validator runs first; UpdateTaxData runs and BChange is cleared only when it reports
        ' no errors.
        Dim errors = New ValidatorW2C().Valid(Vm)
        If errors.Count = 0 Then
            errors = Vm.UpdateTaxData()
            BChange = False
        End If
        Return errors
    End Function

    ''' <summary>A printed or e-filed W-2C is kept; otherwise it is deleted once the user confirms.</summary>
    Public Function CanDelete() As Boolean
        Dim list = TryCast(ParentForm, DataList)
        ' The two checks return strings and are compared with "True".
        If Vm.IsPrintedW2C() = "True" OrElse Vm.IsEfiledW2C() = "True" Then
            MsgBox("This W-2C has been printed or e-filed and cannot be deleted.", MsgBoxStyle.Critical, "W-2C")
        ElseIf MsgBox("Delete this W-2C?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "W-2C") = MsgBoxResult.Yes Then
            Vm.Delete()
            ResetWithoutRecipient()
            ' IsDeleted tells the hosting DataList whether this call deleted the form; it is left
            ' unchanged when there is no DataList host.
            If list IsNot Nothing Then list.IsDeleted = True
            Return True
        End If
        If list IsNot Nothing Then list.IsDeleted = False
        Return False
    End Function

    Private Sub FillData()
        Dim filer = BaseIrsFormVm.DtFiler
        If filer IsNot Nothing AndAlso filer.Rows.Count > 0 Then
            lblEmployer.Text = DataEncryption.Decrypt(filer.Rows(0)("TaxId").ToString()) & "  " & filer.Rows(0)("EntityName1").ToString() & " " & filer.Rows(0)("EntityName2").ToString()
        End If
        Dim tax = BaseIrsFormVm.DtTax
        If tax IsNot Nothing AndAlso tax.Rows.Count > 0 Then
            ' The employee id comes from the tax row's RecipientId column; with no row it falls
            ' back to 0.
            Vm.RecipientId = CInt(tax.Rows(0)("RecipientId"))
            lblEmployee.Text = DataEncryption.Decrypt(tax.Rows(0)("TaxId").ToString()) & "  " & tax.Rows(0)("PersNameFirst").ToString() & " " & tax.Rows(0)("PersNameLast").ToString()
        Else
            Vm.RecipientId = 0
            lblEmployee.Text = String.Empty
        End If
    End Sub

    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        Dim row = BaseIrsFormVm.DtTax.Rows(0)
        ' TransId comes from the row's ClientId column, and that value identifies the form for the
        ' update.
        Vm.TransId = row("ClientId").ToString()
        txtYearCorrected.Text = row("YearCorrected").ToString()
        For Each box In Boxes
            ' Each box reads the row column of the same name, so every key in Boxes must be a
            ' column of DtTax.
            box.Value.Text = row(box.Key).ToString()
        Next
    End Sub

    Private Sub ResetTaxData()
        Vm.TransId = String.Empty
        ' Clearing the values means a column left out of the next load cannot carry over a value
        ' from the previous form.
        Vm.Values.Clear()
        txtYearCorrected.Text = String.Empty
        For Each box In Boxes.Values
            box.Text = String.Empty
        Next
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

End Class
