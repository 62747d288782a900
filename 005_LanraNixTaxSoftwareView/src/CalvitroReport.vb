' Lets the user pick a payer, see its records in a grid and print them as a report. The window
' title sets the mode: a title containing "Exported" switches the payer list, grid source and
' report name to exported variants, and otherwise the form type in _form drives them. Changing the
' selection refills the grid.
Imports System.ComponentModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class CalvitroReport
    Private _form As String
    Private _VM As New CalvitroReportVm
    Private _Viewer As New ReportContainerVm
    ''' <summary>
    ''' The next two fields are needed to show the report
    ''' </summary>
    Public reportData As Data.DataSet
    Public clientReport As DevExpress.XtraReports.UI.XtraReport
    Public Cr1 As String = String.Empty

    Public Sub New(ByVal formType As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ''' initialize dropdown
        _form = formType
        CompanyList()

    End Sub
    Private Sub CompanyList()
        ' For "Payers_Recipients" the title comes from the view model, so it decides whether
        ' exported mode is used.
        If _form = "Payers_Recipients" Then Text = _VM.ExportTitle
        If Text.Contains("Exported") = False Then
            ' Display and value members are set before DataSource because binding raises
            ' SelectedIndexChanged, and CalvitroList then reads SelectedValue as the key column.
            cboPayer.DisplayMember = "EntityName1"
            cboPayer.ValueMember = "Id"
            cboPayer.DataSource = _VM.GetFilterByFormType(_form)
        Else
            ' In exported mode SelectedValue holds a PId rather than an Id.
            cboPayer.DisplayMember = "PName"
            cboPayer.ValueMember = "PId"
            cboPayer.DataSource = _VM.GetExportedPayerList()

        End If
    End Sub
    Private Sub CalvitroList()
        If Text.Contains("Exported") = False Then
            dgvCalvitro.DataSource = _VM.GetEmployeeCalvitroByFilter(_form, cboPayer.SelectedValue.ToString())
        Else
            dgvCalvitro.DataSource = _VM.GetExportedRecipientList(cboPayer.SelectedValue.ToString())
        End If
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        ' Printing is skipped when nothing is selected, such as when the payer list is empty.
        If cboPayer.SelectedValue Is Nothing Then Return
        ''' initialize report
        With _Viewer
            .StrTaxForm = _form
            If Text.Contains("Exported") = False Then
                .StrReport = "Calvitro"
            Else
                .StrReport = "Export"
            End If

            ' The selected payer key becomes the viewer's filter, with no sort order.
            .StrWhere = cboPayer.SelectedValue.ToString()
            .StrSort = ""
            ''' run report
            .LoadReport()
        End With
        ' A new report data set is created on each print before ViewReport runs.
        reportData = New DataSetReports
        ViewReport()
    End Sub

    Private Sub GetReport(ByRef reports As String)
        ' Maps a report name to the window title and Cr1, and unknown names leave both unchanged.
        Select Case reports
            Case "Calvitro"
                Text = "Calvitro List"
                Cr1 = "rpt_calviTroList"
            Case "Export"
                Text = "Exported Payer/Recipients List"
                Cr1 = "exported.rdlc"

        End Select
    End Sub

    Private Sub cboPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedIndexChanged
        CalvitroList()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub CalvitroReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
