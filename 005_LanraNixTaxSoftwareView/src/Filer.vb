' Declares the controls and state for a form that edits a filer's name, tax ID with an SSN or EIN
' choice, address, city, state or province, country, phone, office location and state ID, along
' with its construction and disposal. The controls are WithEvents fields, so any handler bound to
' one of them with a Handles clause follows whichever instance is assigned to that field.
' Construction runs InitializeComponent, and disposal releases the component container before the
' base form.
Imports System.Threading
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Filer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdStateID As System.Windows.Forms.Button
    Public WithEvents optSSN As System.Windows.Forms.RadioButton
    Public WithEvents optEIN As System.Windows.Forms.RadioButton
    Public WithEvents cboStateOrProvince As System.Windows.Forms.ComboBox
    Public WithEvents cboCountry As System.Windows.Forms.ComboBox
    Public WithEvents txtFilerName1 As System.Windows.Forms.TextBox
    Public WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtTaxId As System.Windows.Forms.TextBox
    Public WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Public WithEvents txtCity As System.Windows.Forms.TextBox
    Public WithEvents txtOfficeLocationCode As System.Windows.Forms.TextBox
    Public WithEvents txtPhone As System.Windows.Forms.TextBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblCountry As System.Windows.Forms.Label
    Public WithEvents lbPayerName As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lbTaxId As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblCity As System.Windows.Forms.Label
    Public WithEvents lbLocation As System.Windows.Forms.Label
    Public WithEvents lbPhone As System.Windows.Forms.Label
    Friend WithEvents splitFilerVsRecipientContactInfo As SplitContainer
    Friend WithEvents splitFilerVsRecipientName As SplitContainer
    Friend WithEvents lbStateId As Label
    Friend WithEvents btStateId As Button

    Private _changeCode As Integer
    Private ReadOnly _currMdiHostVm As MdiHostVm
    Private ReadOnly _currFilerVm As FilerVm

    Private _vm As BaseBusinessEntityVm

    Private ReadOnly _isNewEntity As Boolean = False
    Private ReadOnly _entityType As EntityTypeEnum

    Dim _currentRecipientVm As RecipientVm
    Public Fileruc As FilerUc
    Public GetIfMsgbox As Integer
    Public CheckSave As String

    Public FormLink As Boolean = False


    Private _businessId As Integer = 0
    Private _tempID As Integer = 0

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. The control fields stay
    ''' Nothing until InitializeComponent assigns them, so code that touches a control must run
    ''' after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, when Disposing is True. On
        ' finalization, managed objects may already be gone, so only the base cleanup runs. The
        ' Nothing check covers a form whose container was never created.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in both cases, after the container, so the form's own resources and
        ' child controls are released last.
        MyBase.Dispose(Disposing)
    End Sub

End Class
