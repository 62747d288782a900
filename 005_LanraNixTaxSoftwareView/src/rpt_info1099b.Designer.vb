Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess.Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_info1099b
    Inherits XtraReport

    'Do NOT delete or modify
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DetailBand
    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents BottomMargin As BottomMarginBand

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
