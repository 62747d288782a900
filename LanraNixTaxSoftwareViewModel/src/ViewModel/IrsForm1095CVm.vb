' IrsForm1095CVm: the 1095-C of one employee (IrsFormData1095C): lines 7-8, lines 14-17 for all 12 months
' and each month, and the covered individuals of lines 18-30.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq

Namespace ViewModel
    Public Class IrsForm1095CVm
        Inherits BaseIrsFormVm

        ''' <summary>
        ''' Sets the index order shared by every 13-element array here and by CoveredPerson.Months.
        ''' Column names are built by appending these strings, so "Coverage" &amp; Periods(0) gives
        ''' "CoverageAllMonths".
        ''' </summary>
        Public Shared ReadOnly Periods As String() = {"AllMonths"}.Concat(AcaFormDb.Months).ToArray()
        Public Const FirstCoveredLine As Integer = 18
        Public Const LastCoveredLine As Integer = 30

        ''' <summary>
        ''' Represents one covered-person line. Months is declared with upper bound 12, so it has 13
        ''' elements, all starting False.
        ''' </summary>
        Public Class CoveredPerson
            Public Property FirstName As String
            Public Property MiddleName As String
            Public Property LastName As String
            Public Property Suffix As String
            Public Property Tin As String
            Public Property Dob As String
            ''' <summary>Index 0 is all 12 months, 1-12 January to December.</summary>
            Public Property Months As Boolean() = New Boolean(12) {}
        End Class

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property CurrentAge As String
        Public Property StartMonth As String
        Public Property IsCoverage As Boolean
        ''' <summary>Lines 14-17, each indexed as Periods.</summary>
        Public Property Coverage As String() = New String(12) {}
        ''' <summary>
        ''' These arrays are declared with upper bound 12, so each has 13 entries indexed like
        ''' Periods. Entries stay Nothing until RetrieveTaxData fills them.
        ''' </summary>
        Public Property Contribution As String() = New String(12) {}
        Public Property Section4980h As String() = New String(12) {}
        Public Property ZipCode As String() = New String(12) {}
        Public Property CoveredIndividuals As New List(Of CoveredPerson)

        Private _formId As Integer

        Public Function IsPrinted1095C() As Boolean
            Return CBool(FormFlag("IsPrinted", "IrsFormData1095C", _formId))
        End Function

        Public Function IsEfiled1095C() As Boolean
            Return CBool(FormFlag("IsCalviTro", "IrsFormData1095C", _formId))
        End Function

        Public Overrides Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            _formId = 0
            MyBase.RetrieveRecipientData(currRecipientId, parentFilerId)
        End Sub

        ''' <summary>Loads the recipient's 1095-C (the one with Id trans, when given; its Id is TransId) into DtTax and the properties.</summary>
        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            RecipientId = CInt(filerId)
            DtTax = AcaFormDb.Recipient(RecipientId, "IrsFormData1095C", CStr(trans))
            ' When there is no stored row, _formId is cleared and every property keeps its
            ' previous value.
            If DtTax.Rows.Count = 0 Then
                _formId = 0
                Return DtTax
            End If
            Dim row = DtTax.Rows(0)
            _formId = CInt(row("FormId"))
            TransId = row("ClientId").ToString()
            IsVoid = CBool(row("IsVoid"))
            IsCorrected = CBool(row("IsCorrected"))
            ' A null IsCOVERAGE reads as False. IsVoid and IsCorrected are converted without a
            ' null check.
            IsCoverage = Not IsDBNull(row("IsCOVERAGE")) AndAlso CBool(row("IsCOVERAGE"))
            CurrentAge = row("CurrentAge").ToString().Trim()
            StartMonth = row("StartMonth").ToString()
            For i = 0 To 12
                Coverage(i) = row("Coverage" & Periods(i)).ToString().Trim()
                ' A null contribution becomes "". Otherwise the value gets two decimals, so 1234.5
                ' becomes "1234.50".
                Contribution(i) = If(IsDBNull(row("Contribution" & Periods(i))), "", CDec(row("Contribution" & Periods(i))).ToString("0.00"))
                Section4980h(i) = row("Section4980h" & Periods(i)).ToString().Trim()
                ZipCode(i) = row(ZipColumn(i)).ToString().Trim()
            Next
            CoveredIndividuals = New List(Of CoveredPerson)
            For line = FirstCoveredLine To LastCoveredLine
                Dim c = "L" & line & "_"
                ' A null Dob becomes "", and a stored date is shown as MM/dd/yyyy.
                Dim person As New CoveredPerson With {.FirstName = row(c & "FirstName").ToString().Trim(), .MiddleName = row(c & "MI").ToString().Trim(),
                    .LastName = row(c & "LastName").ToString().Trim(), .Suffix = row(c & "Suffix").ToString().Trim(), .Tin = row(c & "TIN").ToString().Trim(),
                    .Dob = If(IsDBNull(row(c & "Dob")), "", CDate(row(c & "Dob")).ToString("MM/dd/yyyy"))}
                For i = 0 To 12
                    person.Months(i) = CBool(row("Is" & line & Periods(i)))
                Next
                CoveredIndividuals.Add(person)
            Next
            Return DtTax
        End Function

        ''' <summary>
        ''' "April" is the only period whose zip column is shortened, to "ZipCodeApr". Every other
        ''' period is appended unchanged, so index 0 gives "ZipCodeAllMonths".
        ''' </summary>
        Private Shared Function ZipColumn(i As Integer) As String
            Return "ZipCode" & If(Periods(i) = "April", "Apr", Periods(i))
        End Function

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            Dim values As New Dictionary(Of String, Object) From {
                {"RecipientId", RecipientId}, {"CurrentAge", AcaFormDb.Blank(CurrentAge)}, {"StartMonth", AcaFormDb.Blank(StartMonth)},
                {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}, {"TaxYear", BaseVm.SoftwareTaxYear}, {"IsPrinted", False},
                {"ClientId", If(TransId, "")}, {"IsCalviTro", False}, {"IsFinished", True}, {"IsCOVERAGE", IsCoverage}}
            For i = 0 To 12
                values("Coverage" & Periods(i)) = AcaFormDb.Blank(Coverage(i))
                ' Blank text or a lone "." stores null. Commas are stripped first, so "1,234.50"
                ' becomes 1234.50. Any other non-numeric text makes CDec throw before Save runs.
                values("Contribution" & Periods(i)) = If(String.IsNullOrWhiteSpace(Contribution(i)) OrElse Contribution(i).Trim() = ".", Nothing, CObj(CDec(Contribution(i).Replace(",", ""))))
                values("Section4980h" & Periods(i)) = AcaFormDb.Blank(Section4980h(i))
                values(ZipColumn(i)) = AcaFormDb.Blank(ZipCode(i))
            Next
            For line = FirstCoveredLine To LastCoveredLine
                ' Missing people become blank entries with all 13 flags False, so all 13 lines are
                ' always overwritten. List entries beyond the 13th are not written.
                Dim person = If(line - FirstCoveredLine < CoveredIndividuals.Count, CoveredIndividuals(line - FirstCoveredLine), New CoveredPerson)
                Dim c = "L" & line & "_"
                values(c & "FirstName") = person.FirstName
                values(c & "MI") = person.MiddleName
                values(c & "LastName") = person.LastName
                values(c & "Suffix") = person.Suffix
                values(c & "TIN") = person.Tin
                ' A date is saved only if AcaFormDb.Dob returns a value for it. It is then
                ' reparsed with CDate and written as yyyy-MM-dd text.
                values(c & "Dob") = If(AcaFormDb.Dob(person.Dob) Is Nothing, Nothing, CObj(CDate(person.Dob).ToString("yyyy-MM-dd")))
                For i = 0 To 12
                    values("Is" & line & Periods(i)) = person.Months(i)
                Next
            Next
            ' An existing row keeps its printed and e-filed flags; only a new row has them written
            ' as False.
            If _formId > 0 Then
                values.Remove("IsPrinted")
                values.Remove("IsCalviTro")
            End If
            ' Save returns the row id, which later saves, the flag lookups and Delete all reuse.
            ' TransId then carries that id as text into the next save's ClientId.
            _formId = AcaFormDb.Save("IrsFormData1095C", _formId, values)
            TransId = CStr(_formId)
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Clears _formId after the delete, so the next save passes 0 instead of the removed id.
        ''' </summary>
        Public Overrides Sub Delete()
            AcaFormDb.Execute("DELETE FROM IrsFormData1095C WHERE Id = @p0", _formId)
            _formId = 0
        End Sub
    End Class
End Namespace
