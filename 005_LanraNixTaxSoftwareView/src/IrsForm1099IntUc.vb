' Designer half of a Windows Forms user control: it declares the panels and two state-filing check
' boxes the layout uses, and holds view-model references plus three integer fields for code
' elsewhere in the partial class.
Imports LanraNix.TaxSoftware.BLL
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents chkStateFiling2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkStateFiling1 As System.Windows.Forms.CheckBox

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Public Vm As IrsForm1099IntVm
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer added no components, and managed cleanup
            ' runs only when disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, the base control is disposed even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
