' ReportContainerVm: loads the rows of the report the Reports dialog (or the import error list) asks for into
' ReportData, from the report's SQLite view: Table1, and Table2 (the 1094-B rows) for the 1095-B summary.
' Tax ids are read as stored (encrypted); the Reports dialog decrypts and sorts them.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class ReportContainerVm
        Private Shared ReadOnly TaxIdColumns As String() = {"R_SSN", "FEDERALID", "TaxId"}

        Public Property StrRecipient As String

        Public Property StrReport As String

        Public Property StrSort As String

        Public Property StrTaxForm As String

        Public Property StrWhere As String

        Public Property ReportData As DataSet = New DataSet()

        ''' <summary>False, after a message, when the report has no rows. The e-filed and exported lists bring their own rows.</summary>
        Public Function LoadReport() As Boolean
            ReportData = New DataSet()
            Select Case StrReport
                Case "List of Payers Report"
                    Load("vwFilers", Nothing, Nothing)
                Case "List of Recipients Report"
                    Load("vwRecipients", Nothing, Nothing)
                Case "Payer/Recipient Report", "Company/Employee Report"
                    Load("vwRecipients", "COMPFEDID", Nothing)
                Case "Summary Report"
                    Load(SummaryView(StrTaxForm), "COMPFEDID", "PERSID")
                    If StrTaxForm = "1095-B" Then Load("viewForm1094BPerRecipientPerFiler", "COMPFEDID", Nothing)
                Case "Totals Report"
                    Load("IrsForm" & StrTaxForm.Replace("-", "") & "Totals", "Id", Nothing)
                Case "Error"
                    Load("vwExcelErrors", "Id", Nothing, "FileType")
                Case Else
                    Return True
            End Select
            If ReportData.Tables("Table1").Rows.Count = 0 Then
                MsgBox("There is no data for this report.", MsgBoxStyle.Information, "Reports List")
                Return False
            End If
            Return True
        End Function

        ''' <summary>The per-recipient view of a form, e.g. "1099-MISC" gives viewForm1099MISCPerRecipientPerFiler.</summary>
        Friend Shared Function SummaryView(taxForm As String) As String
            Return "viewForm" & taxForm.Replace("-", "") & "PerRecipientPerFiler"
        End Function

        ''' <summary>The view's rows (of the chosen payer and recipient, and the form) as the next TableN.</summary>
        Private Sub Load(source As String, payerColumn As String, recipientColumn As String, Optional formColumn As String = Nothing)
            Dim columns = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "PRAGMA table_info(" & source & ")").Tables(0).Rows.Cast(Of DataRow)().
                Select(Function(c) CStr(c("name"))).
                Select(Function(c) If(TaxIdColumns.Contains(c, StringComparer.OrdinalIgnoreCase), $"CAST([{c}] AS TEXT) AS [{c}]", $"[{c}]"))
            Dim sql = $"SELECT {String.Join(", ", columns)} FROM {source} WHERE 1 = 1"
            Dim parameters As New List(Of SQLiteParameter)
            If payerColumn IsNot Nothing AndAlso IsChosen(StrWhere) Then
                sql &= $" AND [{payerColumn}] = @Payer"
                parameters.Add(New SQLiteParameter("@Payer", CLng(StrWhere)))
                If recipientColumn IsNot Nothing AndAlso IsChosen(StrRecipient) Then
                    sql &= $" AND [{recipientColumn}] = @Recipient"
                    parameters.Add(New SQLiteParameter("@Recipient", CLng(StrRecipient)))
                End If
            End If
            If formColumn IsNot Nothing Then
                sql &= $" AND [{formColumn}] = @Form"
                parameters.Add(New SQLiteParameter("@Form", StrTaxForm))
            End If
            Dim table = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters.ToArray()).Tables(0).Copy()
            table.TableName = "Table" & (ReportData.Tables.Count + 1)
            ReportData.Tables.Add(table)
        End Sub

        ''' <summary>"0" is the "All ..." entry of the payer and recipient lists.</summary>
        Private Shared Function IsChosen(id As String) As Boolean
            Return Not String.IsNullOrEmpty(id) AndAlso id <> "0"
        End Function
    End Class
End Namespace
