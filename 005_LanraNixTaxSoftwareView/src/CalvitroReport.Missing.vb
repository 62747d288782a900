''' <summary>
''' ViewReport, which cmdPrint_Click calls: the listed e-filed forms (or exported recipients) of the chosen payer
''' as the report's data, shown in the report preview.
''' </summary>
Partial Class CalvitroReport

    Private Sub ViewReport()
        Dim list As DataTable = CType(If(Text.Contains("Exported"), _VM.GetExportedRecipientList(cboPayer.SelectedValue.ToString()),
            _VM.GetEmployeeCalvitroByFilter(_form, cboPayer.SelectedValue.ToString())), DataTable).Copy()
        GetReport(_Viewer.StrReport)
        list.TableName = "CalvitroList"
        reportData.Tables.Add(list)
        clientReport = New rpt_calviTroList() With {.DataSource = reportData, .DataMember = list.TableName}
        clientReport.ShowPreviewDialog()
    End Sub

End Class
