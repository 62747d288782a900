' BaseIrsFormVm: the tables the form controls read (DtFiler, DtTax, DtRecip), their shared texts and lookups, and
' the per-recipient form record kept in Table (its columns named by Columns) that the 1099 VMs share.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Globalization
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class BaseIrsFormVm
        Protected Sub New()
        End Sub

        Protected Sub New(currentRecipientVm As RecipientVm)
            CurrRecipientVm = currentRecipientVm
        End Sub

        Public Shared Property DtFiler As New DataTable

        Public Shared Property DtRecip As New DataTable

        Public Shared Property DtTax As New DataTable

        Public Shared Function GetCountryName(countryCode As String) As String
            Dim dt = Query(QueryBuilder.GetCountryName(), New SQLiteParameter("@CountryCode", countryCode))
            Return If(dt.Rows.Count > 0, dt.Rows(0)("Name").ToString(), countryCode)
        End Function

        ''' <summary>An amount read from the database as the boxes show it ("1,234.50"); empty for none.</summary>
        Public Shared Function GetNumEmpty(arg1 As String) As String
            Dim amount As Decimal
            If Not Decimal.TryParse(arg1, NumberStyles.Any, CultureInfo.InvariantCulture, amount) Then Return If(arg1, String.Empty).Trim()
            Return amount.ToString("#,##0.00", CultureInfo.InvariantCulture)
        End Function

        Public Shared Function GetStateName(stateOrProvince As String) As String
            Dim dt = Query("SELECT Name FROM lkupStateOrProvince WHERE StateOrProvinceCode = @StateCode;", New SQLiteParameter("@StateCode", stateOrProvince))
            Return If(dt.Rows.Count > 0, dt.Rows(0)("Name").ToString(), stateOrProvince)
        End Function

        Public Shared ReadOnly Property NoticeActOne As String = "For Privacy Act and Paperwork Reduction Act Notice, see the current General Instructions for Certain Information Returns. This is important tax information and is being furnished to the IRS."

        Public Shared ReadOnly Property NoticeGeneral As String = "For Privacy Act and Paperwork Reduction Act Notice, see the current General Instructions for Certain Information Returns."

        Public Shared ReadOnly Property VoidCorrectedForm As Object = "This is a corrected form and cannot be deleted."

        Public Shared ReadOnly Property VoidEfiledForm As Object = "This form has already been e-filed and cannot be deleted. To change it, file a corrected form."

        Public Shared ReadOnly Property VoidPrintedForm As Object = "This form has already been printed." & vbCrLf & vbCrLf & "Correct Form: issue a corrected form." & vbCrLf & "Delete Form: delete it for good."

        Public Shared ReadOnly Property VoidPrintedW2 As Object = "This W-2 has already been printed." & vbCrLf & vbCrLf & "Correct Form: issue a W-2C." & vbCrLf & "Delete Form: delete it for good."

        Public Shared ReadOnly Property VoidRegularForm As Object = "Are you sure you want to delete this form?"

        Protected Shared Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters).Tables(0)
        End Function

        Public Property CurrFilerId As Integer

        Public Property CurrRecipientVm As RecipientVm

        Public Overridable Sub Delete()
            Throw New NotImplementedException()
        End Sub

        Public Property IsCorrected As Boolean

        Public Property IsVoid As Boolean

        Public Property RecipientId As Integer

        Public Overridable Sub RetrievePayerData(filer As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Overridable Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Overridable Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            Throw New NotImplementedException()
        End Function

        Public Overridable ReadOnly Property StrFolder As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property TransId As String

        Public Overridable Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function

        Public Property AccountNumber As String

        Public Property StateTaxWithheld1 As String

        Public Property StateTaxWithheld2 As String
    End Class
End Namespace
