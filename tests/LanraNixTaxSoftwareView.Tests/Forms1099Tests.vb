Imports System.Data.SQLite
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>The 1099 recipient forms in DataList: fill, save, reopen from the ready list, delete; and the rules they rest on.</summary>
Public Class Forms1099Tests

    ''' <summary>
    ''' Each row gives the form, the name of its user control field on DataList, and the boxes as
    ''' "control=value;…". Values are written as the controls display them (e.g. "1,250.00"), since
    ''' the reopen check compares Text exactly.
    ''' </summary>
    Public Shared ReadOnly Property Forms As New TheoryData(Of IrsFormType, String, String) From {
        {IrsFormType.F1099A, "IrsForm1099Auc1", "txtAcquisitionDate=01/15/2024;txtAmtBalance=1,250.00"},
        {IrsFormType.F1099B, "IrsForm1099Buc1", "txtAmtProceeds=5,000.00;txtDateSold=03/01/2024"},
        {IrsFormType.F1099C, "IrsForm1099Cuc1", "dtpEventDate=02/02/2024;txtAmtDebt=900.00"},
        {IrsFormType.F1099Div, "IrsForm1099DivUc1", "txtAmtTotalDividends=321.50"},
        {IrsFormType.F1099G, "IrsForm1099Guc1", "txtAmtUnemployment=4,000.00"},
        {IrsFormType.F1099Int, "IrsForm1099IntUc1", "txtInterestIncome=75.25"},
        {IrsFormType.F1099Misc, "IrsForm1099MiscUc1", "txtRents=1,200.00"},
        {IrsFormType.F1099Nec, "IrsForm1099NecUc1", "txtNonEmployeeCompensation=2,500.00;txtStateCode1=CA;txtStateTaxWithheld1=100.00"},
        {IrsFormType.F1099Patr, "IrsForm1099PatrUc1", "txtAmtPatronage=600.00"},
        {IrsFormType.F1099R, "IrsForm1099Ruc1", "txtAmtGrossDistribution=10,000.00;txtDistributionCode=7;dtpPaymentDate=03/15/2024"},
        {IrsFormType.F1099S, "IrsForm1099Suc1", "dtpClosingDate=06/30/2024;txtAmtGrossProceeds=250,000.00"}}

    <Theory, MemberData(NameOf(Forms))>
    Public Sub Form_SavedForTwoRecipients_ReopensFromTheReadyList_AndOneIsDeleted(form As IrsFormType, control As String, boxes As String)
        ' Create seeds two recipients, so the not-ready list starts with two rows.
        Using db = Forms1099Db.Create(), dl = Forms1099Db.OpenDataList(form)
            Dim uc As Control = Ui.Member(dl, control)
            Dim notReady As DataGridView = Ui.Member(dl, "dgvRecipFormsNotReadyForFiling"), ready As DataGridView = Ui.Member(dl, "dgvRecipFormsReadyForFiling")
            For Each recipient In {1, 2}
                ' Row 0 each time, because a saved recipient leaves the not-ready list and the
                ' next one moves up.
                Ui.ClickRow(dl, notReady, 0)
                Ui.Fill(uc, boxes)
                Ui.Run(dl, "btnSave_Click", Nothing, EventArgs.Empty)
            Next
            Assert.Equal({0, 2}, {notReady.Rows.Count, ready.Rows.Count})

            ' CObj makes the call late-bound, since Control has no ResetWithoutRecipient. Clearing
            ' the control first shows that the values read next come back from the database.
            CObj(uc).ResetWithoutRecipient()
            ' Row 1 is the second saved form.
            Ui.ClickRow(dl, ready, 1)
            For Each box In boxes.Split(";"c).Select(Function(b) b.Split("="c))
                ' Find searches nested controls and the first match is compared.
                Assert.Equal(box(1), uc.Controls.Find(box(0), True)(0).Text)
            Next

            ' Answering No on this prompt deletes the form, as the note on the next test
            ' describes.
            Using New DialogAnswer("No")
                Ui.Run(dl, "cmdDelete_Click", Nothing, EventArgs.Empty)
            End Using
            ' The deleted form's recipient moves back to the not-ready list.
            Assert.Equal({1, 1}, {notReady.Rows.Count, ready.Rows.Count})
        End Using
    End Sub

    ''' <summary>On Mono the unprinted form's prompt shows Yes = Cancel, No = Delete Form.</summary>
    <Fact>
    Public Sub Form1099Nec_DeletedAfterACancelledDelete_TurnsTheListButtonsOff()
        Using db = Forms1099Db.Create(), dl = Forms1099Db.OpenDataList(IrsFormType.F1099Nec)
            Dim uc As Control = Ui.Member(dl, "IrsForm1099NecUc1"), ready As DataGridView = Ui.Member(dl, "dgvRecipFormsReadyForFiling")
            Ui.ClickRow(dl, Ui.Member(dl, "dgvRecipFormsNotReadyForFiling"), 0)
            Ui.Fill(uc, "txtNonEmployeeCompensation=2,500.00")
            Ui.Run(dl, "btnSave_Click", Nothing, EventArgs.Empty)
            CObj(uc).ResetWithoutRecipient()
            ' The same form is deleted twice: Yes cancels, so the row stays at index 0, and then
            ' No deletes it.
            For Each answer In {"Yes", "No"}
                Ui.ClickRow(dl, ready, 0)
                Using New DialogAnswer(answer)
                    Ui.Run(dl, "cmdDelete_Click", Nothing, EventArgs.Empty)
                End Using
            Next
            Assert.Equal(0, ready.Rows.Count)
            ' With the ready list empty, the Delete button is turned off.
            Assert.False(CType(Ui.Member(dl, "cmdDelete"), Button).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Form1098_ReopenedFromTheReadyList_ShowsBox7Checked()
        Using db = Forms1099Db.Create(), dl = Forms1099Db.OpenDataList(IrsFormType.F1098)
            Dim uc As Control = Ui.Member(dl, "IrsForm1098Uc1")
            Ui.ClickRow(dl, Ui.Member(dl, "dgvRecipFormsNotReadyForFiling"), 0)
            ' Fill's check box branch sets Checked from "True".
            Ui.Fill(uc, "txtMortage=1,234.56;chkHasSameAddress=True")
            Ui.Run(dl, "btnSave_Click", Nothing, EventArgs.Empty)
            CObj(uc).ResetWithoutRecipient()
            Ui.ClickRow(dl, Ui.Member(dl, "dgvRecipFormsReadyForFiling"), 0)
            ' Reopening must restore the check box from the saved form.
            Assert.Equal(CheckState.Checked, CType(uc.Controls.Find("chkHasSameAddress", True)(0), CheckBox).CheckState)
        End Using
    End Sub

    ''' <summary>Opened from the menu as MdiHost sizes it (the 1095s wider), Save lies below the form tab and inside the window.</summary>
    <Theory, InlineData("1095-C"), InlineData("1099-NEC")>
    Public Sub DataListFromTheMenu_KeepsSaveBelowTheFormTab(menu As String)
        Using db = Forms1099Db.Create(), host As New MdiHost()
            host.CurrMdiHostVm.TaxSoftware = "1099"
            ' The handler gets a new menu item carrying the form's name as its sender.
            Ui.Run(host, "mnuIrsForm_Click", New ToolStripMenuItem(menu), EventArgs.Empty)
            Application.DoEvents()
            ' Exactly one DataList must be open as an MDI child.
            Dim dl = host.MdiChildren.OfType(Of DataList)().Single()
            ' The two rectangles are compared as their Bounds give them, and the failure message
            ' shows both.
            Assert.False(dl.btnSave.Bounds.IntersectsWith(dl.TabControl1.Bounds), $"{dl.btnSave.Bounds} under {dl.TabControl1.Bounds}")
            ' Save sits in Panel2, so its bounds are moved by Panel2's location before being
            ' checked against the client rectangle.
            Dim save = dl.btnSave.Bounds
            save.Offset(dl.splitcontainerMain.Panel2.Location) ' Panel1 and the split container fill the window from 0,0
            Assert.True(dl.ClientRectangle.Contains(save), $"{save} outside {dl.ClientRectangle}")
        End Using
    End Sub

    <Fact>
    Public Sub EmptyRequiredBox_IsRefusedWithItsMessage_AndNothingIsSaved()
        ' "OK" acknowledges the error dialog, and answer.Texts keeps its title and list box lines.
        Using db = Forms1099Db.Create(), dl = Forms1099Db.OpenDataList(IrsFormType.F1099S), answer As New DialogAnswer("OK")
            Ui.ClickRow(dl, Ui.Member(dl, "dgvRecipFormsNotReadyForFiling"), 0)
            ' Only the proceeds are filled, so Closing Date stays empty.
            Ui.Fill(Ui.Member(dl, "IrsForm1099Suc1"), "txtAmtGrossProceeds=1,000.00")
            Ui.Run(dl, "btnSave_Click", Nothing, EventArgs.Empty)
            Assert.Contains("Closing Date is required.", answer.Texts)
            ' The refused save writes no 1099-S row.
            Assert.Equal(0, db.Query("SELECT * FROM IrsFormData1099S").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Validator_RefusesANonNumericBox_AndAStateLineWithoutItsState()
        ' The validator is run directly on a view model, with no database. Valid returns messages
        ' keyed by property name.
        Dim errors = New Validator1099Nec().Valid(New IrsForm1099NecVm(Nothing) With {.NonEmployeeCompensation = "12a", .StateTaxWithheld1 = "10"})
        Assert.Equal("Non Employee Compensation must be a number.", errors("NonEmployeeCompensation"))
        ' A state amount without its state code is reported on StateCode1.
        Assert.Equal("State Code 1: enter the state of the state amounts.", errors("StateCode1"))
    End Sub

    <Theory, InlineData(False, "Enter at least one amount greater than zero."), InlineData(True, Nothing)>
    Public Sub Validator_TakesZeroAmountsOnlyOnACorrectedForm(corrected As Boolean, message As String)
        Dim errors As Dictionary(Of String, String) = New Validator1099Int().Valid(New IrsForm1099IntVm(Nothing) With {.InterestIncome = "0.00", .IsCorrected = corrected})
        ' FirstOrDefault gives Nothing when there are no errors, so the corrected form with 0.00
        ' passes.
        Assert.Equal(message, errors.Values.FirstOrDefault())
    End Sub

    <Fact>
    Public Sub FinishedForm_MovesFromNotReadyToReady_ListedByFilingMethod()
        Using db = Forms1099Db.Create()
            ' An unfinished 1099-NEC for recipient 1, with IsCalviTro set.
            db.Execute("INSERT INTO IrsFormData1099Nec (RecipientId, IsFinished, IsCalviTro) VALUES (1, 0, 1);")
            Dim vm As New DataListVm(Nothing, IrsFormType.F1099Nec), top As New DataGridView, bottom As New DataGridView
            ' Refills both grids and returns the row counts as {not ready, ready} for the given
            ' filing method.
            Dim counts = Function(method As Integer)
                             vm.PopulateNotFillRecipients(1, top, -1)
                             vm.PopulateFilledRecipients(1, bottom, method, Nothing)
                             Return {CType(top.DataSource, DataTable).Rows.Count, CType(bottom.DataSource, DataTable).Rows.Count}
                         End Function
            ' While unfinished, the form leaves both recipients in the not-ready list.
            Assert.Equal({2, 0}, counts(2))
            db.Execute("UPDATE IrsFormData1099Nec SET IsFinished = 1;")
            Assert.Equal({1, 1}, counts(2))
            ' With this row, the ready form is listed under methods 1 and 2 but not 0, while the
            ' not-ready count stays 1.
            Assert.Equal({1, 0}, counts(0))
            Assert.Equal({1, 1}, counts(1))
        End Using
    End Sub

End Class

''' <summary>A program database with the 1099 upgrade columns, one payer (Id 1) and two recipients (Ids 1, 2).</summary>
Friend Module Forms1099Db
    Function Create() As ProgramDatabase
        Dim db As New ProgramDatabase()
        ' Entity 1 is the payer company, and entities 2 and 3 are people with SSNs (IsTaxIdSsn 1).
        ' All TINs are stored encrypted, and Recipients 1 and 2 link them to Filer 1.
        db.Execute("INSERT INTO BusinessEntity (Id, EntityName1, PersNameFirst, PersNameLast, TaxId, IsTaxIdSsn, AddressStreetLine1, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Phone) VALUES
                    (1, 'Acme Payer', NULL, NULL, @T1, 0, '1 Main St', 'Austin', 'TX', '78701', 'US', '(512) 555-0100'),
                    (2, NULL, 'Ann', 'Lee', @T2, 1, '2 Oak St', 'Dallas', 'TX', '75201', 'US', NULL),
                    (3, NULL, 'Bob', 'Ray', @T3, 1, '3 Elm St', 'Waco', 'TX', '76701', 'US', NULL);
                    INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1);
                    INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (1, 1, 2), (2, 1, 3);",
                   New SQLiteParameter("@T1", DataEncryption.Encrypt("741234567")), New SQLiteParameter("@T2", DataEncryption.Encrypt("123456789")),
                   New SQLiteParameter("@T3", DataEncryption.Encrypt("987654321")))
        Return db
    End Function

    ''' <summary>DataList for the form, opened on the payer as MdiHost opens it from the menu.</summary>
    Function OpenDataList(form As IrsFormType) As Form
        ' DataList is created by name from the view assembly, with a host set to the 1099 software
        ' and the form to open.
        Dim dl As Form = Activator.CreateInstance(GetType(IrsForm1099NecUc).Assembly.GetType("LanraNix.TaxSoftware.View.DataList"), New MdiHostVm() With {.TaxSoftware = "1099"}, form)
        ' The filer is set before Show, so the lists DataList fills when it opens are payer 1's.
        Ui.Member(dl, "CurrentFilerId") = 1
        dl.Show()
        Application.DoEvents()
        Return dl
    End Function
End Module

''' <summary>Reaches the Friend/Private members of the program's forms as their own event handlers do.</summary>
Friend Module Ui
    ''' <summary>
    ''' Public and non-public instance members alike.
    ''' </summary>
    Private Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    Property Member(o As Object, name As String) As Object
        Get
            Dim field = o.GetType().GetField(name, Any)
            ' A field is tried first, then a property. A name that is neither makes GetProperty
            ' return Nothing, and the GetValue call then throws.
            Return If(field IsNot Nothing, field.GetValue(o), o.GetType().GetProperty(name, Any).GetValue(o))
        End Get
        Set(value As Object)
            ' The setter writes only fields.
            o.GetType().GetField(name, Any).SetValue(o, value)
        End Set
    End Property

    Sub Run(o As Object, method As String, ParamArray args As Object())
        ' GetMethod returns Nothing for an unknown name, so the Invoke throws.
        o.GetType().GetMethod(method, Any).Invoke(o, args)
    End Sub

    Sub ClickRow(dl As Form, grid As DataGridView, row As Integer)
        ' Cell 1 is made current first, then the grid's "_CellClick" handler runs with column 1
        ' and the row, as a mouse click would trigger it.
        grid.CurrentCell = grid.Rows(row).Cells(1)
        Run(dl, grid.Name & "_CellClick", grid, New DataGridViewCellEventArgs(1, row))
    End Sub

    ''' <summary>boxes: "name=value;…"; a check box takes True/False.</summary>
    Sub Fill(uc As Control, boxes As String)
        For Each box In boxes.Split(";"c).Select(Function(b) b.Split("="c))
            Dim target = uc.Controls.Find(box(0), True)(0)
            ' CBool turns "True"/"False" into the Checked state, and any other control takes the
            ' text as it is.
            If TypeOf target Is CheckBox Then CType(target, CheckBox).Checked = CBool(box(1)) Else target.Text = box(1)
        Next
    End Sub
End Module

''' <summary>While in use, answers each modal dialog with the named button (or closes it) and keeps its title and listed messages.</summary>
Friend NotInheritable Class DialogAnswer
    Implements IDisposable
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)

    Public Sub New(button As String)
        AddHandler _timer.Tick,
            Sub()
                ' A snapshot, because clicking or closing a dialog changes Application.OpenForms
                ' during the loop.
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    Texts.Add(dialog.Text)
                    ' List box lines are kept too, so messages shown as lists, such as validation
                    ' errors, can be asserted.
                    Texts.AddRange(Descendants(dialog).OfType(Of ListBox)().SelectMany(Function(l) l.Items.Cast(Of Object)().Select(Function(i) i.ToString())))
                    ' The caption is compared with "&" removed, so a mnemonic caption still
                    ' matches the named button.
                    Dim answer = Descendants(dialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = button)
                    ' A dialog without the named button is closed, so it never blocks the test.
                    If answer IsNot Nothing Then answer.PerformClick() Else dialog.Close()
                Next
            End Sub
        _timer.Start()
    End Sub

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing stops the timer, so later dialogs are not answered.
        _timer.Dispose()
    End Sub
End Class
