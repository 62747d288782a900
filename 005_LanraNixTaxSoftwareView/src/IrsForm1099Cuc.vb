' Designer-side part of a Windows Forms user control that declares its nested panels, a liability
' check box and fields for the current host and recipient view models plus integer state. Its
' Dispose override releases the designer's component container before the base control disposes
' itself.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099Cuc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents chkIsLiable As CheckBox
    Friend WithEvents Panel25 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm

    Private _changeCode As Integer

    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not during finalization, and
            ' only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes base disposal run even when releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
