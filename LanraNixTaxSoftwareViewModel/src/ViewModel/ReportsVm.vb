' ReportsVm: the Reports dialog's texts and its payer and recipient lists.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class ReportsVm
        ''' <summary>
        ''' Set only by the first constructor. GetData and IsAca (and through it PayerList and
        ''' RecipientList) read it, so those members need an instance built with a host.
        ''' </summary>
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        ''' <summary>
        ''' Set only by the second constructor.
        ''' </summary>
        Private ReadOnly _softwareVersion As ApplicationPermissionEnum

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Sub New(softwareVersion As ApplicationPermissionEnum)
            _softwareVersion = softwareVersion
        End Sub

        Public ReadOnly Property AllEmployers As String
            Get
                Return "All Companies"
            End Get
        End Property

        Public ReadOnly Property AllPayers As String
            Get
                Return "All Payers"
            End Get
        End Property

        Public ReadOnly Property AllRecipients As String
            Get
                Return "All Recipients"
            End Get
        End Property

        ''' <summary>
        ''' The report-name texts here equal the Case labels of ReportContainerVm.LoadReport, which
        ''' picks the view by this exact text.
        ''' </summary>
        Public ReadOnly Property CompanyEmployeeReport As Object
            Get
                Return "Company/Employee Report"
            End Get
        End Property

        ''' <summary>Reloads the host's payer and state lists, as the menu does before it opens the dialog.</summary>
        Public Sub GetData()
            _currentMdiHostVm.GetData()
        End Sub

        Public ReadOnly Property MasterReport As String
            Get
                Return "List of Payers Report"
            End Get
        End Property

        Public ReadOnly Property NoneRecipient As String
            Get
                Return "None"
            End Get
        End Property

        ''' <summary>Every payer, or with a form those with finished forms of it, after an "All Payers" entry (Id "0"); none is selected,
        ''' so that any pick, All Payers too, raises the box's change.</summary>
        Public Sub PayerList(payer As ComboBox, Optional taxForms As String = Nothing)
            ' Without a form, the list holds every filer by entity name. With a form, it holds the
            ' distinct payers in that form's summary view, e.g. "W-2" reads
            ' viewFormW2PerRecipientPerFiler. Ids are cast to text so they share a type with the
            ' "0" that Bind inserts.
            Dim list = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, If(String.IsNullOrEmpty(taxForms),
                "SELECT CAST(Filer.Id AS TEXT) AS Id, BusinessEntity.EntityName1 AS Name FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id ORDER BY Name",
                $"SELECT DISTINCT CAST(COMPFEDID AS TEXT) AS Id, P_NAME AS Name FROM {ReportContainerVm.SummaryView(taxForms)} ORDER BY Name")).Tables(0)
            ' The ACA edition labels the first entry "All Companies".
            Bind(payer, list, If(IsAca, AllEmployers, AllPayers))
            payer.SelectedIndex = -1
        End Sub

        Public ReadOnly Property PayerRecipientInfo As String
            Get
                Return "Payer/Recipient Report"
            End Get
        End Property

        ''' <summary>The payer's recipients with finished forms of tf, after an "All Recipients" entry; none leaves the list empty and off.
        ''' The name joins those of R_FNAME, R_LNAME and R_NAME2 the form's view has (the W-2 view has no R_NAME2).</summary>
        Public Sub RecipientList(payer As String, recipient As ComboBox, tf As String)
            Dim names = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "PRAGMA table_info(" & ReportContainerVm.SummaryView(tf) & ")").Tables(0).Rows.Cast(Of DataRow)().
                Select(Function(c) CStr(c("name"))).Where(Function(c) {"R_FNAME", "R_LNAME", "R_NAME2"}.Contains(c)).Select(Function(c) $"IFNULL({c}, '')")
            ' payer must be numeric text, because CLng converts it before the query runs.
            Dim list = DbUtils.ExecuteSqLiteDataset(Base.DataConnString,
                $"SELECT DISTINCT CAST(PERSID AS TEXT) AS Id, TRIM({String.Join(" || ' ' || ", names)}) AS Name FROM {ReportContainerVm.SummaryView(tf)} WHERE COMPFEDID = @Payer ORDER BY Name",
                {New SQLiteParameter("@Payer", CLng(payer))}).Tables(0)
            recipient.Enabled = list.Rows.Count > 0
            ' The box is bound only when there are recipients, so the "All" entry never stands
            ' alone.
            If list.Rows.Count > 0 Then Bind(recipient, list, If(IsAca, "All Employees", AllRecipients))
        End Sub

        Private Shared Sub Bind(box As ComboBox, list As DataTable, allText As String)
            ' The "All" row is inserted at index 0 with Id "0", which ReportContainerVm.IsChosen
            ' reads as no filter. The list must have text Id and Name columns.
            Dim all = list.NewRow()
            all("Id") = "0"
            all("Name") = allText
            list.Rows.InsertAt(all, 0)
            ' DataSource is cleared first and set last, so the new Value and Display members take
            ' effect on the fresh list.
            box.DataSource = Nothing
            box.ValueMember = "Id"
            box.DisplayMember = "Name"
            box.DataSource = list
        End Sub

        Private ReadOnly Property IsAca As Boolean
            Get
                ' Needs the host from the first constructor.
                Return _currentMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA
            End Get
        End Property

        Public ReadOnly Property RecipientsReport As String
            Get
                Return "List of Recipients Report"
            End Get
        End Property

        Public ReadOnly Property SelectPayer As String
            Get
                Return "Select Payer"
            End Get
        End Property

        Public ReadOnly Property SelectRecipient As String
            Get
                Return "Select Recipient(s)"
            End Get
        End Property

        Public ReadOnly Property SelectSortOption As String
            Get
                Return "Select Sort Option"
            End Get
        End Property

        Public ReadOnly Property SelectTaxForm As String
            Get
                Return "Select Tax Form"
            End Get
        End Property

        Public ReadOnly Property SummaryReport As String
            Get
                Return "Summary Report"
            End Get
        End Property

        Public ReadOnly Property TotalsReport As String
            Get
                Return "Totals Report"
            End Get
        End Property
    End Class
End Namespace
