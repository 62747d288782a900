Imports System.Windows.Forms

''' <summary>IRS instruction PDFs (not shipped: a missing one gets OpenSite's message), the W-3's by-state ready list,
''' the e-file account's password check and the general state id check.</summary>
Public Class InstructionsTests

    ''' <summary>
    ''' Both the 1099-MISC form's instruction label and PrintTax1099Misc's print of the instructions
    ''' must end in a message titled Open File.
    ''' </summary>
    <Fact>
    Public Sub MissingInstructionPdf_GetsTheOpenFileMessage_FromTheFormAndFromTaxPrint()
        ' The data list is opened with the database because the instruction label lives on its
        ' IrsForm1099MiscUc1 member; dialogs supplies the titles asserted at the end.
        Using db = Forms1099Db.Create(), dl = Forms1099Db.OpenDataList(IrsFormType.F1099Misc), dialogs As New MessageBoxes()
            ' Ui.Run calls the private click handler by name, as a click on the label would.
            Ui.Run(Ui.Member(dl, "IrsForm1099MiscUc1"), "lblInstruction_Click", Nothing, EventArgs.Empty)
            Call New PrintTax1099Misc(New MdiHostVm()).Print1099MiscInstructions("View", "B")
            Assert.Equal({"Open File", "Open File"}, dialogs.Titles)
        End Using
    End Sub

    <Fact>
    Public Sub W3StateList_ShowsTheFinishedW2sWithTheStateOnEitherLine()
        Using db = Forms1099Db.Create()
            db.Execute("INSERT INTO IrsFormDataW2 (RecipientId, IsFinished, StateCode1, StateCode2) VALUES (1, 1, 'CA', NULL), (2, 1, 'NY', 'CA'), (2, 0, 'TX', NULL);")
            Dim vm As New DataListVm(Nothing, IrsFormType.W3), grid As New DataGridView
            Dim count = Function(state As String)
                            ' Each call rebinds the grid, so the row count read right after
                            ' belongs to that state alone.
                            vm.CollectFilledW2RecipientsChange(1, grid, state)
                            Return CType(grid.DataSource, DataTable).Rows.Count
                        End Function
            Assert.Equal({2, 1, 0}, {count("CA"), count("NY"), count("TX")})
        End Using
    End Sub

    <Fact>
    Public Sub PasswordValid_RefusesABlankPassword_AndKeepsTheEmailError()
        Assert.Empty(New FilerAndRecipientValidator().PasswordValid("s3cret"))
        Dim v As New FilerAndRecipientValidator()
        v.EmailValid("jane@")
        ' The email error recorded just before stays in the same validator; the whitespace-only
        ' password adds its message after it.
        Assert.Equal({"Please enter a valid E-mail.", "Please enter a valid password."}, v.PasswordValid("   ").Values.ToArray())
    End Sub

    <Theory, InlineData("12-345 678a", True), InlineData("12.345", False), InlineData("123456789012345678901", False)>
    Public Sub StateId_IsUpTo20LettersAndDigits_WithHyphensAndSpacesIgnored(stateId As String, valid As Boolean)
        ' 12-345 678a reduces to 12345678a, nine characters, so it passes; the dot fails 12.345;
        ' the last value has 21 digits, one over the limit.
        Assert.Equal(valid, New FilerAndRecipientValidator().KansasID(stateId, "12-3456789"))
    End Sub

End Class
