' Designer-side partial of a user control that declares its panels and four account-type
' checkboxes, keeps view-model references and integer state fields, and releases the designer's
' component container on disposal.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel29 As Panel
    Friend WithEvents chkIsRothIRA As CheckBox
    Friend WithEvents chkIsSIMPLE As CheckBox
    Friend WithEvents chkIsSEP As CheckBox
    Friend WithEvents chkIsIRA As CheckBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Panel32 As Panel

    Private _currMdiHostVm As ViewModel.MdiHostVm
    Private _currentRecipientVm As ViewModel.RecipientVm

    Private _changeCode As Integer
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if disposing the component container
        ' throws.
        Try
            ' The container is disposed only on explicit disposal, not during finalization, and is
            ' skipped when no components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
