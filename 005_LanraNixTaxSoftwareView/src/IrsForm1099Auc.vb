' Designer-side half of a Windows Forms user control, holding the disposal logic, WithEvents panel
' fields and private view-model and counter fields, with no behaviour of its own beyond disposal.
Imports LanraNix.TaxSoftware.ViewModel.Utlility
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.View.Utility
Imports ACA2024.view
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099Auc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Contained components are released only on an explicit Dispose call, not during
            ' finalization, when they may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these panels.
    ''' </summary>
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel25 As Panel

#Region "Local data"

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm

    ''' <summary>
    ''' Dim at class level declares a Private field in Visual Basic.
    ''' </summary>
    Dim _changeCode As Integer

    Private _readyFillNum As Integer

#End Region
    Private _fillNum As Integer
    Private _payerId As Integer

End Class
