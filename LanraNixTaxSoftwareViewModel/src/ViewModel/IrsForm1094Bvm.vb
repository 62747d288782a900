' IrsForm1094Bvm: the payer's 1094-B transmittal (IrsFormData1094B), counting its finished 1095-B forms.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class IrsForm1094Bvm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property ContactTitle As String

        Public ReadOnly Property F1095BInstruction As Object
            Get
                Return "i109495b.pdf"
            End Get
        End Property

        ''' <summary>DtRecip gets CountNum, the payer's finished, non-void 1095-B forms; with none, the payer's 1094-B row is deleted.</summary>
        Public Sub RetrieveTotalFormCount(filer As Integer)
            ' Counts only forms with IsFinished 1 and IsVoid 0 whose recipient belongs to this
            ' payer. The result is a single row, and its CountNum is read next.
            DtRecip = AcaFormDb.Query("SELECT COUNT(*) AS CountNum FROM IrsFormData1095B t JOIN Recipient r ON r.Id = t.RecipientId WHERE r.FilerId = @p0 AND t.IsFinished = 1 AND t.IsVoid = 0", filer)
            ' With no such forms, the payer's 1094-B row is removed, while DtRecip still holds the
            ' zero count for the caller.
            If CInt(DtRecip.Rows(0)("CountNum")) = 0 Then
                LanraNix.Utilities.DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, LanraNix.Utilities.QueryBuilder.Delete1094B(), {New System.Data.SQLite.SQLiteParameter("@FilerId", filer)})
            End If
        End Sub

        Public Property StrMsg As String

        Public Property TotalFormCount As String

        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            ' Loads every 1094-B row for the payer into DtTax; filerId must convert with CInt.
            DtTax = AcaFormDb.Query("SELECT * FROM IrsFormData1094B WHERE FilerId = @p0", CInt(filerId))
            Return DtTax
        End Function

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Finds this payer's existing 1094-B row and uses only the first one found. Save gets
            ' that row's Id, or 0 when there is none. FILING is always written as "1".
            Dim id = AcaFormDb.Query("SELECT Id FROM IrsFormData1094B WHERE FilerId = @p0", CurrFilerId)
            AcaFormDb.Save("IrsFormData1094B", If(id.Rows.Count > 0, CInt(id.Rows(0)(0)), 0), New Dictionary(Of String, Object) From {
                {"FilerId", CurrFilerId}, {"ContactTitle", ContactTitle}, {"TotalFormCount", AcaFormDb.Blank(TotalFormCount)}, {"FILING", "1"}})
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
