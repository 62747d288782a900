' Designer half of a partial user control: it disposes the designer's component container and
' declares panel and checkbox fields plus view-model, counter and id state for the class.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally makes base disposal happen even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Panel25 As Panel
    Friend WithEvents plDivider As Panel
    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel14 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm

    Private _readyFillNum As Integer
    Private _fillNum As Integer

    Private _payerId As Integer
End Class
