' ExcelErrorVm: the import error list (vwExcelErrors): the payers with refused rows, their forms, the rows and their messages.
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class ExcelErrorVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Sub DeleteErrors(payer As Object, list As Object)
            ' The delete filters on FilerId in ExcelErrors while the reads filter on Id in
            ' vwExcelErrors, both bound to the same payer value.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "DELETE FROM ExcelErrors WHERE FilerId = @Id AND FileType = @FileType;", Keys(payer, list))
        End Sub

        ''' <summary>The refused rows of the payer's import of the form, with the TIN as entered.</summary>
        Public Function GetErrorList(payer As Object, list As Object) As Object
            ' The rows are narrowed to one payer and one file type; each TaxId is then decrypted
            ' in place.
            Dim dt = Query("SELECT TaxId, FirstName, LastName, CompanyName, Address1, Address2, City, State, Zip, ValidationError FROM vwExcelErrors WHERE Id = @Id AND FileType = @FileType;", Keys(payer, list))
            For Each row As DataRow In dt.Rows
                row("TaxId") = DataEncryption.Decrypt(row("TaxId").ToString())
            Next
            Return dt
        End Function

        Public ReadOnly Property GetFilerAndErrCount As Object
            Get
                ' Each label reads like "Name (3)", where 3 is that payer's number of error rows.
                ' Grouping by Id as well keeps two payers with the same name apart.
                Return Query("SELECT Id, P_NAME || ' (' || COUNT(*) || ')' AS FilerAndErrCount FROM vwExcelErrors GROUP BY Id, P_NAME ORDER BY P_NAME;")
            End Get
        End Property

        Public Function GetFormTypes(payer As Object) As Object
            ' Keys binds @FileType to Nothing here, and this query does not refer to it.
            Return Query("SELECT DISTINCT FileType FROM vwExcelErrors WHERE Id = @Id ORDER BY FileType;", Keys(payer, Nothing))
        End Function

        Private Shared Function Keys(payer As Object, list As Object) As SQLiteParameter()
            ' Payer and list are passed through as given, with no conversion, so their types
            ' decide how SQLite compares them.
            Return {New SQLiteParameter("@Id", payer), New SQLiteParameter("@FileType", list)}
        End Function

        Private Shared Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            ' Only the first table of the dataset is returned.
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters).Tables(0)
        End Function
    End Class
End Namespace
