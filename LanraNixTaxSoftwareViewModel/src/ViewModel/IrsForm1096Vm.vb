' IrsForm1096Vm: the 1096 summary of one form type per filing method (QueryBuilder.Get1096Data into Temp1096, Create1096 for Paper).
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Builds the 1096 summary through the shared Temp1096 table. RetrieveTaxData refills that
    ''' table for one filer, form type and filing method. UpdateTaxData then saves the contact
    ''' details and builds the paper 1096 from it. RetrieveTaxData for the same filer and form type
    ''' therefore has to run before UpdateTaxData.
    ''' </summary>
    Public Class IrsForm1096Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        ''' <summary>
        ''' ContactEmail, ContactFaxNum, ContactName and ContactNum are written by UpdateTaxData to
        ''' the filer's BusinessEntity row as CompContactEmail, Fax, CompContactName and Phone.
        ''' </summary>
        Public Property ContactEmail As String

        Public Property ContactFaxNum As String

        Public Property ContactName As String

        Public Property ContactNum As String

        Public ReadOnly Property F1096Instruction As Object
            Get
                Return "i1099gi.pdf"
            End Get
        End Property

        Public Property Federal As String

        Public Property TotalAmout As String

        ''' <summary>Totals of one IrsFormData table for the filer and filing method (0 Paper, 1 E-File, 2 All) into Temp1096 and DtTax; no row when there is no form.</summary>
        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            ' The base signature's parameters carry other values here: filerId holds the form
            ' type, filer holds the filer id and trans holds the filing method.
            Dim formType = CStr(filerId)
            ' The corrected flag is fixed at 0 for the query. A missing trans means method 2, so
            ' with trans Nothing the totals cover every method, while trans of 0 limits them to
            ' Paper. CInt(Nothing) gives 0, so a missing filer becomes id 0.
            Dim id = CInt(filer), corrected = 0, method = If(trans Is Nothing, 2, CInt(trans))
            Dim totals = Query(QueryBuilder.Get1096Data(id, formType, corrected, method))
            ' Temp1096 is emptied on every call, before the check below, so a filer with no forms
            ' leaves it empty instead of keeping the previous filer's totals.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "DELETE FROM Temp1096;", Nothing)
            ' A row is written only when the query returns a row whose TotalFormCount is above 0.
            ' For example, a count of 0 inserts nothing, and the select below then yields an empty
            ' table.
            If totals.Rows.Count > 0 AndAlso Convert.ToInt32(totals.Rows(0)("TotalFormCount")) > 0 Then
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "INSERT INTO Temp1096 (FilerId, totalForms, FederalIncomeTaxWithheld, TotalAmount) VALUES (@filer, @count, @federal, @total);",
                    {New SQLiteParameter("@filer", id), New SQLiteParameter("@count", totals.Rows(0)("TotalFormCount")),
                     New SQLiteParameter("@federal", totals.Rows(0)("FederalTaxWithheld")), New SQLiteParameter("@total", totals.Rows(0)("TotalReportedAmount"))})
            End If
            ' DtTax is read back from Temp1096, not taken from totals, so it holds at most the one
            ' row inserted above.
            DtTax = Query("SELECT FilerId, totalForms, FederalIncomeTaxWithheld, TotalAmount FROM Temp1096;")
            Return DtTax
        End Function

        ''' <summary>Saves the contact to the filer and the paper 1096 of this form type from Temp1096.</summary>
        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            ' A missing form type returns a single FormType error before anything is written, so
            ' neither the contact nor the 1096 changes.
            If String.IsNullOrEmpty(getFormType) Then
                errors("FormType") = "Select the form type of this 1096."
                Return errors
            End If
            ' The BusinessEntity row is found through the FilerEntityId of the Filer row for
            ' CurrFilerId, so the contact is stored on the filer's entity rather than on the Filer
            ' row.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE BusinessEntity SET CompContactName = @name, Phone = @phone, CompContactEmail = @email, Fax = @fax " &
                "WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @filer);",
                {New SQLiteParameter("@name", ContactName), New SQLiteParameter("@phone", ContactNum), New SQLiteParameter("@email", ContactEmail),
                 New SQLiteParameter("@fax", ContactFaxNum), New SQLiteParameter("@filer", CurrFilerId)})
            ' The DeleteTax1096 text and the Create1096 text are joined and sent in one call, with
            ' the delete part first. An empty dictionary returned after this means no validation
            ' error was found.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.DeleteTax1096(CurrFilerId, getFormType) & QueryBuilder.Create1096(getFormType), Nothing)
            Return errors
        End Function
    End Class
End Namespace
