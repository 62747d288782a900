' ExcelImport5498Vm: the 5498 import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport5498Vm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow5498), GetType(IrsForm5498Vm), GetType(Validator5498), "IrsFormData5498")
        End Sub
    End Class
End Namespace
