' cmdPrint_Click, which the form wires to cmdPrint and the first commit lacks: the chosen payer's error list for the
' chosen form type (vwExcelErrors), previewed in rpt_ErrorList with the TIN decrypted, as the grid shows it.
Partial Class PayeesErr

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs)
        With _Viewer
            .StrReport = "Error"
            .StrWhere = cboPayer.SelectedValue.ToString()
            .StrTaxForm = cboList.SelectedValue.ToString()
            If Not .LoadReport() Then Exit Sub
        End With
        For Each row As DataRow In _Viewer.ReportData.Tables("Table1").Rows
            row("TaxId") = DataEncryption.Decrypt(row("TaxId").ToString())
        Next
        Dim report As New rpt_ErrorList() With {.DataSource = _Viewer.ReportData, .DataMember = "Table1"}
        report.ShowPreviewDialog()
    End Sub

End Class
