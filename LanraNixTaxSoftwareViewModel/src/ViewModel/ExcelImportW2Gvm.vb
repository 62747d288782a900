' ExcelImportW2Gvm: the W2G import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImportW2Gvm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRowW2G), GetType(IrsFormW2GVm), GetType(ValidatorW2G), "IrsFormDataW2G")
        End Sub
    End Class
End Namespace
