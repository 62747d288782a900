' StateCodeVm: a payer's state ids (StateCode rows; FilerID 0 holds those of a payer not yet saved).
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Each command reads its inputs from the properties set beforehand: SId for Delete, StateCode,
    ''' StateId and FilerId for Save and Update, and FilerId for the listings, so callers must set
    ''' them first.
    ''' </summary>
    Public Class StateCodeVm
        Public Sub Delete()
            ' Removes the single row whose Id equals SId; when no row has that Id the statement
            ' matches nothing and nothing changes.
            Execute("DELETE FROM StateCode WHERE Id = @Id;", New SQLiteParameter("@Id", SId))
        End Sub

        Public Property FilerEin As String

        Public Property FilerId As Integer

        ''' <summary>
        ''' Takes the filer id as an argument instead of the FilerId property; an empty table means
        ''' that payer has no row for the state, which tells a caller to save rather than update.
        ''' </summary>
        Public Function GetStateByStateCode(state As String, payerId As Object) As DataTable
            Return Query("SELECT Id, StateCode, StateID FROM StateCode WHERE StateCode = @StateCode AND FilerID = @FilerId;",
                         New SQLiteParameter("@StateCode", state), New SQLiteParameter("@FilerId", payerId))
        End Function

        ''' <summary>
        ''' Same query as GetStateTaxData.
        ''' </summary>
        Public Function GetStateCode() As DataTable
            Return GetStateTaxData()
        End Function

        Public Function GetStateTaxData() As DataTable
            ' Rows of FilerId sorted by state code; FilerID 0 gives the ids held for a payer not
            ' yet saved.
            Return Query("SELECT Id, StateCode, StateID FROM StateCode WHERE FilerID = @FilerId ORDER BY StateCode;", New SQLiteParameter("@FilerId", FilerId))
        End Function

        Public Sub SaveStateCode()
            ' Adds a row without looking for an existing one of the same StateCode and FilerID.
            Execute("INSERT INTO StateCode (StateCode, StateID, FilerID) VALUES (@StateCode, @StateId, @FilerId);",
                    New SQLiteParameter("@StateCode", StateCode), New SQLiteParameter("@StateId", StateId), New SQLiteParameter("@FilerId", FilerId))
        End Sub

        Public Property SId As Integer

        Public Property StateCode As String

        Public Property StateId As String

        ''' <summary>The expected form of the state id of StateCode.</summary>
        Public ReadOnly Property StateIdErrorMsg As Object
            Get
                ' Built from the current StateCode, so StateCode must be set before the message is
                ' read.
                Return $"Invalid State ID. The State ID must be {FilerAndRecipientValidator.StateIdFormat(StateCode)}."
            End Get
        End Property

        Public ReadOnly Property StateIdErrorTitle As Object
            Get
                Return " State ID"
            End Get
        End Property

        Public Sub UpdateStateCode()
            ' Matches on StateCode and FilerID rather than SId, so every row of that state and
            ' filer gets the new StateId.
            Execute("UPDATE StateCode SET StateID = @StateId WHERE StateCode = @StateCode AND FilerID = @FilerId;",
                    New SQLiteParameter("@StateCode", StateCode), New SQLiteParameter("@StateId", StateId), New SQLiteParameter("@FilerId", FilerId))
        End Sub

        Public Sub UpdateStateIdTaxForms()
            ' Runs the statement from QueryBuilder.UpdateTaxTableWithStateId with no parameters.
            Execute(QueryBuilder.UpdateTaxTableWithStateId())
        End Sub

        Private Shared Function Query(sql As String, ParamArray p As SQLiteParameter()) As DataTable
            ' Returns only the first table of the result set.
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, p).Tables(0)
        End Function

        Private Shared Sub Execute(sql As String, ParamArray p As SQLiteParameter())
            ' Every command of the class goes through this one call, with the Base.DataConnString
            ' connection.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, p)
        End Sub
    End Class
End Namespace
