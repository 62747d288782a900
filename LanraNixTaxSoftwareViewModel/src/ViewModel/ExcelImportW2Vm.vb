' ExcelImportW2Vm: the W2 import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImportW2Vm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRowW2), GetType(IrsFormW2Vm), GetType(W2Validator), "IrsFormDataW2")
        End Sub
    End Class
End Namespace
