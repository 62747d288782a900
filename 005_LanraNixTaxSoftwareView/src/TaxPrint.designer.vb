Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            Static fTerminateCalled As Boolean
            If Not fTerminateCalled Then
                For_Terminate_Renamed()
                fTerminateCalled = True
            End If
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdPreview As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdDown As System.Windows.Forms.Button
    Public WithEvents cmdUp As System.Windows.Forms.Button
    Public WithEvents cmdSelectAll As System.Windows.Forms.Button
    Public WithEvents cmdTestPrint As System.Windows.Forms.Button
    Public WithEvents txtSearch As System.Windows.Forms.TextBox
    Public WithEvents optTop As System.Windows.Forms.RadioButton
    Public WithEvents optBottom As System.Windows.Forms.RadioButton
    Public WithEvents opt1096 As System.Windows.Forms.CheckBox
    Public WithEvents chkCorrected As System.Windows.Forms.CheckBox
    Public WithEvents fra1099 As System.Windows.Forms.GroupBox
    Public WithEvents cboTaxForm As System.Windows.Forms.ComboBox
    Public WithEvents optYes As System.Windows.Forms.RadioButton
    Public WithEvents optNo As System.Windows.Forms.RadioButton
    Public WithEvents lbTruncateSsn As System.Windows.Forms.Label
    Public WithEvents FraSSN As System.Windows.Forms.GroupBox
    Public WithEvents chkPrintInstructions As System.Windows.Forms.CheckBox
    Public WithEvents chkTotal As System.Windows.Forms.CheckBox
    Public WithEvents optPreprinted As System.Windows.Forms.RadioButton
    Public WithEvents optLaser As System.Windows.Forms.RadioButton
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Public WithEvents fraPrinting As System.Windows.Forms.GroupBox
    Public WithEvents optPage1 As System.Windows.Forms.RadioButton
    Public WithEvents optPage2 As System.Windows.Forms.RadioButton
    Public WithEvents optPage3 As System.Windows.Forms.RadioButton
    Public WithEvents fraPage1094C As System.Windows.Forms.Panel
    Public WithEvents optLandscape As System.Windows.Forms.RadioButton
    Public WithEvents optPortrait As System.Windows.Forms.RadioButton
    Public WithEvents fraOrientation As System.Windows.Forms.Panel
    Public WithEvents chkContinuation As System.Windows.Forms.CheckBox
    Public WithEvents chkB2 As System.Windows.Forms.CheckBox
    Public WithEvents chkBB As System.Windows.Forms.CheckBox
    Public WithEvents chk2 As System.Windows.Forms.CheckBox
    Public WithEvents chk1 As System.Windows.Forms.CheckBox
    Public WithEvents chkD As System.Windows.Forms.CheckBox
    Public WithEvents chkC As System.Windows.Forms.CheckBox
    Public WithEvents chkB As System.Windows.Forms.CheckBox
    Public WithEvents chkA As System.Windows.Forms.CheckBox
    Public WithEvents fraCopy As System.Windows.Forms.GroupBox
    Public WithEvents opt4Vert As System.Windows.Forms.RadioButton
    Public WithEvents opt4Horiz As System.Windows.Forms.RadioButton
End Class
