' Defines the designer-side half of the DataList Windows Forms window. It holds its grid, combo
' box, tab and panel controls, a view model reference, selection and column state, and one ready
' instance of each IRS form user control. Construction first runs the field initializers, which
' create those user controls. The constructor body then calls InitializeComponent. Disposal
' releases the designer component container before handing off to the base form.
#Region "Imports"

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

#End Region


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class DataList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization. The container stays Nothing when the designer needed none, so the check
        ' avoids a null dereference.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on every path, whether or not the container existed.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets handlers bind through Handles clauses. Assigning a new
    ''' control to a field moves that binding to the new instance.
    ''' </summary>
    Friend WithEvents splitcontainerMain As SplitContainer
    Friend WithEvents gbxRecipients As GroupBox
    Friend WithEvents cbGetCalvitro As ComboBox
    Friend WithEvents pnlRecipientSearch As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents pnlCount1 As Label
    Friend WithEvents RecipientId As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyTIN As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyFname As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyLname As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyCname As DataGridViewTextBoxColumn
    Friend WithEvents RecipId As DataGridViewTextBoxColumn
    Friend WithEvents pnlCount2 As Label

    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents RecipientTIN As DataGridViewTextBoxColumn
    Friend WithEvents RecipientFirstName As DataGridViewTextBoxColumn
    Friend WithEvents RecipientLastName As DataGridViewTextBoxColumn

    Friend WithEvents RecipientCompanyName As DataGridViewTextBoxColumn
    Friend WithEvents ClientId As DataGridViewTextBoxColumn
    Friend WithEvents cboCompany As ComboBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tabIrsForm As TabPage
    Friend WithEvents TaxIdAndEntityName As DataGridViewTextBoxColumn

    ''' <summary>
    ''' The instance to the view model for the DataList form.
    ''' </summary>
    Private ReadOnly _vm As DataListVm


    ''' <summary>
    ''' These public fields carry state that other code can read and set. Integers start at zero and
    ''' strings at Nothing until assigned.
    ''' </summary>
    Public CurrentFilerId As Integer
    Private _selectedRecipientId As Integer
    Private _selectedtransId As Integer
    Public SelectedRecipName As String
    Public TopColIndex As Integer
    Public TopColName As String
    Public ColIndex As Integer
    Public ColName As String
    ''' <summary>
    ''' Both flags start as True rather than the Boolean default of False.
    ''' </summary>
    Public IsDeleted As Boolean = True
    Public IsFilingMethodChanged As Boolean = True

    Private Const SelectPayer As String = "Select Payer"

    ''' <summary>
    ''' Holds six form types fixed at construction. ReadOnly protects only the reference, so the
    ''' list contents can still be changed.
    ''' </summary>
    Private ReadOnly _listOfSpecialIrsForms As New List(Of IrsFormType) From {
         IrsFormType.Form1098,
         IrsFormType.Form1096,
         IrsFormType.form1095B,
         IrsFormType.form1095C,
         IrsFormType.Form1094B,
         IrsFormType.Form1094C
    }

#Region "User Control Objects"

    ''' <summary>
    ''' Field initializers run before the constructor body, so every user control below exists
    ''' before InitializeComponent runs.
    ''' </summary>
    Public UcIrsFormW2 = New IrsFormw2Uc
    Public UcIrsFormW3 = New IrsFormw3Uc
    Public IrsForm1098Uc1 = New IrsForm1098Uc
    Public IrsForm1098Euc1 = New IrsForm1098Euc
    Public IrsForm1098Tuc1 = New IrsForm1098Tuc
    Public IrsForm1099Auc1 = New IrsForm1099Auc
    Public IrsForm1099Buc1 = New IrsForm1099Buc
    Public IrsForm1099Cuc1 = New IrsForm1099Cuc
    Public IrsForm1099DivUc1 = New IrsForm1099DivUc
    Public IrsForm1099Guc1 = New IrsForm1099GUc
    Public IrsForm1099IntUc1 = New IrsForm1099IntUc
    Public IrsForm1099MiscUc1 = New IrsForm1099MiscUc
    Public IrsForm1099NecUc1 = New IrsForm1099NecUc
    Public IrsForm1099PatrUc1 = New IrsForm1099PatrUc
    Public IrsForm1099Ruc1 = New IrsForm1099Ruc
    Public IrsForm1099Suc1 = New IrsForm1099Suc
    Public IrsForm5498Uc1 = New IrsForm5498Uc
    Public IrsFormW2GUc1 = New IrsFormW2GUc
    Public IrsForm1096Uc1 = New IrsForm1096Uc
    Public IrsFormW2Cuc1 = New IrsFormW2CUc
    Public IrsFormW3Cuc1 = New IrsFormW3CUc
    Public IrsForm1095Buc1 = New IrsForm1095Buc
    Public IrsForm1095Cuc1 = New IrsForm1095Cuc
    Public IrsForm1094Bvb1 = New IrsForm1094Bvb
    Public IrsForm1094Cuc1 = New IrsForm1094Cuc
#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
