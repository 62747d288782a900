' Declares a class whose only code is a constructor that calls InitializeComponent.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Controller
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Model
Imports LanraNix.TaxSoftware.ViewModel

Public Class rpt_info99Patrtotals
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
