''' <summary>
''' The e-file on-screen instructions beside the E-file My Forms window: one set of tabs for ACA forms and
''' one for the other forms; CalvitroForms places the set of the edition at the left.
''' </summary>
Public Class CalviTroOnScreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabACA As TabControl
    Friend WithEvents TabLLTR As TabControl

    Public Sub New()
        tabACA = NewTabs("tabACA", {
            {"1. Select", "Choose the form type (1095-B or 1095-C) and one company, or several companies at once."},
            {"2. E-file", "Select the employees to e-file and click E-file. A 1094-C is created automatically for the 1095-Cs of each company."},
            {"3. Finish", "Complete and submit the forms on the e-file site. E-filed employees move to the E-filed list."}})
        TabLLTR = NewTabs("TabLLTR", {
            {"1. Select", "Choose the form type and one payer, or several payers at once."},
            {"2. E-file", "Select the recipients to e-file and click E-file. The forms are sent to your e-file account."},
            {"3. Finish", "Review and submit the forms on the e-file site. E-filed recipients move to the E-filed list."}})
        Controls.AddRange(New Control() {tabACA, TabLLTR})
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Size = New Size(380, 480)
    End Sub

    Private Shared Function NewTabs(name As String, pages As String(,)) As TabControl
        Dim tabs As New TabControl() With {.Name = name, .Top = 2, .Size = New Size(360, 440)}
        For page As Integer = 0 To pages.GetLength(0) - 1
            Dim tab As New TabPage(pages(page, 0))
            tab.Controls.Add(New Label() With {.Text = pages(page, 1), .Dock = DockStyle.Fill, .Padding = New Padding(8), .Font = New Font("Arial", 10.0F)})
            tabs.TabPages.Add(tab)
        Next
        Return tabs
    End Function

End Class
