' PrintTax1096: the 1096 summary of a payer's forms of one type, from QueryBuilder's 1096 SQL, printed
' through PrintTaxFormBase; the Revert/ConvertList/ConvertAll steps limit it to the listed payees.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Prints the 1096 summary for one payer through PrintTaxFormBase, with no recipient table or
    ''' print view. Prepare1096ByMethod adds the summary from QueryBuilder's print SQL, and
    ''' RetrieveTaxData loads the screen totals into the shared DtTax. The finished flags change in
    ''' order: RevertTaxFormToUnFinished, then ConvertListOfFinishedTaxForm for each chosen form,
    ''' then ConvertAllToFinished. ConvertAllToFinished alone restores the reverted forms, so
    ''' skipping it leaves them unfinished.
    ''' </summary>
    Public Class PrintTax1096
        Inherits PrintTaxFormBase

        ''' <summary>
        ''' Holds the ids taken back by RevertTaxFormToUnFinished until ConvertAllToFinished
        ''' restores them; the list lives only on this instance.
        ''' </summary>
        Private ReadOnly _reverted As New List(Of Object)

        Public Sub New(currentMdiHostVm As MdiHostVm)
            MyBase.New(currentMdiHostVm, "1096", "", "", "3 Total number of forms=TotalFormCount|4 Federal income tax withheld=FedTax|5 Total amount reported with this Form 1096=Reported|6 Type of form=FormType|Name of person to contact=CompContactName|Telephone number=Phone|Email address=CompContactEmail", 1)
        End Sub

        Public Shared Property BPrintError As Boolean

        ''' <summary>Marks finished again the forms RevertTaxFormToUnFinished took back.</summary>
        Public Sub ConvertAllToFinished(taxFormTable As String)
            For Each id In _reverted
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE " & taxFormTable & " SET IsFinished = 1 WHERE Id = @Id", {New SQLiteParameter("@Id", id)})
            Next
            ' Clearing stops a second call from updating the same ids again. The list does not
            ' record its table, so pass the same taxFormTable that the revert used.
            _reverted.Clear()
        End Sub

        Public Sub ConvertListOfFinishedTaxForm(taxFormTable As String, recipId As String, trans As String)
            ' recipId is used as the form's Id in taxFormTable.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE " & taxFormTable & " SET IsFinished = 1 WHERE Id = @Id", {New SQLiteParameter("@Id", recipId)})
        End Sub

        Public Shared Property DtTax As DataTable

        Public Sub Prepare1096ByMethod(compID As String, taxFormTable As String, getFillingMethod As Integer, corrected As Integer)
            ' QueryBuilder's SQL loses its trailing ';' because it becomes a subquery: "SELECT
            ' ...;" turns into "SELECT *, ... FROM (SELECT ...)". A semicolon inside the
            ' parentheses would end the statement early. CInt(compID) throws on non-numeric text.
            AddSummary("SELECT *, CAST(FederalTaxWithheld AS REAL) AS FedTax, CAST(TotalReportedAmount AS REAL) AS Reported, EntityName1 AS P_NAME, EntityName2 AS P_NAME2, AddressLine1 AS P_ADDRLN1, AddressLine2 AS P_ADDRLN2,
                AddressCity AS FilerCity, AddressStateOrProvince AS FilerState, AddressPostalCode AS FilerZip, TaxId AS FEDERALID FROM (" &
                QueryBuilder.Get1096DataForPrint(CInt(compID), taxFormTable, corrected, getFillingMethod).Trim().TrimEnd(";"c) & ")")
        End Sub

        Public Sub Print1096(output As String, twipUpDown As String, twipLeftRight As String)
            Print(output, "A", twipUpDown, twipLeftRight, "PrePrinted")
        End Sub

        ''' <summary>The totals the Print Forms screen shows for the payer's forms of the table.</summary>
        Public Sub RetrieveTaxData(filer As String, notCalvitroFiling As Integer, isCorrected As Boolean, getFillingMethod As Integer)
            DtTax = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.Get1096Data(notCalvitroFiling, filer, If(isCorrected, 1, 0), getFillingMethod)).Tables(0)
        End Sub

        ''' <summary>Takes every finished form of the table back to unfinished, remembering them for ConvertAllToFinished.</summary>
        Public Sub RevertTaxFormToUnFinished(taxFormTable As String)
            ' The ids are read before the UPDATE, because afterwards no row has IsFinished = 1. A
            ' second call before ConvertAllToFinished adds any newly finished ids.
            For Each r As DataRow In DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT Id FROM " & taxFormTable & " WHERE IsFinished = 1").Tables(0).Rows
                _reverted.Add(r("Id"))
            Next
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE " & taxFormTable & " SET IsFinished = 0 WHERE IsFinished = 1", Nothing)
        End Sub
    End Class
End Namespace
