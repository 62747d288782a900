' Declares the controls and selection state shared across the partial parts of this Windows Forms
' form, with WithEvents fields so Handles clauses can bind event handlers to them.
Imports LanraNix.TaxSoftware.Enums

Partial Friend Class DataList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new control to any WithEvents field moves its Handles-clause handlers from the
    ''' old instance to the new one.
    ''' </summary>
    Public WithEvents txtCompList As TextBox
    Public WithEvents lbFilingMethod As Label
    Public WithEvents txtSearch As TextBox
    Public WithEvents cmdSearch As Button
    Public WithEvents dgvRecipFormsNotReadyForFiling As DataGridView
    Public WithEvents lblEmployees As Label
    Public WithEvents dgvRecipFormsReadyForFiling As DataGridView
    Public WithEvents lbReadyToFile As Label
    Public WithEvents lblCompany As Label
    Public WithEvents btnResizeDisplaySections As Button
    Public WithEvents btnSave As Button
    Public WithEvents CmdCancel As Button
    Public WithEvents cmdDelete As Button
    Public WithEvents cmdCompPrint As Button
    Public WithEvents cmdNew As Button

    Public WithEvents Panel1 As Panel

    Private Property CurrentMdiHostVm As ViewModel.MdiHostVm

    Public Property SelectedFiler As ViewModel.FilerVm

    Public Property SelectedIrsForm As IrsFormType
End Class
